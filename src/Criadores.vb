' Shows the Criadores table of AviCDatosDataSet in a grid and a set of text boxes, both bound
' through CriadoresBindingSource, and lets the user search, edit, add, delete, save and print
' these records. Edits in text boxes or grid cells enable the navigator's Save button, and a save
' writes the changes, refills the table and disables the button again. The text of
' controlcriadores sets the mode in which Button7 (also reached by double-click or a menu item)
' either just closes or copies the current CriadoresTextBox text into Form1, parejas or gastos.
' Printing runs in a fixed order: SetupThePrinting must build MyDataGridViewPrinter before the
' preview makes PrintDocument1 raise PrintPage. Most actions also play a sound from the Resource
' folder when Form1.ActivaSonido is checked.
Imports System.Drawing.Printing

Public Class Criadores


    '//////////////////////////////////////////////////////////////////////////////////
    '// IMPRESION
    Private MyDataGridViewPrinter As DataGridViewPrinter
    '
    '   Función  para preparar el documento a imprimir
    Private Function SetupThePrinting() As Boolean

        Dim MyPrintDialog As PrintDialog
        MyPrintDialog = New PrintDialog()
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        If MyPrintDialog.ShowDialog() <> DialogResult.OK Then
            Return False
        End If

        PrintDocument1.DocumentName = "Informe "
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Margins are in hundredths of an inch in the order left, right, top, bottom, so the top
        ' margin here is 0.7 inch and the others are 0.4 inch.
        PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 70, 40)

        ' The printer is given the grid and PrintDocument1, along with the title "Criadores" and a
        ' bold 10-point Tahoma font.
        MyDataGridViewPrinter = New DataGridViewPrinter(CriadoresDataGridView, PrintDocument1, False, True, _
            "Criadores", New Font("Tahoma", 10, _
            FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
        Return True
    End Function

    Private Sub CriadoresBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriadoresBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending text-box or cell edit into the data row, so that
        ' UpdateAll sees it as a change.
        Me.Validate()
        Me.CriadoresBindingSource.EndEdit()
        On Error Resume Next
        ' The manager holds only the Criadores adapter and runs inserts, then updates, then
        ' deletes. The data is refilled, on the same record, to pick up the IDs the database gave new rows, by
        ' which a later delete finds them.
        Dim fila As Integer = CriadoresBindingSource.Position
        ' Under On Error Resume Next a failed update shows no message, and the lines after it
        ' still run, so the Save button is disabled either way.
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
        Me.CriadoresTableAdapter.Fill(Me.AviCDatosDataSet.Criadores)
        CriadoresBindingSource.Position = fila
        CriadoresBindingNavigatorSaveItem.Enabled = False
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub
    ''' <summary>
    ''' Fills the table and sizes the first four columns as fractions of the form width. For a form
    ''' 940 wide this gives 940/4.7 = 200, 940/8.5 ≈ 110.6 rounded to 111, 940/4.6 ≈ 204.3 rounded
    ''' to 204, and 940/3.6 ≈ 261.1 rounded to 261.
    ''' </summary>
    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        On Error GoTo testerror

        Me.CriadoresTableAdapter.Fill(Me.AviCDatosDataSet.Criadores)

        CriadoresDataGridView.Columns(0).Width = Me.Width / 4.7
        CriadoresDataGridView.Columns(1).Width = Me.Width / 8.5
        CriadoresDataGridView.Columns(2).Width = Me.Width / 4.6
        CriadoresDataGridView.Columns(3).Width = Me.Width / 3.6
        ' Alternate rows use the same colour as Form1's PajarosDataGridView, so the two grids look
        ' alike.
        CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        ' In mode "0" the form is only for browsing, so the select button is off, and
        ' CriadoresDataGridView_DoubleClick checks that button before it selects.
        If controlcriadores.Text = "0" Then
            Button7.Enabled = False
        End If


' The normal path also falls through to this label, but there Err.Number is 0, so a message
' appears only after an error from one of the steps above jumps here.
testerror:

        If Err.Number <> 0 Then
            MsgBox(Err.Description, 16, "Error . . . ")
        End If


    End Sub

    Private Sub CriadoresTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriadoresTextBox.Enter
    End Sub
    ''' <summary>
    ''' Any key marks the record as changed. KeyPress runs before the character is added, so with
    ''' the limit of 190 the warning first appears on the 192nd character typed. It only warns and
    ''' does not block the key.
    ''' </summary>
    Private Sub CriadoresTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CriadoresTextBox.KeyPress
        CriadoresBindingNavigatorSaveItem.Enabled = True
        If CriadoresTextBox.TextLength > Val("190") Then
            On Error Resume Next
            MsgBox("Muchos caracteres para la etiqueta criadores", 64)
        End If

    End Sub
    Private Sub WebTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WebTextBox.KeyPress
        CriadoresBindingNavigatorSaveItem.Enabled = True
        ' Same pattern as the Criadores box, with a limit of 245 characters.
        If WebTextBox.TextLength > Val("245") Then
            On Error Resume Next
            MsgBox("Muchos caracteres para la etiqueta Web", 64)
        End If
    End Sub

    Private Sub WebTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebTextBox.TextChanged
    End Sub

    Private Sub ToolStripButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        If WebTextBox.Text = "" Then
            MsgBox("No se puede, no hay sitio Web para conectar ...", 64)
            Exit Sub
        End If

        On Error Resume Next
        Dim direccion As String = WebTextBox.Text
        If direccion.IndexOf("://") < 0 Then direccion = "http://" & direccion
        Dim destino As Uri = Nothing
        If Uri.TryCreate(direccion, UriKind.Absolute, destino) AndAlso (destino.Scheme = Uri.UriSchemeHttp OrElse destino.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(destino.AbsoluteUri)
        End If
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        On Error Resume Next
        ' Starts the Windows shell command that opens the Printers folder. On Error Resume Next
        ' hides any failure, for example on a system without RunDll32.
        Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder", AppWinStyle.MinimizedFocus)
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

    End Sub

    ''' <summary>
    ''' Shows a print preview of the grid. Alternate rows are set to white for the preview only, and
    ''' the saved colour is restored afterwards, also when the dialog was cancelled.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim copy As Color

        copy = CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        If (SetupThePrinting()) Then
            CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White
            Dim MyPrintPreviewDialog As PrintPreviewDialog
            MyPrintPreviewDialog = New PrintPreviewDialog()
            MyPrintPreviewDialog.Document = PrintDocument1
            PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
            MyPrintPreviewDialog.WindowState = FormWindowState.Maximized
            MyPrintPreviewDialog.Icon = Form1.Icon
            MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"
            MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1.0
            MyPrintPreviewDialog.ShowDialog()
            ' The preview dialog is created for each call and disposed here, but PrintDocument1
            ' and its settings stay with the form.
            MyPrintPreviewDialog.Dispose()
        End If

        CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor = copy

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Column 0 keeps its width. For a form 800 wide, columns 1 to 3 become 160, 100 and 200.
    ''' </summary>
    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click

        CriadoresDataGridView.Columns(1).Width = Me.Width / 5
        CriadoresDataGridView.Columns(2).Width = Me.Width / 8
        CriadoresDataGridView.Columns(3).Width = Me.Width / 4
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub


    ''' <summary>
    ''' Gives columns 1 to 3 a quarter of the form width each, 200 for a form 800 wide, and leaves
    ''' column 0 as it is.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        CriadoresDataGridView.Columns(1).Width = Me.Width / 4
        CriadoresDataGridView.Columns(2).Width = Me.Width / 4
        CriadoresDataGridView.Columns(3).Width = Me.Width / 4
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Toggles word wrap on columns 1, 3 and 4 together, and the sort by ID with it: wrapping on
    ''' means newest ID first, wrapping off means ascending ID. Column 1's current WrapMode decides
    ''' which way to switch. If it is NotSet, neither branch matches and nothing changes but the
    ''' sound.
    ''' </summary>
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

        If CriadoresDataGridView.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.False Then
            CriadoresDataGridView.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            CriadoresDataGridView.Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            CriadoresDataGridView.Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            CriadoresBindingSource.Sort = "ID DESC"
        Else
            If CriadoresDataGridView.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True Then
                CriadoresDataGridView.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.False
                CriadoresDataGridView.Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.False
                CriadoresDataGridView.Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.False
                CriadoresBindingSource.Sort = "ID ASC"
            Else
            End If
        End If
    End Sub

    Private Sub CriadoresTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriadoresTextBox.TextChanged
    End Sub

    Private Sub EmailTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmailTextBox.KeyPress
        CriadoresBindingNavigatorSaveItem.Enabled = True
        If EmailTextBox.TextLength > Val("190") Then
            On Error Resume Next
            MsgBox("Muchos caracteres para la etiqueta E-mail", 64)
        End If
    End Sub

    Private Sub EmailTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmailTextBox.TextChanged
    End Sub

    ''' <summary>
    ''' Undoes searches, sorts, column moves and width changes, and puts back the layout set at load
    ''' with the same width fractions.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        CriadoresBindingSource.RemoveFilter()
        CriadoresBindingSource.RemoveSort()
        CriadoresDataGridView.Columns(0).DisplayIndex = 0
        CriadoresDataGridView.Columns(1).DisplayIndex = 1
        CriadoresDataGridView.Columns(2).DisplayIndex = 2
        CriadoresDataGridView.Columns(3).DisplayIndex = 3
        CriadoresDataGridView.Columns(4).DisplayIndex = 4

        CriadoresDataGridView.Columns(0).Width = Me.Width / 4.7
        CriadoresDataGridView.Columns(1).Width = Me.Width / 8.5
        CriadoresDataGridView.Columns(2).Width = Me.Width / 4.6
        CriadoresDataGridView.Columns(3).Width = Me.Width / 3.6

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub buscarcriadores_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buscarcriadores.TextChanged


        Try

            ' Doubling single quotes keeps a typed quote inside the quoted literal of each LIKE
            ' filter, so a name such as O'Neil does not end the string early.
            Dim texto As String = buscarcriadores.Text.Replace("'", "''")

            ' The columns are tried in turn: name, then phone, otrodato1, email and web. The first
            ' column that matches any row wins and later columns are not tried. Empty text gives
            ' LIKE '%', which shows every row that has a name. The first row is made current first: Mono's
            ' grid keeps showing the old rows when a filter leaves fewer rows than the current position.
            CriadoresBindingSource.Position = 0 : CriadoresBindingSource.Filter = "Criadores LIKE '" & texto & "%'"

            If CriadoresBindingSource.Count = 0 Then
                CriadoresBindingSource.Filter = "Telefono LIKE '" & texto & "%'"
            End If

            If CriadoresBindingSource.Count = 0 Then
                CriadoresBindingSource.Filter = "otrodato1 LIKE '" & texto & "%'"
            End If

            If CriadoresBindingSource.Count = 0 Then
                CriadoresBindingSource.Filter = "Email LIKE '" & texto & "%'"
            End If


            If CriadoresBindingSource.Count = 0 Then
                CriadoresBindingSource.Filter = "Web LIKE '" & texto & "%'"
            End If


            ' The count label shows how many rows the winning filter left, and shows "-" when the
            ' search box is empty.
            ToolStripLabel3.Text = CriadoresDataGridView.RowCount
            If buscarcriadores.Text = "" Then ToolStripLabel3.Text = "-"

        Catch ex As Exception
            ' Any error from a filter expression the DataView cannot parse is ignored, and the
            ' last filter that was set stays in force.
            Err.Clear()
        End Try


    End Sub

    Private Sub CriadoresDataGridView_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles CriadoresDataGridView.CellBeginEdit
        CriadoresBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub CriadoresDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriadoresDataGridView.DoubleClick
        ' Double-click selects only when the select button is enabled, which means the mode is not
        ' "0".
        ' The choice is applied once the event is over: Mono's grid still reads the mouse position
        ' after it, which fails once the choice has closed this window.
        If Button7.Enabled Then
            BeginInvoke(New EventHandler(AddressOf Button7_Click), sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Each wheel event moves exactly one record, whatever the size of Delta: rolling down goes to
    ''' the next record and rolling up to the previous one.
    ''' </summary>
    Private Sub CriadoresDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriadoresDataGridView.MouseWheel
        If e.Delta < 0 Then
            CriadoresBindingSource.MoveNext()
        End If
        If e.Delta > 0 Then
            CriadoresBindingSource.MovePrevious()
        End If
    End Sub

    ''' <summary>
    ''' Does the same reset as ToolStripButton1_Click.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        CriadoresBindingSource.RemoveFilter()
        CriadoresBindingSource.RemoveSort()
        CriadoresDataGridView.Columns(0).DisplayIndex = 0
        CriadoresDataGridView.Columns(1).DisplayIndex = 1
        CriadoresDataGridView.Columns(2).DisplayIndex = 2
        CriadoresDataGridView.Columns(3).DisplayIndex = 3
        CriadoresDataGridView.Columns(4).DisplayIndex = 4

        CriadoresDataGridView.Columns(0).Width = Me.Width / 4.7
        CriadoresDataGridView.Columns(1).Width = Me.Width / 8.5
        CriadoresDataGridView.Columns(2).Width = Me.Width / 4.6
        CriadoresDataGridView.Columns(3).Width = Me.Width / 3.6

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Closes with DialogResult.Cancel, so a caller that showed this form as a dialog can tell that
    ''' nothing was chosen.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' This runs before the navigator removes the current record, so it must not move the record. The delete
        ' waits for Save, which is enabled here as after an edit.
        CriadoresBindingNavigatorSaveItem.Enabled = True
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the filter and sort shows every row, so the record being added is not hidden by an
    ''' earlier search.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        CriadoresBindingSource.RemoveFilter()
        CriadoresBindingSource.RemoveSort()

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
        End If

    End Sub

    ''' <summary>
    ''' The filter is removed first so that the new blank row, whose name would not match a search
    ''' such as LIKE 'a%', stays visible. The sort is kept.
    ''' </summary>
    Private Sub NuevoCriadorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoCriadorToolStripMenuItem.Click
        CriadoresBindingSource.RemoveFilter()
        Me.CriadoresBindingSource.AddNew()

    End Sub

    ''' <summary>
    ''' Does the same as the navigator's Save but reports a failed update in a message box. It
    ''' leaves the Save button's state as it was.
    ''' </summary>
    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        Me.Validate()
        Me.CriadoresBindingSource.EndEdit()
        Try
            ' Refilled, on the same record, as the navigator's Save does, so that a later delete or
            ' edit of a new row finds it by the ID the database gave it.
            Dim fila As Integer = CriadoresBindingSource.Position
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
            Me.CriadoresTableAdapter.Fill(Me.AviCDatosDataSet.Criadores)
            CriadoresBindingSource.Position = fila
        Catch ex As Exception
            MsgBox(Err.Description, 16, "Error . . . ")
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the navigator's delete, this writes the deletion at once through the Criadores
    ''' adapter alone. With no current record RemoveCurrent throws, and the message box shows that
    ''' error.
    ''' </summary>
    Private Sub EliminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarToolStripMenuItem.Click

        Try
            CriadoresBindingSource.RemoveCurrent()
            CriadoresTableAdapter.Update(Me.AviCDatosDataSet.Criadores)
        Catch ex As Exception
            MsgBox(Err.Description, 16, "Error . . . ")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the current CriadoresTextBox text back according to the mode in controlcriadores.
    ''' Mode "1" fills Form1's CriadorTextBox and "2" fills parejas' CriadorTextBox, and both mark
    ''' that form as having unsaved changes. Mode "3" writes into gastos' VentasDataGridView and "5"
    ''' sets gastos' ToolStripComboBox1asd. Each of these closes the form.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        If controlcriadores.Text = "0" Then Me.Close()
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

        If controlcriadores.Text = "1" Then


            Form1.CriadorTextBox.Text = Me.CriadoresTextBox.Text
            Form1.ToolStripButton21.Enabled = True
            Form1.ToolStripStatusLabel5.Enabled = True
            Form1.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            Me.Close()
        End If
        If controlcriadores.Text = "2" Then
            parejas.CriadorTextBox.Text = Me.CriadoresTextBox.Text

            parejas.ToolStripButton2.Enabled = True
            parejas.ToolStripStatusLabel5.Enabled = True
            parejas.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            Me.Close()
        End If

        If controlcriadores.Text = "3" Then

            Dim row As DataGridViewRow
            Try

                ' Only rows whose column-1 cell passes the Selected test get the name. Any error
                ' stops the loop quietly, and the form then stays open.
                For Each row In gastos.VentasDataGridView.Rows

                    If Val(row.Cells(1).Selected) = -1 Then
                        row.Cells(1).Value = Me.CriadoresTextBox.Text
                    End If


                Next

                gastos.ToolStripButton21.Enabled = True
                gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                gastos.ToolStripStatusLabel5.Enabled = True
                Me.Close()

            Catch ex As Exception
                Err.Clear()
            End Try

        End If


        If controlcriadores.Text = "5" Then
            gastos.ToolStripComboBox1asd.Text = Me.CriadoresTextBox.Text
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Uses the same widths as ToolStripButton14_Click, so a resize undoes the column layout set at
    ''' load or by reset. The button captions and ToolStripLabel2 are shown only while the form is
    ''' maximized.
    ''' </summary>
    Private Sub Criadores_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        CriadoresDataGridView.Columns(1).Width = Me.Width / 4
        CriadoresDataGridView.Columns(2).Width = Me.Width / 8
        CriadoresDataGridView.Columns(3).Width = Me.Width / 4

        If Me.WindowState = FormWindowState.Maximized Then
            ToolStripButton4.Text = "Imprimir"
            ToolStripButton3.Text = "Impresora"
            ToolStripLabel2.Visible = True
        Else
            ToolStripButton4.Text = ""
            ToolStripButton3.Text = ""
            ToolStripLabel2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each menu item in this group runs the matching toolbar handler, so the two paths behave the
    ''' same.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Button7_Click(sender, e)
    End Sub

    Private Sub ActualizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizarToolStripMenuItem.Click
        ToolStripButton1_Click(sender, e)
    End Sub

    Private Sub ImpresoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpresoraToolStripMenuItem.Click
        ToolStripButton3_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Does the same as ToolStripButton4_Click but plays no sound.
    ''' </summary>
    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click

        Dim copy As Color

        copy = CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        If (SetupThePrinting()) Then
            CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White
            Dim MyPrintPreviewDialog As PrintPreviewDialog
            MyPrintPreviewDialog = New PrintPreviewDialog()
            MyPrintPreviewDialog.Document = PrintDocument1
            PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
            MyPrintPreviewDialog.WindowState = FormWindowState.Maximized
            MyPrintPreviewDialog.Icon = Form1.Icon
            MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"
            MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1.0
            MyPrintPreviewDialog.ShowDialog()
            MyPrintPreviewDialog.Dispose()
        End If

        CriadoresDataGridView.AlternatingRowsDefaultCellStyle.BackColor = copy

    End Sub

    Private Sub AutoTextoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoTextoToolStripMenuItem.Click
        ToolStripButton16_Click(sender, e)
    End Sub

    Private Sub IgualarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgualarToolStripMenuItem.Click
        ToolStripButton5_Click(sender, e)
    End Sub

    Private Sub AutoAjusteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoAjusteToolStripMenuItem.Click
        ToolStripButton14_Click(sender, e)
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click

    End Sub


    ''' <summary>
    ''' Called once for each page. DrawDataGridView returns True while rows remain, and HasMorePages
    ''' then asks for another page. When it returns False the flag stays at its default, False, and
    ''' the job ends.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim bContinue As Boolean
        bContinue = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)
        If bContinue Then
            e.HasMorePages = True
        End If
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub NotaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaTextBox.KeyPress

        CriadoresBindingNavigatorSaveItem.Enabled = True
        If NotaTextBox.TextLength > Val("450") Then
            On Error Resume Next
            MsgBox("Muchos caracteres para la etiqueta", 64)
        End If
    End Sub

    Private Sub TelefonoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TelefonoTextBox.KeyPress
        CriadoresBindingNavigatorSaveItem.Enabled = True

    End Sub

    Private Sub TelefonoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelefonoTextBox.TextChanged
    End Sub

    Private Sub Otrodato1TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Otrodato1TextBox.KeyPress
        CriadoresBindingNavigatorSaveItem.Enabled = True

    End Sub
    Private Sub Otrodato1TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otrodato1TextBox.TextChanged
    End Sub

    ''' <summary>
    ''' Having a handler at all stops the grid from showing its default dialog for bad cell values,
    ''' so these errors pass without any message.
    ''' </summary>
    Private Sub CriadoresDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles CriadoresDataGridView.DataError
        On Error Resume Next
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked
    End Sub

    ''' <summary>
    ''' Sets the cursor of the whole form, not of the strip, while the mouse moves over the toolbar.
    ''' </summary>
    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub CriadoresBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriadoresBindingNavigator.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub CriadoresBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriadoresBindingNavigator.RefreshItems

    End Sub

    ''' <summary>
    ''' Otrodato2, Telefono and Otrodato1 only enable Save and have no length warning.
    ''' </summary>
    Private Sub Otrodato2TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Otrodato2TextBox.KeyPress
        CriadoresBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub CriadoresDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CriadoresDataGridView.CellContentClick

    End Sub
End Class
