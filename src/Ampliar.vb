' Shows the Pajaros table in an editable grid, filled through the table adapter on load, with its
' look, cost format and column layout taken from Form1 options and saved settings. Edits to the
' cost column (index 8) go through a keypress filter that is attached whenever the grid shows a
' text editing control, and any grid data error resets the cell to "0,00". Resizing either
' restores saved column order and widths or sizes the columns as fractions of the form width.
' SetupThePrinting prepares PrintDocument1 and MyDataGridViewPrinter from a print dialog, and two
' timers step the binding source one record back or forward per tick.
Imports System.Drawing.Printing
Imports CuniCriav1.Form1
Partial Public Class Ampliar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer controls declared WithEvents so that Handles clauses can bind their events.
    ''' </summary>
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents VerSeleccionadoSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CantoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents direfoto As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FechaNacimiento As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Key filter for the grid's editing TextBox. It acts only while the current cell is in column
    ''' 8 (the cost column). There it turns '.' into ',', lets ',' and backspace through, keeps
    ''' digits and overwrites any other character. For example, typing 3.5 puts 3,5 in the cell.
    ''' </summary>
    Private Sub validar_Keypress(ByVal sender As Object, _
    ByVal e As KeyPressEventArgs)
        ' The column is checked on every keystroke because one handler stays on the editing
        ' control for all columns, and this check is what keeps the filter off the other columns.
        Dim columnacostos As Integer = PajarosDataGridView.CurrentCell.ColumnIndex
        Dim Caracter As Char
        Caracter = e.KeyChar
        If columnacostos = 8 Then
            If e.KeyChar = Convert.ToChar(46) Then ' el punto decimal. 
                e.KeyChar = Convert.ToChar(44) ' Transforma el . a , 
            ElseIf e.KeyChar = Convert.ToChar(44) Then
                Exit Sub
            ElseIf Char.IsNumber(Caracter) = False And Caracter <> ControlChars.Back Then
                e.KeyChar = ""
            End If
        Else
            Exit Sub

        End If
    End Sub

    Private Sub PajarosDataGridView_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PajarosDataGridView.CellMouseClick
        Dim Mystring As String
        ' If CurrentCell or its Value is Nothing, the ToString error is swallowed and the click
        ' does nothing.
        On Error Resume Next
        Mystring = PajarosDataGridView.CurrentCell.Value.ToString
    End Sub
    ''' <summary>
    ''' Any failure to parse or format a grid value writes "0,00" into the failing cell. The Resume
    ''' Next hides an error if that write fails too.
    ''' </summary>
    Private Sub PajarosDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PajarosDataGridView.DataError
        On Error Resume Next
        PajarosDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0,00"
    End Sub
    ''' <summary>
    ''' The grid raises this each time a cell enters edit mode and reuses the same editing control.
    ''' The handler is removed before it is added so it stays attached once, and each keypress is
    ''' filtered only once.
    ''' </summary>
    Private Sub PajarosDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles PajarosDataGridView.EditingControlShowing
        Dim validNumK As TextBox = e.Control
        RemoveHandler validNumK.KeyPress, AddressOf validar_Keypress
        AddHandler validNumK.KeyPress, AddressOf validar_Keypress 'Asigna un crontol y un controlador de eventos al objeto cargado
    End Sub
    ''' <summary>
    ''' Returns False when the user cancels the dialog, so callers must check the result before
    ''' printing with MyDataGridViewPrinter. On OK, it copies the chosen printer and its page
    ''' settings into PrintDocument1 and then builds the grid printer.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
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
        ' Margins are given as left, right, top, bottom in hundredths of an inch. This leaves 80
        ' at the top and 40 on the other sides.
        PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 80, 40)

        ' Define the MyDataGridViewPrinter.
        If Form1.InformeCentrado.Checked = True Then
            MyDataGridViewPrinter = New DataGridViewPrinter(PajarosDataGridView, PrintDocument1, _
            True, True, Form1.ToolStripTextBox1.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
        Else
            MyDataGridViewPrinter = New DataGridViewPrinter(PajarosDataGridView, PrintDocument1, _
            False, True, Form1.ToolStripTextBox1.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
        End If
        Return True
    End Function
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' The order matters. Validate commits the value still in the focused control, EndEdit pushes
    ''' the current row into the dataset, and only then does UpdateAll write the pending changes to
    ''' the database.
    ''' </summary>
    Private Sub DPajarosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PajarosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
    End Sub
    ''' <summary>
    ''' Returns False for accepted key codes and True for ones to reject. Because And binds tighter
    ''' than Or, the test reads (48..57) Or 8. So a digit or backspace gives False, while 65 ('A')
    ''' gives True.
    ''' </summary>
    Private Function soloNumeros(ByVal KCode As Short) As Boolean
        If KCode >= 48 And KCode <= 57 Or KCode = 8 Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' Colours the text in column 5 by value: M green, H peru, X medium orchid. Other values keep
    ''' their colour. There is no Return, so callers get the Integer default 0.
    ''' </summary>
    Function colorporsexo() As Integer
        Try
            Dim fila As DataGridViewRow
            ' If a cell's Value is Nothing, as in an empty new row, ToString throws and the Catch
            ' ends the loop. Rows after that point are not coloured.
            For Each fila In Me.PajarosDataGridView.Rows
                If fila.Cells(5).Value.ToString = "M" Then
                    fila.Cells(5).Style.ForeColor = Color.Green
                End If
                If fila.Cells(5).Value.ToString = "H" Then
                    fila.Cells(5).Style.ForeColor = Color.Peru
                End If
                If fila.Cells(5).Value.ToString = "X" Then
                    fila.Cells(5).Style.ForeColor = Color.MediumOrchid
                End If
            Next
        Catch ex As Exception
            Err.Clear()
        End Try
    End Function
    Private Sub Ampliar_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate

    End Sub

    Private Sub Ampliar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors from Fill or the format change jump straight to salirx and skip the rest of the
        ' setup.
        On Error GoTo salirx
        Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
        If Form1.UsuarFmoneda.Checked = True Then
            ' The format shows thousands grouping and two decimals, followed by a space and the
            ' currency text typed in Form1.TextBox12.
            Me.PajarosDataGridView.Columns(8).DefaultCellStyle.Format = "#,#0.00 " + Form1.TextBox12.Text
        End If
        ' From here on, each failing step is skipped and the next one runs. Err still keeps the
        ' last such error for the check at salirx.
        On Error Resume Next
        PictureBox1.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
        ' Selects the last record once the data is loaded.
        PajarosBindingSource.MoveLast()
        activafoto = True
        PajarosDataGridView.CellBorderStyle = Form1.PajarosDataGridView.CellBorderStyle
        PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
        '========================================================================================
        '- CARGA EL ESTADO DEL MARCO DE LOS BOCONES (GROUPBOX)
        '========================================================================================
        GroupBox1.Top = GetSetting("MyApp", "FormSettings", "posisionimagex", GroupBox1.Top)
        ' GetSetting falls back to the control's current value when nothing has been saved yet.
        ' The string it returns is converted implicitly to the property's type.
        GroupBox1.Left = GetSetting("MyApp", "FormSettings", "posimagegx", GroupBox1.Left)
        GroupBox1.Visible = GetSetting("MyApp", "FormSettings", "visblimagegx", GroupBox1.Visible)
' Reached either by the jump or by falling through. A message shows when Err holds an error from
' either path.
salirx:
        If Err.Number <> 0 Then
            MsgBox(Err.Description, vbExclamation, "Error . . . ")
        End If
    End Sub
    Private Sub PajarosDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' When Form1.ConserPosición is checked, saved display order and width are restored for columns
    ''' 0 to 10, with each missing setting keeping the current value, and the method returns early.
    ''' Otherwise columns 0 to 9 are sized from the form width. Any error, such as a missing column,
    ''' is cleared and ignored.
    ''' </summary>
    Private Sub Ampliar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            If Form1.ConserPosición.Checked = True Then
                Me.PajarosDataGridView.Columns(0).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacriadorx", Me.PajarosDataGridView.Columns(0).DisplayIndex)
                Me.PajarosDataGridView.Columns(1).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnajaulax", Me.PajarosDataGridView.Columns(1).DisplayIndex)
                Me.PajarosDataGridView.Columns(2).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapajarox", Me.PajarosDataGridView.Columns(2).DisplayIndex)
                Me.PajarosDataGridView.Columns(3).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaanillax", Me.PajarosDataGridView.Columns(3).DisplayIndex)
                Me.PajarosDataGridView.Columns(4).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaañox", Me.PajarosDataGridView.Columns(4).DisplayIndex)
                Me.PajarosDataGridView.Columns(5).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnasexox", Me.PajarosDataGridView.Columns(5).DisplayIndex)
                Me.PajarosDataGridView.Columns(6).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnavariedadx", Me.PajarosDataGridView.Columns(6).DisplayIndex)
                Me.PajarosDataGridView.Columns(7).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaestadox", Me.PajarosDataGridView.Columns(7).DisplayIndex)
                Me.PajarosDataGridView.Columns(8).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacostox", Me.PajarosDataGridView.Columns(8).DisplayIndex)
                Me.PajarosDataGridView.Columns(9).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapadresx", Me.PajarosDataGridView.Columns(9).DisplayIndex)
                Me.PajarosDataGridView.Columns(10).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnamarcarx", Me.PajarosDataGridView.Columns(10).DisplayIndex)
                Me.PajarosDataGridView.Columns(0).Width = GetSetting("MyApp", "FormSettings", "anchocriadorx", Me.PajarosDataGridView.Columns(0).Width)
                Me.PajarosDataGridView.Columns(1).Width = GetSetting("MyApp", "FormSettings", "anchojaulax", Me.PajarosDataGridView.Columns(1).Width)
                Me.PajarosDataGridView.Columns(2).Width = GetSetting("MyApp", "FormSettings", "anchopajarox", Me.PajarosDataGridView.Columns(2).Width)
                Me.PajarosDataGridView.Columns(3).Width = GetSetting("MyApp", "FormSettings", "anchoanillax", Me.PajarosDataGridView.Columns(3).Width)
                Me.PajarosDataGridView.Columns(4).Width = GetSetting("MyApp", "FormSettings", "anchoañox", Me.PajarosDataGridView.Columns(4).Width)
                Me.PajarosDataGridView.Columns(5).Width = GetSetting("MyApp", "FormSettings", "anchosexox", Me.PajarosDataGridView.Columns(5).Width)
                Me.PajarosDataGridView.Columns(6).Width = GetSetting("MyApp", "FormSettings", "anchovariedadx", Me.PajarosDataGridView.Columns(6).Width)
                Me.PajarosDataGridView.Columns(7).Width = GetSetting("MyApp", "FormSettings", "anchoestadox", Me.PajarosDataGridView.Columns(7).Width)
                Me.PajarosDataGridView.Columns(8).Width = GetSetting("MyApp", "FormSettings", "anchocostox", Me.PajarosDataGridView.Columns(8).Width)
                Me.PajarosDataGridView.Columns(9).Width = GetSetting("MyApp", "FormSettings", "anchopadresx", Me.PajarosDataGridView.Columns(9).Width)
                Me.PajarosDataGridView.Columns(10).Width = GetSetting("MyApp", "FormSettings", "anchomarcarx", Me.PajarosDataGridView.Columns(10).Width)
                Return
            End If
            ' The Double result is converted implicitly to the Integer Width. With Me.Width =
            ' 1160, column 0 gets 200 and columns 1, 2 and 5 get 58 each.
            Me.PajarosDataGridView.Columns(0).Width = (Me.Width / 5.8)
            Me.PajarosDataGridView.Columns(1).Width = (Me.Width / 20)
            Me.PajarosDataGridView.Columns(2).Width = (Me.Width / 20)
            Me.PajarosDataGridView.Columns(3).Width = (Me.Width / 13)
            Me.PajarosDataGridView.Columns(4).Width = (Me.Width / 13)
            Me.PajarosDataGridView.Columns(5).Width = (Me.Width / 20)
            Me.PajarosDataGridView.Columns(6).Width = (Me.Width / 5.3)
            Me.PajarosDataGridView.Columns(7).Width = (Me.Width / 12)
            Me.PajarosDataGridView.Columns(8).Width = (Me.Width / 16)
            Me.PajarosDataGridView.Columns(9).Width = (Me.Width / 11)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click
        ' Clears the placeholder text on the first click so the user can type a cage number.
        If Me.ToolStripTextBox1.Text = "Ir a la jaula" Then
            Me.ToolStripTextBox1.Text = ""
        End If
    End Sub
    Private Sub DPajarosBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DPajarosBindingNavigator.MouseMove
        DPajarosBindingNavigator.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripTextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox1.MouseMove

    End Sub

    ''' <summary>
    ''' While Timer1 runs, each tick moves the binding source back one record. MovePrevious stays on
    ''' the first record at the start.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.PajarosBindingSource.MovePrevious()
    End Sub

    ''' <summary>
    ''' While Timer2 runs, each tick moves forward one record and stops at the last.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.PajarosBindingSource.MoveNext()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub

    ''' <summary>
    ''' Starts Timer1 when the button is pressed, so the records step backwards on each tick. If
    ''' GroupBox1 is visible, PictureBox1's bindings are cleared first, so the picture no longer
    ''' follows each record change.
    ''' </summary>
    Private Sub ToolStripButton1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseDown
        If GroupBox1.Visible = True Then
            PictureBox1.DataBindings.Clear()
        End If
        Timer1.Enabled = True
    End Sub

End Class
