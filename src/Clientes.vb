' Lets the user browse, filter, sort, add, edit, delete and print the clients in the Cientes
' table, and can act as a picker that copies the current client into another form. Rows flow from
' CientesTableAdapter into AviCDatosDataSet.Cientes, through CientesBindingSource to the grid and
' the detail text boxes, and back to the database through the table adapter or
' TableAdapterManager.UpdateAll. The text of Controlclientes sets the picker mode read by Button2
' and ToolStripButton9: "0" only closes, "1" and "3" write into gastos, "2" and "4" into Form1,
' and "5" into facturas. Printing needs SetupThePrinting to succeed first, because it builds the
' DataGridViewPrinter that PrintDocument1_PrintPage draws with. Many actions play a sound from the
' Resource folder, but only while Form1's ActivaSonido is checked.
Imports System.Drawing.Printing

Public Class Clientes
    ''' <summary>
    ''' Chooses the direction of the next sort made by ToolStripButton1. It starts False, so the
    ''' first click sorts descending and the second ascending.
    ''' </summary>
    Private ordenarclientes As Boolean

    ''' <summary>
    ''' Returns False when the user cancels the print dialog, and then PrintDocument1 and the
    ''' printer object are left unchanged. On OK it copies the chosen printer and page settings into
    ''' PrintDocument1 and builds a new DataGridViewPrinter over the client grid.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog

        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        If Not (MyPrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Return False
        End If

        Me.PrintDocument1.DocumentName = "Informe "
        Me.PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        Me.PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Margin values are in hundredths of an inch, in the order left, right, top, bottom. The
        ' top margin is 70, so the page gets 0.7 inch of space above the grid and 0.4 inch on the
        ' other sides.
        Me.PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 70, 40)

        ' Create a DataGridView printer ... 
        MyDataGridViewPrinter = New DataGridViewPrinter(Me.ClienteDataGridView, Me.PrintDocument1, False, True, "Clientes", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)

        ' By this point MyDataGridViewPrinter has been replaced, so the next print or preview
        ' draws through the new object.
        Return True
    End Function
    ''' <summary>
    ''' Shared by SetupThePrinting, which creates it, and PrintDocument1_PrintPage, which draws with
    ''' it. It is Nothing until the first successful setup.
    ''' </summary>
    Dim MyDataGridViewPrinter As DataGridViewPrinter
    Private Sub Clientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while loading jumps to L0. The remaining steps are skipped, and the error is
        ' shown in a message box.
        On Error GoTo L0
        Me.CientesTableAdapter.Fill(Me.AviCDatosDataSet.Cientes)

        ' Copies the alternate row colour of Form1's grid so both grids look the same.
        ClienteDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        ' Mode "0" means the form was opened only to manage clients, so Button2 has nowhere to
        ' send a client and is disabled.
        If Controlclientes.Text = "0" Then
            Button2.Enabled = False
        End If

        Me.ClienteDataGridView.Columns(0).Width = 30


' A normal run also falls through to this label. Err.Number is then 0, so no message is shown.
L0: If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "Error . . . ")
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        On Error Resume Next
        ' Opens the Windows printers folder through RunDll32. The On Error Resume Next above keeps
        ' a failed launch silent.
        Call Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder", vbMinimizedFocus)
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        ' The grid's alternate colour is saved before setup and restored after the preview closes.
        ' It is restored even when the user cancels the print dialog.
        Dim ralabo As Color = Me.ClienteDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        If Me.SetupThePrinting Then
            ' Alternate rows are made white while the preview is shown.
            Me.ClienteDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White

            Dim MyPrintPreviewDialog As PrintPreviewDialog = New PrintPreviewDialog()

            ' Set a Document property to the PrintPreviewDialog object

            MyPrintPreviewDialog.Document = Me.PrintDocument1
            Me.PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
            MyPrintPreviewDialog.WindowState = FormWindowState.Maximized
            MyPrintPreviewDialog.Icon = Form1.Icon
            MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"
            ' A zoom of 1.0 shows the page at 100 percent.
            MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1.0F
            ' ShowDialog blocks until the preview is closed, and only then is the dialog disposed
            ' and the grid colour restored.
            MyPrintPreviewDialog.ShowDialog()
            MyPrintPreviewDialog.Dispose()
        End If
        Me.ClienteDataGridView.AlternatingRowsDefaultCellStyle.BackColor = ralabo
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Clears both the search filter and any sort, then restores the first three column widths.
        ' The result is the grid as loaded, apart from row position.
        Me.CientesBindingSource.RemoveFilter()
        Me.CientesBindingSource.RemoveSort()
        Me.ClienteDataGridView.Columns(0).Width = 30
        Me.ClienteDataGridView.Columns(1).Width = 200
        Me.ClienteDataGridView.Columns(2).Width = 170

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If (Me.ordenarclientes = False) Then
            Me.ordenarclientes = True
            ' Setting Sort replaces the earlier sort, but any filter from the search box stays in
            ' force.
            Me.CientesBindingSource.Sort = ("Cliente DESC")
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If
        ElseIf (Me.ordenarclientes = True) Then
            Me.ordenarclientes = False
            Me.CientesBindingSource.Sort = ("Cliente ASC")
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
            End If

        Else

        End If
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' This is a prefix match. Single quotes are doubled and wildcards and brackets are bracketed,
        ' so the filter string stays valid and they are matched literally.
        ' For example, "O'N" becomes "Cliente LIKE 'O''N%'". An empty box gives "LIKE '%'", which
        ' still hides rows whose Cliente is null.
        CientesBindingSource.Filter = "Cliente LIKE '" & Form1.EscaparLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub ClienteDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ClienteDataGridView.CellBeginEdit
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub ClienteDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClienteDataGridView.DoubleClick

    End Sub

    Private Sub ClienteDataGridView_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClienteDataGridView.MouseWheel
        ' Each wheel event moves the current record by exactly one, whatever the size of Delta.
        ' Wheel down gives a negative Delta and moves to the next client, wheel up moves to the
        ' previous one, and a Delta of 0 moves nothing.
        If e.Delta < 0 Then
            CientesBindingSource.MoveNext()
        End If
        If e.Delta > 0 Then
            CientesBindingSource.MovePrevious()
        End If


    End Sub

    Private Sub ClienteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClienteDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The checks are separate Ifs rather than ElseIf, so each one is tested in turn. Only the
        ' branch whose value equals Controlclientes.Text acts. This button handles modes "0" to
        ' "3". Modes "4" and "5" are handled only by ToolStripButton9.
        If Controlclientes.Text = "0" Then
            Me.Close()
        End If
        If Controlclientes.Text = "1" Then
            Dim fila As DataGridViewRow

            gastos.VentasDataGridView.EndEdit() ' Mono's double click left the cell editing: its editor would write its text over the client.
            ' Column 3 of the sales grid in gastos receives the client name. The test on each
            ' row's Selected state decides which rows get it.
            For Each fila In gastos.VentasDataGridView.Rows
                If Val(fila.Cells(3).Selected) = True Then
                    fila.Cells(3).Value = ClienteTextBox.Text
                End If
            Next
            ' Nothing is saved here. Instead gastos' save button is enabled and its status label
            ' flags unsaved changes, so the user must save in gastos.
            gastos.ToolStripButton21.Enabled = True
            gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            gastos.ToolStripStatusLabel5.Enabled = True
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
            Me.Close()

        End If
        If Controlclientes.Text = "2" Then
            ' Mode "2" sends only the client name, into Form1's TextBox26.
            Form1.TextBox26.Text = ClienteTextBox.Text
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
            Me.Close()

        End If
        If Controlclientes.Text = "3" Then
            ' Mode "3" writes the name into gastos' combo box without a sound or an
            ' unsaved-changes flag.
            gastos.ToolStripComboBox2asd.Text = ClienteTextBox.Text
            Me.Close()

        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' DrawDataGridView draws as much as fits on this page and returns True while rows remain.
        ' HasMorePages makes PrintDocument1 raise PrintPage again for the next page. Leaving it
        ' unset ends the job.
        Dim morePages As Boolean = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)
        If morePages = True Then
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' The BindingNavigator moves the record itself. This handler and the next three only add a
    ''' sound for each kind of move.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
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

    Private Sub ClienteDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClienteDataGridView.KeyPress

    End Sub

    ''' <summary>
    ''' Saves every pending change in AviCDatosDataSet. The save button is disabled first and is
    ''' enabled again only by a later key press or cell edit.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            'Diabling save button
            Me.ToolStripButton5.Enabled = False
            'Making sure the fields are validated
            Me.ValidateChildren()

            'This code call CientesBindingSource for updating the edit values
            Me.CientesBindingSource.EndEdit()


            'And now updating the main table called Clientes in database with all tableadapters.
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

            'Making sure the save changes sound is played
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            End If


        Catch ex As Exception
            ' Inside a Catch, Visual Basic fills Err from the exception, so the message shows the
            ' description followed straight by the error number.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub ClienteTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClienteTextBox.KeyPress
        ' The string "90" is converted to a number for the comparison. KeyPress runs before the
        ' typed character is added, so the message first appears when the box already holds 91
        ' characters. The key is not blocked, so the character is still entered.
        If ClienteTextBox.TextLength > "90" Then
            On Error Resume Next
            MsgBox("Muchos caracteres para la etiqueta clientes", MsgBoxStyle.Information)
        End If
        'enabling save button when key is pressed
        ToolStripButton5.Enabled = True

    End Sub

    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        ' This sets the cursor of the whole form, not only of the tool strip.
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Creates and stores a blank client at once, so the new row exists in the database before the
    ''' user types anything. Later edits to it are saved with ToolStripButton5.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Try

            'Removing all filters from binding source
            Me.CientesBindingSource.RemoveFilter()
            'Removing all shorts from binding source
            Me.CientesBindingSource.RemoveSort()
            'Sorting items by IDclientes 
            Me.CientesBindingSource.Sort = "IDclientes ASC"
            'Adding a new row for writing a new client
            Me.CientesBindingSource.AddNew()
            Me.CientesBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.

            'Validating fields
            Me.Validate()
            'Adding a new row text into CientesBindingSource to be validated.
            Me.CientesBindingSource.EndEdit()
            'Updating Clientes table with the new value entered.
            CientesTableAdapter.Update(Me.AviCDatosDataSet.Cientes)
            'Loading all data from Cientes table again from database.
            CientesTableAdapter.Fill(Me.AviCDatosDataSet.Cientes)
            'Refreshing DataGridView to show all changes and updates.
            ClienteDataGridView.RefreshEdit()
            'Moving CientesBindingSource to last row of the dataset
            CientesBindingSource.MoveLast()

        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try


    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        'If there is no rows to delete, a message box is throwed
        If ClienteDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para eliminar", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try

            'Removing current active row from CientesBindingSource.
            CientesBindingSource.RemoveCurrent()

            'Validating changes
            Me.Validate()

            'Updating CientesBindingSource
            CientesBindingSource.EndEdit()


            'Updating all dataset
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

            'Making sure the main form has sounds activated.
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
            End If


        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try


    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Try

            'Loading all data from Clientes table in the database
            CientesTableAdapter.Fill(Me.AviCDatosDataSet.Cientes)

        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' ClienteTextBox_KeyPress also handles this event. Both handlers enable the save button, and
    ''' this one does nothing more.
    ''' </summary>
    Private Sub ClienteTextBox_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClienteTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub DireccionTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DireccionTextBox.KeyPress
        ' Typing in any bound detail box enables the save button so the change can be stored.
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub MunicipioTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MunicipioTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub LocalidadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalidadTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub TelefonoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TelefonoTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub NifTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NifTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub CriaderoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CriaderoTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Mode "0" closes the form outside the Try block. The picker modes that follow run inside
        ' it, so any failure while copying is shown in a message box instead of stopping the
        ' program.
        If Controlclientes.Text = "0" Then
            Me.Close()
        End If
        Try
            If Controlclientes.Text = "1" Then
                Dim fila As DataGridViewRow

                gastos.VentasDataGridView.EndEdit() ' Mono's double click left the cell editing: its editor would write its text over the client.
                ' This is the same write into gastos' sales grid as in Button2_Click, but here a
                ' failed sound play is caught by the Catch instead of being ignored.
                For Each fila In gastos.VentasDataGridView.Rows
                    If Val(fila.Cells(3).Selected) = True Then
                        fila.Cells(3).Value = ClienteTextBox.Text
                    End If
                Next
                gastos.ToolStripButton21.Enabled = True
                gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                gastos.ToolStripStatusLabel5.Enabled = True
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                End If
                Me.Close()

            End If
            If Controlclientes.Text = "2" Then
                Form1.TextBox26.Text = ClienteTextBox.Text
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                End If
                Me.Close()

            End If
            If Controlclientes.Text = "3" Then
                gastos.ToolStripComboBox2asd.Text = ClienteTextBox.Text
                Me.Close()

            End If
            ' Mode "4" copies name, address, locality, province, telephone, NIF, correo and web
            ' into Form1. Criador is not copied.
            If Controlclientes.Text = "4" Then
                Form1.TextBox31.Text = ClienteTextBox.Text
                Form1.TextBox32.Text = DireccionTextBox.Text
                Form1.TextBox34.Text = MunicipioTextBox.Text
                Form1.TextBox35.Text = LocalidadTextBox.Text
                Form1.TextBox37.Text = TelefonoTextBox.Text
                Form1.TextBox38.Text = NifTextBox.Text
                Form1.TextBox39.Text = Dato100TextBox.Text
                Form1.TextBox40.Text = Dato200TextBox.Text
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                End If
                Me.Close()
            End If
            ' Mode "5" fills the client fields of facturas, including the breeder number from
            ' CriaderoTextBox. It then enables that form's save button and marks its changes as
            ' unsaved without saving them.
            If Controlclientes.Text = "5" Then
                facturas.ClienteTextBox.Text = ClienteTextBox.Text
                facturas.DireccionTextBox.Text = DireccionTextBox.Text
                facturas.MunicipioTextBox.Text = MunicipioTextBox.Text
                facturas.LocalidadTextBox.Text = LocalidadTextBox.Text
                facturas.NumCriadorTextBox.Text = CriaderoTextBox.Text
                facturas.Telefono_TextBox.Text = TelefonoTextBox.Text
                facturas.NifTextBox.Text = NifTextBox.Text
                EscribirEnlaces(facturas.BindingContext(facturas.ConcursosBindingSource)) ' Mono's bindings don't carry these into the row.
                ' The copied client becomes final only when the user saves in facturas.
                facturas.ToolStripButton3.Enabled = True
                facturas.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                facturas.ToolStripStatusLabel5.Enabled = True
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                End If
                Me.Close()

            End If

        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub CriaderoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriaderoTextBox.TextChanged

    End Sub

    Private Sub Dato100TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Dato100TextBox.KeyPress
        ' The two Dato text boxes enable the save button in the same way as the other detail
        ' boxes.
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub Dato100TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dato100TextBox.TextChanged

    End Sub

    Private Sub Dato200TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Dato200TextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub

    Private Sub Dato200TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dato200TextBox.TextChanged

    End Sub

    Private Sub MunicipioLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
