' Manages a breeding-pairs form: it loads the dataset tables, restores saved settings, prints a
' chosen grid, saves offspring rows together with their litter's count, and clears the male's
' photo. Load fills Nodrizas, temporada, Parejas, Puestas and Crias first, then reads registry
' values through GetSetting. FormClosed writes the tab indexes back under the same keys. The field
' imrpimircriasoparejas picks which grid SetupThePrinting passes to MyDataGridViewPrinter, so it
' must be set before that call. Closing runs before FormClosed and can cancel the close.
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the dialog closes with OK and every step succeeds. A cancelled dialog
    ''' returns False without touching PrintDocument1. On an exception the message box is shown and
    ''' the function ends without a Return, so Visual Basic returns the Boolean default, False.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        ' These settings limit the dialog to printing the whole document to a printer, with no
        ' page ranges, no selection and no file output.
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False

        ' Toggle this line to show that network button is visible.
        MyPrintDialog.ShowNetwork = False
        Try
            If MyPrintDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then
                Return False
            End If
            PrintDocument1.DocumentName = "Informe CuniCria"
            PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
            ' This copy must come before the margin and orientation lines, because assigning
            ' DefaultPageSettings afterwards would replace them with the printer's defaults.
            PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
            ' Margins take left, right, top and bottom in hundredths of an inch, so this gives 0.4
            ' inch on three sides and 0.8 inch at the top.
            PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 80, 40)
            'apaisada
            If Form1.OrientaciónVerticalToolStripMenuItem.Checked = False Then
                PrintDocument1.DefaultPageSettings.Landscape = True
            End If

            ' The four branches match the exact strings "imprimeparejas", "imprimepuestas",
            ' "imprimeinforme" and "imprimedatocrias". Any other value leaves
            ' MyDataGridViewPrinter as it was, and the function still returns True.
            If imrpimircriasoparejas = "imprimeparejas" Then


                If Form1.InformeCentrado.Checked = True Then

                    ' The two calls in each branch differ only in the third argument, which
                    ' follows the InformeCentrado check state.
                    MyDataGridViewPrinter = New DataGridViewPrinter(ParejasDataGridView, PrintDocument1, True, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                Else
                    MyDataGridViewPrinter = New DataGridViewPrinter(ParejasDataGridView, PrintDocument1, False, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                End If
            End If
            If imrpimircriasoparejas = "imprimepuestas" Then
                If Form1.InformeCentrado.Checked = True Then

                    MyDataGridViewPrinter = New DataGridViewPrinter(PuestasDataGridView, PrintDocument1, True, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                Else
                    MyDataGridViewPrinter = New DataGridViewPrinter(PuestasDataGridView, PrintDocument1, False, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)

                End If
            End If
            If imrpimircriasoparejas = "imprimeinforme" Then
                If Form1.InformeCentrado.Checked = True Then

                    MyDataGridViewPrinter = New DataGridViewPrinter(DataGridView3, PrintDocument1, True, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                Else
                    MyDataGridViewPrinter = New DataGridViewPrinter(DataGridView3, PrintDocument1, False, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                End If

            End If
            If imrpimircriasoparejas = "imprimedatocrias" Then
                If Form1.InformeCentrado.Checked = True Then
                    MyDataGridViewPrinter = New DataGridViewPrinter(CriasDataGridView, PrintDocument1, True, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                Else
                    MyDataGridViewPrinter = New DataGridViewPrinter(CriasDataGridView, PrintDocument1, False, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                End If
            End If


            Return True
        Catch ex As System.Exception
            ' Err.Number is appended directly after the description with no separator.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Function

    ''' <summary>
    ''' The tab indexes are written only while ToolStripMenuItem39 is checked, which is the same
    ''' condition Load uses to read them back.
    ''' </summary>
    Private Sub parejas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ToolStripMenuItem39.Checked = True Then

            SaveSetting("MyApp", "FormSettings", "pestañacrias", TabControl1.SelectedIndex)
            SaveSetting("MyApp", "FormSettings", "pestañaparejas", TabControl4.SelectedIndex)
            SaveSetting("MyApp", "FormSettings", "pestañadatos", TabControl2.SelectedIndex)
        End If

    End Sub
    ''' <summary>
    ''' An enabled ToolStripButton2 is taken to mean there are unsaved changes. Answering No sets
    ''' e.Cancel, so the form stays open and FormClosed never runs, which means no tab positions are
    ''' saved.
    ''' </summary>
    Private Sub parejas_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If ToolStripButton2.Enabled = True Then
            If MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If

        End If
    End Sub
    Private Sub parejas_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub
    ''' <summary>
    ''' The tables are filled before any grid styling or row selection, so the row-count check and
    ''' the saved row index further down see loaded data.
    ''' </summary>
    Private Sub parejas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NodrizasTableAdapter.Fill(Me.AviCDatosDataSet.Nodrizas)
        Me.TemporadaTableAdapter.Fill(Me.AviCDatosDataSet.temporada)
        Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
        Me.PuestasTableAdapter.Fill(Me.AviCDatosDataSet.Puestas)
        Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
        ParejasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
        PuestasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
        TemporadaDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
        ' Each GetSetting passes the control's current value as the default, so on a first run the
        ' designer values stay. The stored strings such as "True" are converted implicitly to the
        ' property type.
        TextBox1.Text = GetSetting("MyApp", "FormSettings", "posiciontemporada", TextBox1.Text)
        ActivarNu.Checked = GetSetting("MyApp", "FormSettings", "numeroauto", ActivarNu.Checked)
        ActivaParaP.Checked = GetSetting("MyApp", "FormSettings", "numeroautopuestas", ActivaParaP.Checked)
        ToolStripMenuItem39.Checked = GetSetting("MyApp", "FormSettings", "psisionpestaña", ToolStripMenuItem39.Checked)
        ToolStripMenuItem67.Checked = GetSetting("MyApp", "FormSettings", "ponerfechaempao", ToolStripMenuItem67.Checked)
        ToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "ponecriadoraut", ToolStripMenuItem1.Checked)
        UtilizarMiNúmeroDeCriad.Checked = GetSetting("MyApp", "FormSettings", "usaminumero", UtilizarMiNúmeroDeCriad.Checked)
        UtilizarElNo.Checked = GetSetting("MyApp", "FormSettings", "usaelnombreavi", UtilizarElNo.Checked)
        UtilizarMiNom.Checked = GetSetting("MyApp", "FormSettings", "usaminombre", UtilizarMiNom.Checked)
        ToolStripMenuItem3.Checked = GetSetting("MyApp", "FormSettings", "usanombrepreja", ToolStripMenuItem3.Checked)

        ' The value is read and then written back at once, so the key exists after the first load.
        ' The enum is stored as its numeric value.
        DataGridView3.CellBorderStyle = GetSetting("MyApp", "FormSettings", "estiloinforme", DataGridView3.CellBorderStyle)
        SaveSetting("MyApp", "FormSettings", "estiloinforme", DataGridView3.CellBorderStyle)
        'Trackbar para controlar la resolución la compresion y resolucion

        TrackBar1.Value = GetSetting("MyApp", "FormSettings", "compresionimage", TrackBar1.Value)
        TrackBar2.Value = GetSetting("MyApp", "FormSettings", "resolucionimage", TrackBar2.Value)
        TrackBar3.Value = GetSetting("MyApp", "FormSettings", "reducirimage", TrackBar3.Value)
        TextBox2.Text = GetSetting("MyApp", "FormSettings", "guardagestacion", TextBox2.Text)
        TextBox3.Text = GetSetting("MyApp", "FormSettings", "guardadestete", TextBox3.Text)
        ToolStripMenuItem2.Checked = GetSetting("MyApp", "FormSettings", "ponedatogestacion", ToolStripMenuItem2.Checked)

        ' Tab positions are restored only when ToolStripMenuItem39, itself just restored from
        ' "psisionpestaña", is checked.
        If ToolStripMenuItem39.Checked = True Then
            TabControl1.SelectedIndex = GetSetting("MyApp", "FormSettings", "pestañacrias", TabControl1.SelectedIndex)
            TabControl4.SelectedIndex = GetSetting("MyApp", "FormSettings", "pestañaparejas", TabControl4.SelectedIndex)
            TabControl2.SelectedIndex = GetSetting("MyApp", "FormSettings", "pestañadatos", TabControl2.SelectedIndex)


        End If
        TemporadaDataGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ParejasDataGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        PuestasDataGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        CriasDataGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        AxMonthView1.Value = Today
        AxMonthView3.Value = Today
        ' TextBox1 holds the saved temporada row position, which is read as a row index. On Error
        ' Resume Next skips an index that is out of range or not a number. It also stays in force
        ' for the rest of Load, so any later statement that fails is skipped silently.
        If TemporadaDataGridView.RowCount <> 0 Then
            On Error Resume Next
            TemporadaDataGridView.Rows(TextBox1.Text).Selected = True
            On Error Resume Next
            TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(TextBox1.Text).Cells(0)
        End If
        ' Each menu item opens its context menu as a dropdown, so both share the same items.
        ParejasToolStripMenuItem.DropDown = ContextMenuStrip4
        PuestasToolStripMenuItem.DropDown = ContextMenuStrip5
        datoscriasxsa.DropDown = ContextMenuStrip7
        ToolStripMenuItem40.DropDown = ContextMenuStrip6

        FotosToolStripMenuItem.DropDown = Contextfotos
        ' SelectedIndex is compared with a string, and Visual Basic converts it to a number. Tab 1
        ' runs Button53_Click right away, while every other tab only sets cargainfopuesta to True.
        If TabControl1.SelectedIndex = "1" Then


            Call Button53_Click(sender, e)

        End If
        If TabControl1.SelectedIndex <> "1" Then
            cargainfopuesta = True
        End If
        If TabControl1.SelectedIndex = "0" Then datoscriasxsa.Enabled = True
        ' The photos menu is disabled only when TabControl2 opens on tab 0 or tab 3.
        If TabControl2.SelectedIndex = "0" Or TabControl2.SelectedIndex = "3" Then
            FotosToolStripMenuItem.Enabled = False
        End If

        ' When Lgenecarpeta is checked, GroupBox12 replaces GroupBox13. Nothing is changed when it
        ' is unchecked.
        If Form1.Lgenecarpeta.Checked = True Then
            GroupBox13.Visible = False
            GroupBox12.Visible = True
        End If


    End Sub
    ''' <summary>
    ''' Returns True for a key to be rejected. D0–D9 (codes 48–57) and Back (8) return False, so
    ''' KCode 53, the "5" key, is accepted and 65, the "A" key, gets True. Numpad digits (96–105)
    ''' also get True.
    ''' </summary>
    Private Function soloNumeros(ByVal KCode As Short) As Boolean
        If (KCode >= Keys.D0 And KCode <= Keys.D9) Or KCode = Keys.Back Then

            Return False
        Else

            Return True
        End If
    End Function
    ''' <summary>
    ''' Resets the offspring grid's sort, order and widths, writes the offspring count into the
    ''' current litter, then saves Crias before Puestas.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            CriasBindingSource.RemoveFilter()
            CriasBindingSource.RemoveSort()

            CriasBindingSource.Sort = "IDcrias ASC"
            ' Setting each DisplayIndex to its column index undoes any column reordering the user
            ' has done.
            CriasDataGridView.Columns(0).DisplayIndex = 0
            CriasDataGridView.Columns(1).DisplayIndex = 1
            CriasDataGridView.Columns(2).DisplayIndex = 2
            CriasDataGridView.Columns(3).DisplayIndex = 3
            CriasDataGridView.Columns(4).DisplayIndex = 4
            CriasDataGridView.Columns(5).DisplayIndex = 5
            CriasDataGridView.Columns(6).DisplayIndex = 6
            CriasDataGridView.Columns(7).DisplayIndex = 7
            CriasDataGridView.Columns(8).DisplayIndex = 8
            ' Widths follow the form width. For example, a 1040-pixel form gives column 0 1040/26
            ' = 40 and column 6 1040/4.5 = 231.1, rounded to 231. This code needs at least nine
            ' columns; with fewer, the error is reported and nothing is saved.
            CriasDataGridView.Columns(0).Width = Me.Width / 26
            CriasDataGridView.Columns(1).Width = Me.Width / 19
            CriasDataGridView.Columns(2).Width = Me.Width / 17.5
            CriasDataGridView.Columns(3).Width = Me.Width / 11
            CriasDataGridView.Columns(4).Width = Me.Width / 11
            CriasDataGridView.Columns(5).Width = Me.Width / 7.5
            CriasDataGridView.Columns(6).Width = Me.Width / 4.5
            CriasDataGridView.Columns(7).Width = Me.Width / 6
            CriasDataGridView.Columns(8).Width = Me.Width / 20.5
            CriasBindingSource.RemoveFilter()
            CriasBindingSource.RemoveSort()

            CriasBindingSource.Sort = "IDcrias ASC"

            ' The litter's cell 3 takes the offspring row count. If no litter row is current,
            ' CurrentRow is Nothing, the outer Catch reports the error, and neither table is
            ' saved.
            PuestasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.RowCount

            ' Validate commits the cell being edited before EndEdit pushes the row into the
            ' DataTable. Without it, the last typed value would not reach Update.
            Me.Validate()
            CriasBindingSource.EndEdit()
            ' Update sends the inserts, edits and deletes, and Fill then reloads the table so the
            ' grid shows the values as stored.
            CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
            CriasDataGridView.RefreshEdit()

            ' Because the sort is IDcrias ascending, the last row is the one with the highest ID.
            CriasBindingSource.MoveLast()


            Me.Validate()
            PuestasBindingSource.EndEdit()

            ' The litter is saved after the Crias save. If this Update fails, the Catch reports
            ' it, but the offspring rows are already stored.
            PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)
            Call controbuenosymalos()

            If Form1.ActivaSonido.Checked = True Then
                Try
                    ' The sound plays in the background, and a missing or unreadable file is
                    ' ignored so that a completed save is not reported as an error.
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch ex As System.Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' These three handlers have no Handles clause, so they run only if attached with AddHandler.
    ''' </summary>
    Private Sub Button6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "El botón actualizar debuelve el registro a su estado original. . . . ."
    End Sub
    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Vista preliminar para imprimir el registro"
    End Sub
    ''' <summary>
    ''' Move fires when the control's position changes, not when the pointer moves over it.
    ''' </summary>
    Private Sub Button5_Move(ByVal sender As Object, ByVal e As System.EventArgs)
        ayudas.Text = "Imprimir registro/s  "
    End Sub
    Private Sub Button7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Eliminar el registro seleccionado "
    End Sub
    Private Sub Button8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        ayudas.Text = "Eliminar el registro seleccionado "
    End Sub
    Private Sub Button4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        ayudas.Text = "Vista preliminar para imprimir el registro"
    End Sub
    Private Sub Button3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        ayudas.Text = "El botón actualizar debuelve el registro a su estado original. . . . ."
    End Sub
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        ayudas.Text = "Los conejos seleccionados en la columna (R.Adulta) pasaran como adultos al registro principal del criadero "
    End Sub
    Private Sub Button20_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button20.MouseMove
        ayudas.Text = "Insertar imagen del macho"
    End Sub
    ''' <summary>
    ''' Clears the male's photo in one of two ways chosen by Lgenecarpeta. Any exception is
    ''' discarded without a message.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            If Form1.Lgenecarpeta.Checked = False Then
                ' The image is disposed before the reference is dropped, so its memory is freed at
                ' once instead of waiting for garbage collection.
                If (Me.fotodelpadre.Image Is Nothing) = False Then
                    fotodelpadre.Image.Dispose()
                    fotodelpadre.Image = Nothing
                    Me.PictureBox5.Visible = False
                    Me.PictureBox16.Visible = True
                    Me.Label41.Text = "X Y - Mb/Kb"
                    PictureBox18.Image = Button10.Image
                End If
            End If

            If Form1.Lgenecarpeta.Checked = True Then
                ' In this mode the first line of Tratamiento1TextBox is cleared instead of
                ' disposing an image. ReDim Preserve sets the array to exactly three elements. For
                ' example, one line "a" becomes "", Nothing and Nothing, which Join turns into two
                ' line breaks. A five-line box loses lines four and five.
                Dim _escurs As String() = Tratamiento1TextBox.Lines
                ReDim Preserve _escurs(2)
                Me.Label41.Text = "X Y - Mb/Kb"
                _escurs(0) = ""
                TextBox24.Text = "1"
                Tratamiento1TextBox.Text = Join(_escurs, vbNewLine)
                fotodelpadre.Image = Nothing
                Me.PictureBox5.Visible = False
                Me.PictureBox16.Visible = True
                PictureBox18.Image = Button10.Image
            End If


            If Form1.ActivaSonido.Checked = True Then

                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub Button19_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button19.MouseMove
        ayudas.Text = "Eliminar imagen del macho"
    End Sub
End Class
