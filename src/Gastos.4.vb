' Part of the gastos form: it filters GastosBindingSource by the Importe text typed in
' ToolStripMenuItem3, optionally within the DateTimePicker1–DateTimePicker2 range, then sums
' column 5 of the visible GastosDataGridView rows into ToolStripTextBox1 and
' ToolStripStatusLabel6. The drop-down items under ToolStripButton2 reopen it after each click so
' several print options can be set in a row, and a title for printing is kept in the user settings
' between sessions. Navigator buttons and ToolStripButton2 play a sound only while
' Form1.ActivaSonido is checked. Resizing the form rescales the columns of both grids in
' proportion to its width.
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.TextChanged
        Dim total As Decimal
        Dim Rows As DataGridViewRow
        ' With ToolStripMenuItem1 unchecked only the Importe text is matched; checked, the date
        ' range is added to the same filter.
        If ToolStripMenuItem1.Checked = False Then
            ' Once On Error Resume Next runs it stays in force for the rest of the procedure, so a
            ' filter expression the binding source rejects is skipped and the total is still
            ' computed over whatever rows are shown.
            On Error Resume Next
            Me.GastosBindingSource.Filter = "Importe = '" & ToolStripMenuItem3.Text & "'"
        Else
            ' A reversed range exits before filtering, so the grid, the previous filter and the
            ' displayed total are left as they were.
            If DateTimePicker1.Value > DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(DateTimePicker2.Value, "Short Date") & ">")
                Exit Sub
            Else
                On Error Resume Next
                ' The dates enter the expression as text in the current culture's short date
                ' format, quoted like the Importe value.
                Me.GastosBindingSource.Filter = "Importe = '" & ToolStripMenuItem3.Text & "' and  Fecha >='" & DateTimePicker1.Value.ToShortDateString & "'AND Fecha <= '" & DateTimePicker2.Value.ToShortDateString & "'"

            End If
        End If
        ' Only rows left visible by the new filter are in Rows, so the total follows the
        ' selection.
        For Each Rows In GastosDataGridView.Rows
            On Error Resume Next
            ' The total is a Decimal, so the cents stay exact even in large sums.
            total = total + Val(Rows.Cells(5).Value)
        Next
        ' When Form1.UsuarFmoneda is checked, the text of Form1.TextBox12 follows the number; e.g.
        ' cells 1234.5 and 10 give "1,244.50" plus that text, with separators from the current
        ' culture.
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text

            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00")
        End If
        ' Column 5 is the summed column, so it alone is tinted LightBlue while columns 1, 3 and 4
        ' are reset to white.
        GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(3).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(4).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(5).DefaultCellStyle.BackColor = Color.LightBlue

    End Sub

    ''' <summary>
    ''' Returns False for the digit key codes 48 to 57 and for 8 (backspace), True for any other
    ''' code; e.g. 53 gives False, 65 gives True.
    ''' </summary>
    Private Function soloNumeros(ByVal KCode As Int16) As Boolean
        If (KCode >= 48 And KCode <= 57) Or KCode = 8 Then 'keycoude del 0 hasta el 9
            Return (False)
        Else
            Return (True)
        End If
    End Function

    Private Sub Criadms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Criadms.Click
        ' Clicking an item closes the drop-down; reopening it here lets the user keep choosing
        ' options without reopening the menu.
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub Impremx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Impremx.Click
        ToolStripButton2.ShowDropDown()
        ' Impremx and ImpriItem act as a pair: each click flips Impremx and leaves ImpriItem in
        ' the opposite state.
        If Impremx.Checked = True Then
            Impremx.Checked = False
            ImpriItem.Checked = True
        ElseIf Impremx.Checked = False Then
            Impremx.Checked = True
            ImpriItem.Checked = False

        End If
    End Sub

    Private Sub ImpriItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpriItem.Click
        ToolStripButton2.ShowDropDown()
        ' Mirrors Impremx_Click, so whichever of the two is clicked, they end in opposite states.
        If ImpriItem.Checked = True Then
            ImpriItem.Checked = False
            Impremx.Checked = True
        ElseIf ImpriItem.Checked = False Then
            ImpriItem.Checked = True
            Impremx.Checked = False
        End If
    End Sub

    Private Sub ImpItemcol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpItemcol.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub Tituloem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tituloem.Click
        ToolStripButton2.ShowDropDown()
        ' The title is stored under MyApp, FormSettings, titulogastosx and read back when
        ' ToolStripButton2 is clicked.
        SaveSetting("MyApp", "FormSettings", "titulogastosx", ToolTextBox3.Text)
    End Sub

    Private Sub ImprimirColumnasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirColumnasToolStripMenuItem.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Checks all seven column items at once; none of them is unchecked here.
    ''' </summary>
    Private Sub SeleItemz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleItemz.Click
        ToolStripButton2.ShowDropDown()
        IDuItema.Checked = True
        Criadms.Checked = True
        Fechsemd.Checked = True
        ClientduItemf.Checked = True
        Varfem1g.Checked = True
        AnillgenuItemh.Checked = True
        Añohm1j.Checked = True
    End Sub

    Private Sub IDuItema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDuItema.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub Fechsemd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fechsemd.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub ClientduItemf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientduItemf.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub Varfem1g_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Varfem1g.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub AnillgenuItemh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnillgenuItemh.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub Añohm1j_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Añohm1j.Click
        ToolStripButton2.ShowDropDown()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The current text is passed as the default, so it is kept when no title has been stored
        ' yet.
        ToolTextBox3.Text = GetSetting("MyApp", "FormSettings", "titulogastosx", ToolTextBox3.Text)
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            ' The sound plays in the background, so the click is not held up; a missing file is
            ' skipped by On Error Resume Next.
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)

        End If
    End Sub

    Private Sub VistaPreliminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VistaPreliminarToolStripMenuItem.Click
        ' Reuses ToolStripButton4_Click, passing on the same sender and arguments.
        ToolStripButton4_Click(sender, e)
    End Sub

    Private Sub TotalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalToolStripMenuItem.Click


    End Sub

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

    ''' <summary>
    ''' First and last use their own sounds, retroceso.wav and avanceNuevo.wav, while previous and
    ''' next share Operadores.wav.
    ''' </summary>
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

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            ' Any failure to start calc.exe is caught and cleared, so the user gets no message.
            Dim Calculator As New System.Diagnostics.Process
            With Calculator
                .StartInfo.FileName = "calc.exe"
                .StartInfo.Arguments = ""
                .Start()
            End With
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub gastos_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Panel1 and Panel2 are hidden on every resize before the columns are rescaled.
        If Panel1.Visible = True Then Panel1.Visible = False
        ' Widths are fractions of the form width, converted to whole pixels; e.g. a 1200-pixel
        ' form gives column 0 a width of 50 and column 1 a width of 109 (1200 / 11 = 109.09).
        GastosDataGridView.Columns(0).Width = Me.Width / 24
        GastosDataGridView.Columns(1).Width = Me.Width / 11
        GastosDataGridView.Columns(2).Width = Me.Width / 15
        GastosDataGridView.Columns(3).Width = Me.Width / 5
        GastosDataGridView.Columns(4).Width = Me.Width / 5
        GastosDataGridView.Columns(5).Width = Me.Width / 10
        If Panel2.Visible = True Then Panel2.Visible = False
        ' VentasDataGridView is sized from the same form width, with nine columns, so both grids
        ' must keep at least the column counts indexed here.
        VentasDataGridView.Columns(0).Width = Me.Width / 30
        VentasDataGridView.Columns(1).Width = Me.Width / 9
        VentasDataGridView.Columns(2).Width = Me.Width / 13
        VentasDataGridView.Columns(3).Width = Me.Width / 7
        VentasDataGridView.Columns(4).Width = Me.Width / 7
        VentasDataGridView.Columns(5).Width = Me.Width / 10
        VentasDataGridView.Columns(6).Width = Me.Width / 10
        VentasDataGridView.Columns(7).Width = Me.Width / 25
        VentasDataGridView.Columns(8).Width = Me.Width / 17
    End Sub

    Private Sub AxMonthView1_MouseMoveEvent(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_MouseMoveEvent) Handles AxMonthView1.MouseMoveEvent
        ' These three handlers set the form's Cursor to the hand shape whenever the mouse moves
        ' over AxMonthView1, GastosBindingNavigator or MenuStrip1.
        Cursor = Cursors.Hand

    End Sub

    Private Sub GastosBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GastosBindingNavigator.MouseMove
        Cursor = Cursors.Hand

    End Sub

    Private Sub MenuStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseMove
        Cursor = Cursors.Hand
    End Sub
End Class
