' Part of the parejas form that handles options, season summaries and navigation feedback. A reset
' command writes fixed defaults for several option menu items into the MyApp/FormSettings registry
' section through SaveSetting, while ToolStripMenuItem67 stores only its own state. Button72 walks
' every Temporada, Parejas, Puestas and Crias row by moving each grid's current cell. It builds
' two summary rows per season in DataGridView3 and keeps grand totals in six text boxes, then puts
' the saved filters, sorts and row positions back. TextBox23 jumps to a pair by its first column
' and can load two pictures from file paths, and many handlers play a sound from the Resource
' folder only when Form1.ActivaSonido is checked.
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices
Imports AxMSComCtl2
Imports System.ComponentModel

Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the option menu items to fixed values and writes each one to MyApp/FormSettings, so the
    ''' stored settings match the menu. Opening OToolStripMenuItem's drop-down first keeps that menu
    ''' shown while the checks change.
    ''' </summary>
    Private Sub RestablecerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestablecerToolStripMenuItem.Click
        OToolStripMenuItem.ShowDropDown()
        ToolStripMenuItem67.Checked = True
        SaveSetting("MyApp", "FormSettings", "ponerfechaempao", ToolStripMenuItem67.Checked)

        ActivarNu.Checked = True
        SaveSetting("MyApp", "FormSettings", "numeroauto", ActivarNu.Checked)
        ActivaParaP.Checked = True
        SaveSetting("MyApp", "FormSettings", "numeroautopuestas", ActivaParaP.Checked)

        ToolStripMenuItem39.Checked = True
        SaveSetting("MyApp", "FormSettings", "psisionpestaña", ToolStripMenuItem39.Checked)

        ' UtilizarMiNúmeroDeCriad is turned on and UtilizarElNo and UtilizarMiNom off; all three
        ' states are saved together further down.
        UtilizarMiNúmeroDeCriad.Checked = True

        UtilizarElNo.Checked = False
        UtilizarMiNom.Checked = False
        ToolStripMenuItem1.Checked = True
        SaveSetting("MyApp", "FormSettings", "ponecriadoraut", ToolStripMenuItem1.Checked)
        ToolStripMenuItem2.Checked = True
        SaveSetting("MyApp", "FormSettings", "ponedatogestacion", ToolStripMenuItem2.Checked)
        SaveSetting("MyApp", "FormSettings", "usaminumero", UtilizarMiNúmeroDeCriad.Checked)
        SaveSetting("MyApp", "FormSettings", "usaelnombreavi", UtilizarElNo.Checked)
        SaveSetting("MyApp", "FormSettings", "usaminombre", UtilizarMiNom.Checked)

        ToolStripMenuItem3.Checked = False
        SaveSetting("MyApp", "FormSettings", "usanombrepreja", ToolStripMenuItem3.Checked)
        ' Play runs in the background, and a missing or unplayable file only clears the error; by
        ' then every setting has already been saved.
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the season summary in DataGridView3. Filters and sorts are dropped so every row is
    ''' visited, and each grid is walked by moving its current cell down one row at a time. The
    ''' inner loops read PuestasDataGridView and CriasDataGridView after each move, so the counts
    ''' reflect whatever rows those grids show for the current pair and Puestas row.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        If TemporadaDataGridView.RowCount = 0 Then Exit Sub
        Dim estadoparejas As Boolean
        Dim datpesototal As Single
        Dim pesosml As Single
        Dim Numerodecriasmachos As Single
        Dim Numerodecriashembras As Single
        Dim Numerodecriasinmac As Single
        Dim Numerodecriasmachos3 As Single
        Dim Numerodecriashembras3 As Single
        Dim Numerodecriasinmac2 As Single
        Dim NumerodecriasmachosT As Single
        Dim NumerodecriashembrasT As Single
        Dim NumerodecriasindeterminadoT As Single
        Dim remin As Integer
        Dim remip As Integer
        Dim remipp As Integer
        ' Row positions are remembered as indexes taken under the current filters; the same
        ' filters are restored before these indexes are used again at the end.
        If TemporadaDataGridView.RowCount <> 0 Then remin = TemporadaDataGridView.CurrentCell.RowIndex
        If ParejasDataGridView.RowCount <> 0 Then remip = ParejasDataGridView.CurrentCell.RowIndex
        If PuestasDataGridView.RowCount <> 0 Then remipp = PuestasDataGridView.CurrentCell.RowIndex
        Dim filtroTemporada As String = TemporadaBindingSource.Filter
        Dim filtroPuestas As String = PuestasBindingSource.Filter
        Dim filtroParejas As String = ParejasBindingSource.Filter
        Dim ordenParejas As String = ParejasBindingSource.Sort
        Dim filtroCrias As String = CriasBindingSource.Filter
        Dim ordenCrias As String = CriasBindingSource.Sort
        If TemporadaDataGridView.RowCount = 0 Then
            DataGridView3.Rows.Clear()
            Me.TextBox8.Text = 0
            Me.TextBox9.Text = 0
            Me.TextBox10.Text = 0
            Me.TextBox14.Text = 0
            Me.TextBox15.Text = 0
            Me.TextBox16.Text = 0

            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' From here on On Error Resume Next stays in force for the rest of the method. Any failing
        ' statement, such as a RemoveFilter or a cell move past the last row, is skipped and
        ' execution goes on with the next one.
        On Error Resume Next
        TemporadaBindingSource.RemoveFilter()
        On Error Resume Next
        PuestasBindingSource.RemoveFilter()
        On Error Resume Next
        ParejasBindingSource.RemoveFilter()
        On Error Resume Next
        ParejasBindingSource.RemoveSort()
        On Error Resume Next
        CriasBindingSource.RemoveFilter()
        On Error Resume Next
        CriasBindingSource.RemoveSort()
        Me.Cursor = Cursors.WaitCursor
        Dim contpareja As Single
        Dim contpuestas As Single
        contpuestas = 0
        estadoparejas = False
        contpareja = 0
        datpesototal = 0
        NumerodecriasmachosT = 0
        NumerodecriashembrasT = 0
        NumerodecriasindeterminadoT = 0
        Numerodecriasmachos = 0
        Numerodecriashembras = 0
        Numerodecriasinmac = 0
        pesosml = 0
        Numerodecriasmachos3 = 0
        Numerodecriashembras3 = 0
        Numerodecriasinmac2 = 0
        TextBox8.Text = 0
        TextBox9.Text = 0
        TextBox10.Text = 0
        TextBox14.Text = 0
        TextBox15.Text = 0
        TextBox16.Text = 0
        ' The scroll bars of the two child grids are hidden while the loop moves their current
        ' cells, and they are set back to vertical after it.
        ParejasDataGridView.ScrollBars = ScrollBars.None
        PuestasDataGridView.ScrollBars = ScrollBars.None
        DataGridView3.Rows.Clear()
        ' Starting at row 0 keeps the Temporada current cell in step with filected, because the
        ' cell is moved down once at the end of each pass.
        TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(0).Cells(0)
        For Each filected As DataGridViewRow In TemporadaDataGridView.Rows
            contarprogre.Visible = True
            contarprogre.Value = 0
            contarprogre.Minimum = 0
            contarprogre.Maximum = ParejasDataGridView.RowCount
            ' estadoparejas flips once per season and picks the background of that season's two
            ' summary rows: the first season gets FloralWhite, the second Azure, the third
            ' FloralWhite again, and so on.
            If estadoparejas = False Then
                estadoparejas = True
            Else
                estadoparejas = False
            End If
            For Each filadecpar As DataGridViewRow In ParejasDataGridView.Rows
                ' The Puestas grid is rewound for each pair, so its current cell follows
                ' filadecpuesta as it moves down at the bottom of the inner loop.
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)
                For Each filadecpuesta As DataGridViewRow In PuestasDataGridView.Rows
                    ' contpareja goes up once per Puestas row, not once per pair; it becomes the
                    ' second column of the season's totals row.
                    contpareja += 1
                    ' Column 3 holds a weight, and DBNull rows are left out of the sum. Adding the
                    ' ToString text to a Single makes VB parse it as a number, so values 2.5 and 3
                    ' give 5.5.
                    If filadecpuesta.Cells(3).Value IsNot System.DBNull.Value Then
                        datpesototal = datpesototal + filadecpuesta.Cells(3).Value.ToString
                        pesosml = pesosml + filadecpuesta.Cells(3).Value.ToString

                    End If

                    DataGridView3.CurrentCell = DataGridView3(0, DataGridView3.CurrentCell.RowIndex + 1)
                    ' The T counters build the season totals, while the unsuffixed counters start
                    ' again at zero for each Puestas row.
                    For Each filadecrias As DataGridViewRow In CriasDataGridView.Rows
                        ' Column 8 holds a sex code. "M" and "H" are counted separately, and "I",
                        ' an empty value or DBNull all go to the undetermined count.
                        If filadecrias.Cells(8).Value.ToString = "M" Then
                            NumerodecriasmachosT = NumerodecriasmachosT + 1
                            Numerodecriasmachos = Numerodecriasmachos + 1
                        End If
                        If filadecrias.Cells(8).Value.ToString = "H" Then
                            NumerodecriashembrasT = NumerodecriashembrasT + 1
                            Numerodecriashembras = Numerodecriashembras + 1
                        End If
                        If filadecrias.Cells(8).Value.ToString = "I" Or filadecrias.Cells(8).Value.ToString = "" Or filadecrias.Cells(8).Value Is System.DBNull.Value Then
                            NumerodecriasindeterminadoT += 1
                            Numerodecriasinmac += 1
                        End If
                    Next
                    Numerodecriasmachos3 += Numerodecriasmachos
                    Numerodecriashembras3 += Numerodecriashembras
                    Numerodecriasinmac2 += Numerodecriasinmac
                    Numerodecriasmachos = 0
                    Numerodecriashembras = 0
                    Numerodecriasinmac = 0

                    ' On the last Puestas row, Rows(index + 1) is out of range; the error is
                    ' skipped and the current cell stays on the last row.
                    On Error Resume Next 'para no poner nothing
                    PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(PuestasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
                Next
                pesosml = 0
                Numerodecriasmachos3 = 0
                Numerodecriashembras3 = 0
                Numerodecriasinmac2 = 0
                On Error Resume Next 'para no poner nothing
                ' The pair's current cell moves down the same way, and the progress bar advances
                ' one step per pair.
                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(ParejasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
                contarprogre.Value = contarprogre.Value + 1
            Next
            ' Each season adds two rows: a header with the season's first column and
            ' FechaTextBox's text, then a totals row. Both are styled through CurrentRow, so the
            ' move to the next row just before the styling decides which row gets formatted.
            DataGridView3.Rows.Add("Temporada: ", filected.Cells(0).Value, Me.FechaTextBox.Text)
            DataGridView3.CurrentCell = DataGridView3(0, DataGridView3.CurrentCell.RowIndex + 1)
            DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.Blue
            DataGridView3.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Regular)
            If estadoparejas = False Then
                DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
            Else
                DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.FloralWhite
            End If


            ' Totals row: the Parejas grid's row count, the number of Puestas rows visited, an
            ' empty column, the summed weight, then males, females and undetermined.
            DataGridView3.Rows.Add("Parejas:" & ParejasDataGridView.RowCount, contpareja, "", datpesototal, NumerodecriasmachosT, NumerodecriashembrasT, NumerodecriasindeterminadoT)
            ' The text boxes keep grand totals across seasons. String + number makes VB convert
            ' the text and add numerically, so a box showing "3" plus 2 pairs becomes "5", not
            ' "32".
            Me.TextBox8.Text = Me.TextBox8.Text + ParejasDataGridView.RowCount
            Me.TextBox9.Text = Me.TextBox9.Text + contpareja
            Me.TextBox10.Text = Me.TextBox10.Text + datpesototal
            Me.TextBox14.Text = Me.TextBox14.Text + NumerodecriasmachosT
            Me.TextBox15.Text = Me.TextBox15.Text + NumerodecriashembrasT
            Me.TextBox16.Text = Me.TextBox16.Text + NumerodecriasindeterminadoT
            DataGridView3.CurrentCell = DataGridView3(0, DataGridView3.CurrentCell.RowIndex + 1)
            DataGridView3.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Regular)
            DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            If estadoparejas = False Then
                DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
            Else
                DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.FloralWhite
            End If
            ' The season counters are zeroed only after both the summary row and the grand totals
            ' have used them.
            contpareja = 0
            datpesototal = 0
            NumerodecriasmachosT = 0
            NumerodecriashembrasT = 0
            NumerodecriasindeterminadoT = 0
            ' The season's current cell moves down like the inner grids; past the last season the
            ' error is skipped.
            TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(TemporadaDataGridView.CurrentCell.RowIndex + 1).Cells(0)
            contarprogre.Value = contarprogre.Value + 1
        Next
        DataGridView3.CurrentCell = DataGridView3(0, 0)
        ParejasDataGridView.ScrollBars = ScrollBars.Vertical
        PuestasDataGridView.ScrollBars = ScrollBars.Vertical
        ' Filters and sorts go back before the saved indexes are used, so each index points to the
        ' same filtered position it was taken from.
        TemporadaBindingSource.Filter = filtroTemporada
        PuestasBindingSource.Filter = filtroPuestas
        ParejasBindingSource.Filter = filtroParejas
        ParejasBindingSource.Sort = ordenParejas
        CriasBindingSource.Filter = filtroCrias
        CriasBindingSource.Sort = ordenCrias
        ' Row counts are checked again because the restored filters may leave a grid empty.
        If TemporadaDataGridView.RowCount <> 0 Then
            TemporadaDataGridView.Rows(remin).Selected = True
            Me.TemporadaDataGridView.CurrentCell = Me.TemporadaDataGridView.Rows(remin).Cells(0)
        End If
        If ParejasDataGridView.RowCount <> 0 Then
            ParejasDataGridView.Rows(remip).Selected = True
            Me.ParejasDataGridView.CurrentCell = Me.ParejasDataGridView.Rows(remip).Cells(0)
        End If

        If PuestasDataGridView.RowCount <> 0 Then
            PuestasDataGridView.Rows(remipp).Selected = True
            Me.PuestasDataGridView.CurrentCell = Me.PuestasDataGridView.Rows(remipp).Cells(0)
        End If
        If Form1.ActivaSonido.Checked Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        Me.Cursor = Cursors.Default
        contarprogre.Visible = False
    End Sub

    Private Sub Button72_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button72.MouseMove
        ayudas.Text = "Ver por temporadas de cría"
    End Sub

    Private Sub VerTemporadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerTemporadasToolStripMenuItem.Click
        ' Runs the season summary first, then Button60_Click with the same sender and arguments.
        Button72_Click(sender, e)
        Button60_Click(sender, e)
    End Sub

    ''' <summary>
    ''' These MouseMove handlers only switch the form cursor to a hand while the pointer is over
    ''' their controls.
    ''' </summary>
    Private Sub NuevaTempora_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NuevaTempora.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub GuardarTool_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GuardarTool.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub eliminarpare_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles eliminarpare.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ActualizarToo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ActualizarToo.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VerTemporadasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VerTemporadasToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VerEventosT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VerInformesDe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VerInformesDe.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ImprimirT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImprimirT.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub SalirToolS_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SalirToolS.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub RestablecerToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RestablecerToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Sets the hand cursor on the context menu itself each time it opens.
    ''' </summary>
    Private Sub ContextMenuStrip7_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip7.Opening
        ContextMenuStrip7.Cursor = Cursors.Hand
    End Sub

    Private Sub TextBox23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox23.MouseMove
        ayudas.Text = "Ir a una pareja"
    End Sub

    ''' <summary>
    ''' Moves the Parejas current cell to the row whose first column equals the typed text. With
    ''' non-empty text it first jumps to the last row, then each match overwrites the position, so
    ''' the last matching row wins and no match leaves the grid on its last row. Any exception in
    ''' the block is shown in a message box.
    ''' </summary>
    Private Sub TextBox23_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        Try
            If ParejasDataGridView.RowCount <> 0 Then
                If TextBox23.Text <> "" Then
                    Me.ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(ParejasDataGridView.Rows.Count - 1).Cells(0)
                End If
                For Each fila As DataGridViewRow In ParejasDataGridView.Rows
                    If fila.Cells(0).Value.ToString = TextBox23.Text Then
                        Me.ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(fila.Index).Cells(0)
                    End If
                Next
            End If

            ' When Form1.Lgenecarpeta is checked and TabControl2 is on index 1, the first two
            ' lines of Tratamiento1TextBox are used as image paths for fotodelpadre and
            ' fotodelamadre.
            If Form1.Lgenecarpeta.Checked Then
                If TabControl2.SelectedIndex = "1" Then
                    Dim ficheros() As String
                    ficheros = Tratamiento1TextBox.Lines
                    ' ReDim Preserve resizes the array to three elements, so a text with zero or
                    ' one line still has indexes 0 and 1; the entries that were missing are
                    ' Nothing.
                    ReDim Preserve ficheros(2)
                    ' If setting a path fails, that picture is cleared and the error is reset, so
                    ' one bad path does not stop the other picture.
                    Try
                        fotodelpadre.ImageLocation = ficheros(0)
                    Catch ex As Exception
                        Me.fotodelpadre.Image = Nothing
                        Err.Clear()
                    End Try
                    Try
                        fotodelamadre.ImageLocation = ficheros(1)
                    Catch ex As Exception
                        Me.fotodelamadre.Image = Nothing
                        Err.Clear()
                    End Try
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the options drop-down again so it stays visible, then stores the item's current
    ''' Checked state under ponerfechaempao.
    ''' </summary>
    Private Sub ToolStripMenuItem67_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem67.Click
        OToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "ponerfechaempao", ToolStripMenuItem67.Checked)
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enables ToolStripButton2 and shows the unsaved-changes text in ToolStripStatusLabel5.
    ''' </summary>
    Private Sub NodrzaotroTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Empties TextBox20 to TextBox22, described by the help text as days, start date and end date,
    ''' and enables Button56 and Button58 again.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        Button56.Enabled = True
        Button58.Enabled = True
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub Button61_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button61.MouseMove
        ayudas.Text = "Borra días, fecha de comienzo y final"
    End Sub

    ''' <summary>
    ''' The BindingNavigator buttons change the position themselves; these handlers only add a
    ''' sound. Each direction has its own file: avanceNuevo for last, retroceso for first, and
    ''' Operadores for previous and next.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
End Class
