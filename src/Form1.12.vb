' Handles the bird register's menus on the main form: it previews the grid for printing, resets
' the saved options, filters the grid by text typed into search boxes, and opens the breeders,
' clients and categories windows. Printing hides each grid column whose menu item is unchecked,
' runs SetupThePrinting and a maximised preview of PrintDocument1, then makes all eleven columns
' visible again. Options are written with SaveSetting under the MyApp/FormSettings section, one
' key per option. Each search box replaces the single filter on PajarosBindingSource, updates a
' count label, reloads the bird photo on tab 0 or 6, and resets the shared jaulaordenada flag.
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Imprimir registro Aves"


    ''' <summary>
    ''' Clears any filter and sort on PajarosBindingSource before handing over to the toolbar print
    ''' handler, so the preview covers every record in unsorted order rather than the current
    ''' search; the grid stays unfiltered and unsorted afterwards.
    ''' </summary>
    Private Sub ImprimirTodoElRegistroDAvesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImprimirTodoElRegistroDAvesToolStripMenuItem.Click
        PajarosBindingSource.RemoveFilter()
        PajarosBindingSource.RemoveSort()
        ToolStripButton31_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Shared print path for the toolbar button and both print menu items; it prints whatever rows
    ''' the grid holds at the moment it is called.
    ''' </summary>
    Private Sub ToolStripButton31_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton31.Click
        ' With no rows there is nothing to preview, so the message shows today's date and the
        ' method leaves before the Try; the Finally that restores the columns is not reached, and
        ' no column has been hidden yet at this point.
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("Imposible visualizar imprimir, no hay registros para ello . . .    " & Today, vbInformation + vbOKOnly, "CuniCria, no se puede visualizar")
            Exit Sub
        End If
        Try
            ' Each unchecked menu item hides one grid column by its fixed index, 0 through 10, so
            ' the printout leaves that column out. The indexes depend on the order of the grid's
            ' Columns collection. For example, unchecking CostoToolStripMenuItem1 hides column 8,
            ' the same column that gets the currency format in the reset handler.
            If Not CriadorToolStripMenuItem.Checked Then
                PajarosDataGridView.Columns(0).Visible = False
            End If
            If Not JaulaToolStripMenuItem.Checked Then
                PajarosDataGridView.Columns(1).Visible = False
            End If
            If Not PájaroToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(2).Visible = False
            End If
            If Not AnillaToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(3).Visible = False
            End If
            If Not AñoToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(4).Visible = False
            End If
            If Not SexoToolStripMenuItem.Checked Then
                PajarosDataGridView.Columns(5).Visible = False
            End If
            If Not VariedadToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(6).Visible = False
            End If
            If Not EstadoToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(7).Visible = False
            End If
            If Not CostoToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(8).Visible = False
            End If
            If Not PadresToolStripMenuItem1.Checked Then
                PajarosDataGridView.Columns(9).Visible = False
            End If
            If Not EstadoToolStripMenuItem2.Checked Then
                PajarosDataGridView.Columns(10).Visible = False
            End If
            ' The preview opens only when SetupThePrinting returns True; on False the method falls
            ' through to the Finally, which restores the columns, and nothing is shown.
            If SetupThePrinting() Then
                ' Using disposes the preview dialog once it closes, while PrintDocument1 is a
                ' form-level object that is assigned to each new dialog.
                Using PrintPreviewDialog1 As New PrintPreviewDialog
                PrintPreviewDialog1.Document = PrintDocument1
                PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                ' The preview opens maximised at zoom 1, which is 100 percent, and carries the
                ' form's icon.
                PrintPreviewDialog1.WindowState = FormWindowState.Maximized
                PrintPreviewDialog1.Icon = Me.Icon
                PrintPreviewDialog1.Text = "CuniCria, vista preliminar"
                PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
                '////////////////////////////sonido
                If ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
                ' ShowDialog blocks until the user closes the preview. Any printing started from
                ' the preview happens here, while the unchecked columns are still hidden.
                PrintPreviewDialog1.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            ' A failure while hiding columns or setting up the preview is reported as the error
            ' description followed directly by its number, then cleared.
            MsgBox(Err.Description & Err.Number, vbCritical + vbOKOnly, "CuniCria Error . . .")
            Err.Clear()
        Finally
            ' Runs on every path after the empty-grid check: a normal close, SetupThePrinting
            ' returning False, or an error. All eleven columns end up visible, including any that
            ' were already hidden before printing started.
            PajarosDataGridView.Columns(0).Visible = True
            PajarosDataGridView.Columns(1).Visible = True
            PajarosDataGridView.Columns(2).Visible = True
            PajarosDataGridView.Columns(3).Visible = True
            PajarosDataGridView.Columns(4).Visible = True
            PajarosDataGridView.Columns(5).Visible = True
            PajarosDataGridView.Columns(6).Visible = True
            PajarosDataGridView.Columns(7).Visible = True
            PajarosDataGridView.Columns(8).Visible = True
            PajarosDataGridView.Columns(9).Visible = True
            PajarosDataGridView.Columns(10).Visible = True
        End Try
    End Sub
    ''' <summary>
    ''' Prints the grid as it is currently filtered and sorted, unlike the print-all item, which
    ''' clears both first.
    ''' </summary>
    Private Sub ImrimToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImrimToolStripMenuItem.Click
        ToolStripButton31_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem54_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem54.Click
        ' Errors are ignored so that a failure selecting the tab does not stop the call to
        ' Button29_Click, which runs only after TabPage20 has become the selected tab.
        On Error Resume Next
        TabControl2.SelectedTab = TabPage20
        Button29_Click(sender, e)
    End Sub
    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalirToolStripMenuItem1.Click
        ' An enabled ToolStripButton21 is read as the sign of unsaved changes. Answering No keeps
        ' the form open; answering Yes, or having no pending changes, closes it.
        If ToolStripButton21.Enabled Then
            If MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub


        End If
        ' Me.Close raises the form's closing events, and a handler for them can still cancel the
        ' close.
        Me.Close()
    End Sub


#End Region

#Region "Opciones"
    '////////////////////////////////////////////opciones

    Private Sub RestablecerValoresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RestablecerValoresToolStripMenuItem.Click
        ' Opens the Options drop-down so the user can see the check marks change as each default
        ' is applied.
        OpcionesToolStripMenuItem.ShowDropDown()
        '////Activar sonido.
        ActivaSonido.Checked = True
        ' SaveSetting stores each option in the current user's registry area for VB programs,
        ' under section FormSettings of MyApp, so the value lasts between runs. Boolean options
        ' are written as the text True or False.
        SaveSetting("MyApp", "FormSettings", "activarsonidox", ActivaSonido.Checked)
        '////Alterna la imagen del ave
        ToolStripMenuItem2.Checked = True
        SaveSetting("MyApp", "FormSettings", "imagenactivadax", ToolStripMenuItem2.Checked)
        ' Turning the photo option back on also shows the two picture boxes and re-enables the
        ' photo buttons, the three track bars and fotoAve.
        PictureBox5.Visible = True
        PictureBox16.Visible = True
        Button20.Enabled = True
        Button14.Enabled = True
        Button33.Enabled = True
        TrackBar1ave.Enabled = True
        TrackBar2ave.Enabled = True
        TrackBar3ave.Enabled = True
        fotoAve.Enabled = True
        '////////Alternar El color del Grid
        PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.WhiteSmoke
        TextBox1.BackColor = Color.WhiteSmoke
        ' The colour is kept as its ARGB integer written as text into TextBox1, and that text is
        ' the value saved under alternaelcolox. TextBox1 and AlternarCol take the same back
        ' colour.
        TextBox1.Text = Color.WhiteSmoke.ToArgb
        AlternarCol.BackColor = Color.WhiteSmoke
        SaveSetting("MyApp", "FormSettings", "alternaelcolox", TextBox1.Text)
        '////////Poner fecha en el informe
        ToolStripMenuItem40.Checked = True
        SaveSetting("MyApp", "FormSettings", "ponerfecha2x", ToolStripMenuItem40.Checked)
        '////////Numerar paginas
        ToolStripMenuItem41.Checked = True
        SaveSetting("MyApp", "FormSettings", "numerpage2x", ToolStripMenuItem41.Checked)
        '/////////Generar info antes de imprimir
        geraimpriclolr.Checked = True
        SaveSetting("MyApp", "FormSettings", "gereraimprimex", geraimpriclolr.Checked)
        '/////////Informe centrado en hoja
        InformeCentrado.Checked = False
        SaveSetting("MyApp", "FormSettings", "informecentradox", InformeCentrado.Checked)
        '///////Informe de pajaros orientación vertical
        OrientaciónVerticalToolStripMenuItem.Checked = True
        SaveSetting("MyApp", "FormSettings", "orientasionx", OrientaciónVerticalToolStripMenuItem.Checked)
        '//////Total de registros al buscar por
        ToolStripTextBox1.Visible = True
        MostAvesC.Checked = True
        SaveSetting("MyApp", "FormSettings", "totalcompradasx", MostAvesC.Checked)
        '////////Mostrar ultimo pajaro
        AlIniciar.Checked = True
        SaveSetting("MyApp", "FormSettings", "aliniciarultimox", AlIniciar.Checked)
        '////////Formato moneda
        UsuarFmoneda.Checked = True
        SaveSetting("MyApp", "FormSettings", "useformmoney2x", UsuarFmoneda.Checked)
        ' The cost column gets a thousands-separated, two-decimal format followed by a space and
        ' the currency text from TextBox12. For example, 1234.5 with TextBox12 holding € shows as
        ' 1,234.50 € under a culture that uses commas for thousands. The text is captured now, so
        ' later edits to TextBox12 do not change the format until it is built again.
        PajarosDataGridView.Columns(8).DefaultCellStyle.Format = "#,#0.00 " & TextBox12.Text
        TextBox12.Enabled = True
        EuroToolStripMenuItem.Enabled = True
        DolarToolStripMenuItem.Enabled = True
        Guasimmoneda.Enabled = True
        '////////Pestaña pajaros
        ToolStripestaña.Checked = True
        SaveSetting("MyApp", "FormSettings", "pestañpajarosx", ToolStripestaña.Checked)
        '////////Precio compra aves
        ToolStripMenuItem60.Checked = True
        SaveSetting("MyApp", "FormSettings", "preciocomprax", ToolStripMenuItem60.Checked)
        ' The purchase-price field and its label come back into view along with the restored
        ' option.
        PrecioCompraTextBox.Visible = True
        Label3.Visible = True
        '/////////Guarda posición columnas
        ConserPosición.Checked = False
        SaveSetting("MyApp", "FormSettings", "guardaposicioncolx", ConserPosición.Checked)
    End Sub


    ''' <summary>
    ''' The four border-style items share the key estiloinforme2x, so only the last choice is kept.
    ''' The enum is written as its numeric value converted to text.
    ''' </summary>
    Private Sub UNOToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UNOToolStripMenuItem.Click
        PajarosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Single
        SaveSetting("MyApp", "FormSettings", "estiloinforme2x", PajarosDataGridView.CellBorderStyle)
    End Sub
    Private Sub OtroToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OtroToolStripMenuItem.Click
        PajarosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        SaveSetting("MyApp", "FormSettings", "estiloinforme2x", PajarosDataGridView.CellBorderStyle)
    End Sub
    Private Sub LíneasVerticalesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LíneasVerticalesToolStripMenuItem.Click
        PajarosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        SaveSetting("MyApp", "FormSettings", "estiloinforme2x", PajarosDataGridView.CellBorderStyle)
    End Sub
    Private Sub SinLíneasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SinLíneasToolStripMenuItem.Click
        PajarosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        SaveSetting("MyApp", "FormSettings", "estiloinforme2x", PajarosDataGridView.CellBorderStyle)
    End Sub
    Private Sub ToolStripMenuItem30_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Each MouseMove handler in this part sets the form's cursor to a hand while the pointer moves
    ''' over its menu item.
    ''' </summary>
    Private Sub Criadorsdi_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Criadorsdi.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub


#End Region

    Private Sub AnillaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AnillaToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub AñoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AñoToolStripMenuItem.Click

    End Sub
    Private Sub AñoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AñoToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub VariedadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VariedadToolStripMenuItem.Click

    End Sub
    Private Sub VariedadToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VariedadToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub EstadoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EstadoToolStripMenuItem.Click

    End Sub
    Private Sub EstadoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles EstadoToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub CostoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CostoToolStripMenuItem.Click

    End Sub
    Private Sub CostoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CostoToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub PadresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PadresToolStripMenuItem.Click

    End Sub
    Private Sub PadresToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PadresToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ActualizarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ActualizarToolStripMenuItem.Click
        ' Clearing the filter and sort shows every record again. If any step throws, the exception
        ' is discarded and the remaining steps are skipped.
        Try
            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
            ' The photo reloads only when both Lgenecarpeta and the photo option
            ' ToolStripMenuItem2 are checked, and only on tab 0 into fotoAve or on tab 6 into
            ' PictureBox3. The path is read from CantoTextBox.Text after the list has changed.
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub
    Private Sub ActualizarToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ActualizarToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripTextBox8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox8.Click

    End Sub
    Private Sub ToolStripTextBox8_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox8.TextChanged

        Try
            ' Each keystroke replaces the whole filter, so only one search box applies at a time.
            ' The trailing % makes this a prefix match on Criador, and the typed text goes through
            ' EscaparLike before being wrapped in single quotes.
            PajarosBindingSource.Filter = "Criador LIKE " & _
            "'" & EscaparLike(ToolStripTextBox8.Text) & "%'"
            ' RowCount is read right after the filter is set, so the label counts the rows the
            ' grid shows under the new filter; an empty box blanks the label.
            ToolStripMenuItem31.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox8.Text
            If ToolStripTextBox8.Text = "" Then ToolStripMenuItem31.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            ' colorporsexo runs once the new filter is in place, and jaulaordenada is reset after
            ' it; every search box here uses the same order.
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            ' An exception from any step, including setting the filter, is discarded, and the
            ' steps after the failing one are skipped.
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox9.Click

    End Sub
    Private Sub ToolStripTextBox9_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox9.TextChanged
        Try
            ' Same prefix filter as the breeder box, applied to the Pajaro column.
            PajarosBindingSource.Filter = "Pajaro LIKE " & _
            "'" & EscaparLike(ToolStripTextBox9.Text) & "%'"
            ToolStripMenuItem34.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox9.Text
            If ToolStripTextBox9.Text = "" Then ToolStripMenuItem34.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox10.Click

    End Sub
    Private Sub ToolStripTextBox10_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox10.TextChanged
        Try
            ' Same prefix filter, applied to the Anilla column.
            PajarosBindingSource.Filter = "Anilla LIKE " & _
            "'" & EscaparLike(ToolStripTextBox10.Text) & "%'"
            ToolStripMenuItem35.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox10.Text
            If ToolStripTextBox10.Text = "" Then ToolStripMenuItem35.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox11.Click

    End Sub
    Private Sub ToolStripTextBox11_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox11.TextChanged
        Try
            ' Año is also matched with a LIKE prefix, and this label uses the year wording instead
            ' of "por".
            PajarosBindingSource.Filter = "Año LIKE " & _
            "'" & EscaparLike(ToolStripTextBox11.Text) & "%'"
            ToolStripMenuItem36.Text = PajarosDataGridView.RowCount & " Registros del año: " & ToolStripTextBox11.Text
            If ToolStripTextBox11.Text = "" Then ToolStripMenuItem36.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox12.Click

    End Sub
    Private Sub ToolStripTextBox12_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox12.TextChanged
        Try
            ' Same prefix filter, applied to the Variedad column.
            PajarosBindingSource.Filter = "Variedad LIKE " & _
            "'" & EscaparLike(ToolStripTextBox12.Text) & "%'"
            ToolStripMenuItem37.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox12.Text
            If ToolStripTextBox12.Text = "" Then ToolStripMenuItem37.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox13.Click

    End Sub
    Private Sub ToolStripTextBox13_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox13.TextChanged
        Try
            ' Same prefix filter, applied to the Estado column.
            PajarosBindingSource.Filter = "Estado LIKE " & _
            "'" & EscaparLike(ToolStripTextBox13.Text) & "%'"
            ToolStripMenuItem39.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox13.Text
            If ToolStripTextBox13.Text = "" Then ToolStripMenuItem39.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox14.Click

    End Sub
    Private Sub ToolStripTextBox14_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox14.TextChanged
        Try
            ' Unlike the other boxes, this is an exact match with =, not a LIKE prefix, and the
            ' text is quoted by doubling any single quotes with Replace. Typing 12.5 gives
            ' PrecioCompra  =  '12.5', so a partial value such as 12 does not match a row priced
            ' 12.5.
            PajarosBindingSource.Filter = "PrecioCompra  =  " & _
            "'" & Replace(ToolStripTextBox14.Text, "'", "''") & "'"
            ToolStripMenuItem42.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox14.Text
            If ToolStripTextBox14.Text = "" Then ToolStripMenuItem42.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox15.Click

    End Sub
    Private Sub ToolStripTextBox15_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox15.TextChanged
        Try
            ' Same prefix filter, applied to the Padres column.
            PajarosBindingSource.Filter = "Padres LIKE " & _
            "'" & EscaparLike(ToolStripTextBox15.Text) & "%'"
            ToolStripMenuItem43.Text = PajarosDataGridView.RowCount & " Registros por: " & ToolStripTextBox15.Text
            If ToolStripTextBox15.Text = "" Then ToolStripMenuItem43.Text = ""
            If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                '////
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            jaulaordenada = False 'remover el algoritmo al momento de cargar los datos (actualizar);
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub NuevaAveToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NuevaAveToolStripMenuItem1.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripMenuItem33_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ToolStripMenuItem33.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub EliminarToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles EliminarToolStripMenuItem1.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ActualizarToolStripMenuItem2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ActualizarToolStripMenuItem2.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ImprimirTodoElRegistroDAvesToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ImprimirTodoElRegistroDAvesToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ImrimToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ImrimToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripMenuItem54_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ToolStripMenuItem54.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub SalirToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles SalirToolStripMenuItem1.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' The same Criadores object is shown and brought to the front on each click, and its
    ''' controlcriadores text is set to "0" before Show is called.
    ''' </summary>
    Private Sub CriadoresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CriadoresToolStripMenuItem.Click
        Criadores.controlcriadores.Text = "0"
        Criadores.Show()
        Criadores.BringToFront()
    End Sub
    Private Sub CriadoresToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CriadoresToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Same pattern for Clientes, with Controlclientes set to "0" before the window is shown.
    ''' </summary>
    Private Sub ClientesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClientesToolStripMenuItem.Click
        Clientes.Controlclientes.Text = "0"
        Clientes.Show()
        Clientes.BringToFront()
    End Sub
    Private Sub ClientesToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ClientesToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Same pattern for Categorias, which receives "0" in its TextBox1 before it is shown.
    ''' </summary>
    Private Sub CategoríasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CategoríasToolStripMenuItem.Click
        Categorias.TextBox1.Text = "0"
        Categorias.Show()
        Categorias.BringToFront()
    End Sub
    Private Sub CategoríasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CategoríasToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub VariedadesToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles VariedadesToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ImpadoToonuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ImpriipMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub ImpriipMenuItem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripMenuItem45_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class
