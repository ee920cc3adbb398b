' Handles assorted events of the bird-records form: choosing a skin, formatting the price, marking
' unsaved edits, saving single fields at once, an in-program copy and paste over grid cells,
' opening helper forms, and image settings. Field changes reach the database through one sequence:
' the bound control's text is changed, then Validate, then PajarosBindingSource.EndEdit, then
' PajarosTableAdapter.Update on the Pajaros table. ToolStripButton21.Enabled acts as a shared
' pending-changes flag. KeyPress handlers set it, and PrecioCompraTextBox_TextChanged reads it.
' The copy item fills the portapapeles field and enables the paste item, which consumes it. Skin
' and image choices are stored with SaveSetting under MyApp / FormSettings.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "-- Cosas varias --"


    ''' <summary>
    ''' Applies the brushed skin. It clears the check on every other listed skin item so only this
    ''' one stays marked, then sets OsSkin1 to skin all controls with this style and records the
    ''' choice.
    ''' </summary>
    Private Sub MacOSXBrushedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MacOSXBrushedToolStripMenuItem.Click
        Try
            SinSkinToolStripMenuItem.Checked = False
            XPAzulToolStripMenuItem.Checked = False
            XPToolStripMenuItem.Checked = False
            XPOlivaToolStripMenuItem.Checked = False
            XPROYALEToolStripMenuItem.Checked = False
            OfficeAzulToolStripMenuItem.Checked = False
            OfficeNegroToolStripMenuItem.Checked = False
            OfficeSilverToolStripMenuItem.Checked = False
            VistaAzulToolStripMenuItem.Checked = False
            VistaNegroToolStripMenuItem.Checked = False
            VistaSilverToolStripMenuItem.Checked = False
            AeroAzulToolStripMenuItem.Checked = False
            AeroNegroToolStripMenuItem.Checked = False
            AeroSilverToolStripMenuItem.Checked = False
            MacOSXLeopardToolStripMenuItem.Checked = False
            MacOSXiTunesToolStripMenuItem.Checked = False
            MacOSXBrushedToolStripMenuItem.Checked = True

            OsSkin1.TargetControls = SkinSoft.OSSkin.TargetControls.All
            OsSkin1.Style = SkinSoft.OSSkin.SkinStyle.MacOSXBrushed

            ' The value 16 written here is the one persisted for this style. controlaskin.Text is
            ' a string, so the Integer is converted on assignment.
            controlaskin.Text = 16

            ' SaveSetting writes under MyApp / FormSettings / sinskingx in the per-user Visual
            ' Basic settings area, so the choice outlasts the session.
            Call SaveSetting("MyApp", "FormSettings", "sinskingx", controlaskin.Text)

            ' The click closes the Skin menu, so it is reopened to let another style be tried
            ' straight away.
            SkinToolStripMenuItem.ShowDropDown()

        Catch ex As Exception
            ' Any failure is dropped without a message, and the menu checks already changed above
            ' stay as they are.
            Err.Clear()

        End Try
    End Sub


    ''' <summary>
    ''' Formats the price only while ToolStripButton21 is disabled, that is, when no typed change is
    ''' pending. Text that arrives from record navigation is therefore formatted, but the user's own
    ''' typing is not reformatted on each keystroke. Example: "1234.5" with UsuarFmoneda checked and
    ''' TextBox12 holding "€" becomes "1,234.50 €", with separators following the current culture.
    ''' </summary>
    Private Sub PrecioCompraTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrecioCompraTextBox.TextChanged
        If ToolStripButton21.Enabled = False Then

            If UsuarFmoneda.Checked = True Then
                ' On Error Resume Next means a text FormatNumber cannot parse is left as it is.
                ' Examples are empty text, or the text this handler itself produced with the
                ' currency suffix: assigning Text here raises TextChanged again.
                On Error Resume Next
                PrecioCompraTextBox.Text = FormatNumber(PrecioCompraTextBox.Text, 2) & " " & TextBox12.Text
            Else
                On Error Resume Next
                PrecioCompraTextBox.Text = FormatNumber(PrecioCompraTextBox.Text, 2)
            End If
        End If
    End Sub

    Private Sub AñoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AñoTextBox.TextChanged
    End Sub

    ''' <summary>
    ''' The currency controls follow UsuarFmoneda's check state. The sync runs on mouse movement
    ''' over the box, not on a change of the check, so their enabled state only refreshes once the
    ''' pointer passes over it.
    ''' </summary>
    Private Sub UsuarFmoneda_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UsuarFmoneda.MouseMove


        If UsuarFmoneda.Checked = True Then

            TextBox12.Enabled = True
            EuroToolStripMenuItem.Enabled = True
            DolarToolStripMenuItem.Enabled = True
            Guasimmoneda.Enabled = True
        Else

            TextBox12.Enabled = False
            EuroToolStripMenuItem.Enabled = False
            DolarToolStripMenuItem.Enabled = False
            Guasimmoneda.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Writes the code "4" into Variedades.TextBox1 before showing the form. Button12 and Button13
    ''' do the same with "5" and "6". With an empty grid nothing opens.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        Variedades.TextBox1.Text = "4"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub

    Private Sub FechaNacimientoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaNacimientoTextBox.TextChanged
    End Sub

    Private Sub BindingNavigatorPositionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Click

    End Sub

    ''' <summary>
    ''' Runs whenever the navigator's position text changes, which happens on each record move, to
    ''' refresh the per-record display.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        ' SelectedIndex is compared with the string "0". Visual Basic converts it, so the test
        ' holds for the first tab.
        If TabControl2.SelectedIndex = "0" Then
            Label4.Text = "X Y - Mb/Kb"

        End If

        ' A blank birth date shows "Edad ?" in TextBox2. Otherwise TuEdad gets the birth date text
        ' and the current moment.
        If FechaNacimientoTextBox.Text.ToString = "" Then
            TextBox2.Text = "Edad ?"
        Else
            Call TuEdad(FechaNacimientoTextBox.Text, Now)
        End If

    End Sub

    ''' <summary>
    ''' Clears column 11 of the current row and saves at once. The RowCount guard keeps CurrentRow
    ''' from being used on an empty grid.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        Try
            ' DBNull stores a database NULL in that column rather than an empty string.
            PajarosDataGridView.CurrentRow.Cells(11).Value = System.DBNull.Value
            ' Validate commits the focused control's value into its binding. EndEdit then pushes
            ' the pending edit into the Pajaros DataTable row, and Update writes changed rows
            ' back. If either of the first two steps is skipped, the edit may not be among the
            ' rows Update sends.
            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            ' The sound plays only after Update has returned without throwing. A playback failure
            ' here falls into the same Catch as a save error.
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub Sexo_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sexo.Opening
        ' Sets the hand cursor on the Sexo menu each time it opens.
        Sexo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Sets the bound Sexo box to M and saves at once. The H, X and empty-value items do the same,
    ''' and without a RowCount check, a failure on an empty grid is shown by the Catch.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Try
            SexoTextBox.Text = "M"

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Try
            SexoTextBox.Text = "H"

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Try
            SexoTextBox.Text = "X"
            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Try
            SexoTextBox.Text = ""

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Clears the Anilla field of the current record and saves it with the same Validate, EndEdit,
    ''' Update sequence.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        Try


            AnillaTextBox.Text = ""

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            If ActivaSonido.Checked = True Then
                ' Playback has its own Try, so a missing or unplayable sound after a successful
                ' save is not reported as a save error.
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

            ' Focus moves to foco once the save is done.
            foco.Focus()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Button9 for AñoTextBox. Here, though, the outer Catch shows nothing, so a
    ''' failed save ends without a message.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        Try

            AñoTextBox.Text = ""

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            If ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

            foco.Focus()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click


    End Sub


    Private Sub ParejasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParejasToolStripMenuItem.Click

        ' Show does nothing more to a form that is already visible, and BringToFront raises it
        ' above the others. The same pair is used for gastos and Informes.
        parejas.Show()
        parejas.BringToFront()

    End Sub

    Private Sub GastosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GastosToolStripMenuItem.Click
        gastos.Show()
        gastos.BringToFront()

    End Sub

    Private Sub GastosToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GastosToolStripMenuItem.MouseMove
        ' These MouseMove handlers change the cursor of the whole form, not of the menu item under
        ' the pointer.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ParejasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VentasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VentasToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub InformesDelAviarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformesDelAviarioToolStripMenuItem.Click
        Informes.Show()
        Informes.BringToFront()
    End Sub

    Private Sub InformesDelAviarioToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InformesDelAviarioToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' These two handlers have no Handles clause, so they run only if attached with AddHandler.
    ''' </summary>
    Private Sub FichasYPlanillasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton30.Click
        ' Closes the listed forms before showing frmCopy. The first Close that throws skips the
        ' remaining steps, so frmCopy is not shown in that case.
        Try
            parejas.Close()

            Ampliar.Close()
            Criadores.Close()
            gastos.Close()
            gastos.Close()

            frmCopy.Show()
            frmCopy.BringToFront()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Typing marks the record as changed by enabling ToolStripButton21 and the status label. The
    ''' same three lines repeat in the KeyPress handlers below. Keys that raise no KeyPress, such as
    ''' Delete, leave the flag as it was.
    ''' </summary>
    Private Sub NotaTextBox_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ' KeyPress runs before the character is inserted, so TextLength is the length before this
        ' key. The warning therefore first appears when the box already holds 491 characters.
        ' e.Handled is not set, so the character is still added after the message. The string
        ' "490" is converted for the numeric comparison.
        If NotaTextBox.TextLength > "490" Then
            On Error Resume Next
            MsgBox("La nota es solo para 490 caracteres", MsgBoxStyle.Information)

        End If
    End Sub


    ''' <summary>
    ''' Copies the current cell into the form-level portapapeles field, a clipboard kept inside the
    ''' program and separate from the Windows clipboard. It then enables the paste item.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        ' Columns 5, 8 and 10 are refused. The paste item skips the same three columns.
        If PajarosDataGridView.CurrentCell.ColumnIndex = 5 Or PajarosDataGridView.CurrentCell.ColumnIndex = 8 Or PajarosDataGridView.CurrentCell.ColumnIndex = 10 Then
            MsgBox("Esta función no es valida para las columnas (Sexo, Costo y Estado)", MsgBoxStyle.Information, "CuniCria, función copiar")
            Exit Sub
        End If

        Try
            portapapeles = PajarosDataGridView.CurrentCell.Value
            PegarEnLaSelecciónToolStripMenuItem.Enabled = True

            ' Shows the copied value in the ayudas help line so the user can see what a paste will
            ' write.
            ayudas.Text = "Contenido del PortaPapeles del progra: ( " & portapapeles & " )"

        Catch ex As Exception
            ' A failure while copying is dropped silently. In that case the paste item keeps
            ' whatever state it had.
            Err.Clear()

        End Try

    End Sub

    ''' <summary>
    ''' Writes portapapeles into every selected cell of the current cell's column, then saves all
    ''' rows in one Update.
    ''' </summary>
    Private Sub PegarEnLaSelecciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarEnLaSelecciónToolStripMenuItem.Click
        Try
            If PajarosDataGridView.RowCount = 0 Then
                Exit Sub
            End If

            If PajarosDataGridView.CurrentCell.ColumnIndex = 5 Then
                Exit Sub
            End If

            If PajarosDataGridView.CurrentCell.ColumnIndex = 8 Then
                Exit Sub
            End If

            If PajarosDataGridView.CurrentCell.ColumnIndex = 10 Then
                Exit Sub
            End If

            ' Lafila1 holds a column index. Only selected cells in that column are written, and
            ' selections in other columns are ignored. Example: with the current cell in column 3
            ' and the column-3 cells of rows 2 and 5 selected, both are set. A selected column-4
            ' cell in row 5 is left alone.
            Dim Lafila1 As Integer = 0
            Lafila1 = PajarosDataGridView.CurrentCell.ColumnIndex
            For Each m As System.Windows.Forms.DataGridViewRow In PajarosDataGridView.Rows
                If m.Cells(Lafila1).Selected = True Then
                    m.Cells(Lafila1).Value = portapapeles
                End If
            Next

            ' Disabling the item allows one paste per copy. Copying again re-enables it.
            PegarEnLaSelecciónToolStripMenuItem.Enabled = False

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub FPadreOtro500TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FPadreOtro500TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FPadreOtro500TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreOtro500TextBox.TextChanged

    End Sub

    Private Sub FMadreOtro500TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FMadreOtro500TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' A click while Button11 is hidden shows it and hides Button12 and Button13. A click while it
    ''' is shown hides all three. The FPadreVariedad and FMadreVariedad boxes do the same for
    ''' Button12 and Button13, so after any of these clicks at most one of the three buttons is
    ''' visible.
    ''' </summary>
    Private Sub PadresTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PadresTextBox1.Click
        If Button11.Visible = False Then
            Button11.Visible = True
            Button12.Visible = False
            Button13.Visible = False
            ' Exit Sub keeps the second test from running. Without it, the button just made
            ' visible would match that test and be hidden again.
            Exit Sub
        End If

        If Button11.Visible = True Then
            Button11.Visible = False
            Button12.Visible = False
            Button13.Visible = False
            Exit Sub
        End If

    End Sub

    Private Sub PadresTextBox1_CursorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PadresTextBox1.CursorChanged

    End Sub

    Private Sub PadresTextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PadresTextBox1.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub


    Private Sub FPadreTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FPadreTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FPadreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreTextBox.TextChanged

    End Sub

    Private Sub FPadreAnillaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FPadreAnillaTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FPadreAnillaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreAnillaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this KeyPress handler is empty, so typing in FPadreAñoTextBox does
    ''' not mark the record as changed.
    ''' </summary>
    Private Sub FPadreAñoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FPadreAñoTextBox.KeyPress
    End Sub

    ''' <summary>
    ''' On a double-click with rows present, Calendario opens on today's date. Its top edge is at
    ''' the pointer, and its right edge is at the pointer's X, so it appears to the left of the
    ''' cursor. MousePosition is in screen coordinates, like Top and Left of a top-level form.
    ''' </summary>
    Private Sub FPadreAñoTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FPadreAñoTextBox.MouseDoubleClick
        Try
            If PajarosDataGridView.RowCount = 0 Then
            Else
                My.Forms.Calendario.AxMonthView1.Value = Today
                My.Forms.Calendario.Top = MousePosition.Y
                My.Forms.Calendario.Left = MousePosition.X - My.Forms.Calendario.Width

                My.Forms.Calendario.Show()
                My.Forms.Calendario.BringToFront()
                ' The code "16" is written into controlfechacalendario after the form has been
                ' shown and positioned.
                My.Forms.Calendario.controlfechacalendario.Text = "16"
            End If
        Catch ex As Exception
            ' Failures here are dropped without a message.
            Err.Clear()
        End Try
    End Sub

    Private Sub FPadreAñoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreAñoTextBox.TextChanged

    End Sub

    Private Sub FPadreVariedadTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreVariedadTextBox.Click
        If Button12.Visible = False Then
            Button11.Visible = False
            Button12.Visible = True
            Button13.Visible = False
            Exit Sub
        End If
        If Button12.Visible = True Then
            Button11.Visible = False
            Button12.Visible = False
            Button13.Visible = False
            Exit Sub
        End If
    End Sub

    Private Sub FPadreVariedadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FPadreVariedadTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FPadreVariedadTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreVariedadTextBox.TextChanged

    End Sub

    Private Sub FPadreAbueloTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FPadreAbueloTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FPadreAbueloTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPadreAbueloTextBox.TextChanged

    End Sub
    Private Sub FMadreTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FMadreTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FMadreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FMadreTextBox.TextChanged

    End Sub

    Private Sub FMadreAnillaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FMadreAnillaTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub


    Private Sub FMadreVariedadTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FMadreVariedadTextBox.Click
        If Button13.Visible = False Then
            Button11.Visible = False
            Button12.Visible = False
            Button13.Visible = True
            Exit Sub
        End If
        If Button13.Visible = True Then
            Button11.Visible = False
            Button12.Visible = False
            Button13.Visible = False
            Exit Sub
        End If

    End Sub
    Private Sub FMadreVariedadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FMadreVariedadTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FMadreVariedadTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FMadreVariedadTextBox.TextChanged

    End Sub

    Private Sub FMadreAbueloTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FMadreAbueloTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub FMadreAbueloTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FMadreAbueloTextBox.TextChanged

    End Sub

    Private Sub CriadorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriadorTextBox.TextChanged

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Variedades.TextBox1.Text = "5"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Variedades.TextBox1.Text = "6"
        Variedades.Show()
        Variedades.BringToFront()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TrackBar1ave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar1ave.MouseMove
        ayudas.Text = "Compresión de la imagen, puede reducir la calidad de la imagen para hacerla mas ligera "
    End Sub

    Private Sub TrackBar1ave_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1ave.Scroll
        ' A value of 0 shows "Compresión original". Any other value is shown as a percentage, so
        ' 30 shows "Compresión: 30%".
        If TrackBar1ave.Value = "0" Then
            Label37.Text = "Compresión original "

        Else
            Label37.Text = "Compresión: " & TrackBar1ave.Value & "%"
        End If

        ' The raw bar value is persisted on each scroll under compresionimageavex.
        SaveSetting("MyApp", "FormSettings", "compresionimageavex", TrackBar1ave.Value)


    End Sub

    Private Sub TrackBar3ave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar3ave.MouseMove
        ayudas.Text = "Reducir el tamaño de la imagen al porcentaje seleccionado"
    End Sub

    ''' <summary>
    ''' Reduction and resolution exclude each other. Moving this bar resets TrackBar2ave to 0 and
    ''' persists that reset before saving its own value. Setting Value from code raises no Scroll
    ''' event, so the reset does not run TrackBar2ave_Scroll.
    ''' </summary>
    Private Sub TrackBar3ave_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3ave.Scroll

        TrackBar2ave.Value = 0
        Label38.Text = "Resolución original"
        SaveSetting("MyApp", "FormSettings", "resolucionimageavex", TrackBar2ave.Value)

        ' Each step of the bar is ten percent: a value of 3 shows "Reducir: 30%", while
        ' reducirimageavex stores the raw 3.
        Label35.Text = "Reducir: " & TrackBar3ave.Value * 10 & "%"
        SaveSetting("MyApp", "FormSettings", "reducirimageavex", TrackBar3ave.Value)

    End Sub

    Private Sub TrackBar2ave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar2ave.MouseMove
        ayudas.Text = "Cambiar la resolución de la imagen"
    End Sub

    Private Sub TrackBar2ave_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2ave.Scroll

        ' This mirrors TrackBar3ave_Scroll: the reduction bar is reset to 0 and saved before the
        ' resolution label is chosen.
        TrackBar3ave.Value = 0
        Label35.Text = "Reducir: " & TrackBar3ave.Value * 10 & "%"
        SaveSetting("MyApp", "FormSettings", "reducirimageavex", TrackBar3ave.Value)

        ' Values 0 to 5 each select one resolution label. Any other value leaves Label38 with its
        ' previous text, but the value is still saved below.
        If TrackBar2ave.Value = "0" Then
            Label38.Text = "Resolución original"
        End If

        If TrackBar2ave.Value = "1" Then
            Label38.Text = "Resolución 1024 x 768"
        End If
        If TrackBar2ave.Value = "2" Then
            Label38.Text = "Resolución 800 x 600"
        End If
        If TrackBar2ave.Value = "3" Then
            Label38.Text = "Resolución 640 x 480"
        End If
        If TrackBar2ave.Value = "4" Then
            Label38.Text = "Resolución 460 x 340"
        End If
        If TrackBar2ave.Value = "5" Then
            Label38.Text = "Resolución 320 x 240"
        End If

        SaveSetting("MyApp", "FormSettings", "resolucionimageavex", TrackBar2ave.Value)

    End Sub

    Private Sub TabPage16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage16.Click

    End Sub


#End Region


End Class
