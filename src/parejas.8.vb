' Event handlers for the pairs form. They keep the kit (Crias) and litter (Puestas) grids in step
' with a typed dataset, and they also set hover help text and hand cursors. Bulk menu actions walk
' every row of a grid and write one column. They then call Validate, EndEdit on the binding source
' and the table adapter's Update, in that order, so the edits reach the database. A sound plays
' afterwards when Form1.ActivaSonido is checked. Key handlers on litter fields set
' cargainfopuesta. TabControl1_SelectedIndexChanged reads and clears that flag to call
' Button53_Click, then re-sorts the kits and refills their age column through controbuenosymalos.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports System.Management
Imports System.Drawing.Printing
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a code into column 7 of every kit row and saves. Any error ends the method with a
    ''' message and no save.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Try

            ' A current pair with a blank ID stops the method before any kit is touched. If there
            ' is no current row, the call throws and the outer Catch ends the method without a
            ' message.
            If ParejasDataGridView.CurrentRow.Cells(0).Value.ToString = "" Then
                MsgBox("No es posible completar esta función porque falta el campo <ID> de la pareja ", MsgBoxStyle.Information, "CuniCria, faltan datos")
                Exit Sub
            End If
            Dim filaNueva As DataGridViewRow
            ' Filter and sort are removed so the loop reaches rows a filter would hide and visits
            ' them in unsorted order.
            CriasBindingSource.RemoveFilter()
            CriasBindingSource.RemoveSort()
            For Each filaNueva In CriasDataGridView.Rows
                ' A blank kit number stops the loop partway. Rows already written keep their new
                ' text in the grid, but this call does not save them.
                If filaNueva.Cells(0).Value.ToString = "" Then
                    MsgBox("No es posible completar esta función porque falta el campo <Nº-> de la cría ", MsgBoxStyle.Information, "CuniCria, faltan datos")
                    Exit Sub
                End If
                ' The code joins pair ID, litter ID and kit number with hyphens. For example, pair
                ' 12, litter 3 and kit 5 give "12-3-5".
                filaNueva.Cells(7).Value = ParejasDataGridView.CurrentRow.Cells(0).Value & "-" & PuestasDataGridView.CurrentRow.Cells(0).Value & "-" & filaNueva.Cells(0).Value
            Next
            ' Validate and EndEdit push pending grid edits into the DataTable before Update writes
            ' it. Without EndEdit, the row still in edit may not be saved.
            Me.Validate()
            CriasBindingSource.EndEdit()
            CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            ' The kit grid goes back to ascending IDcrias order after the renumbering pass.
            CriasBindingSource.Sort = "IDcrias ASC"

            If Form1.ActivaSonido.Checked = True Then
                ' Sound errors such as a missing wave file are cleared so they never undo or
                ' interrupt the save.
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

                Catch ex As Exception
                    Err.Clear()

                End Try
            End If
        Catch ex As Exception
            ' Every other exception, including a null cell value, ends the method here without a
            ' message or a save.
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Try
            Dim filaNueva As DataGridViewRow
            PuestasBindingSource.RemoveFilter()
            PuestasBindingSource.RemoveSort()
            ' Column 0 of each litter row is set from its grid position plus one, after the sort
            ' is removed. For example, rows at indexes 0, 1 and 2 become 1, 2 and 3.
            For Each filaNueva In PuestasDataGridView.Rows
                filaNueva.Cells(0).Value = filaNueva.Cells(0).RowIndex + 1
            Next
            Me.Validate()
            PuestasBindingSource.EndEdit()
            PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)

                Catch ex As Exception
                    Err.Clear()

                End Try
            End If
        Catch ex As Exception
            ' Unlike the kit coding handler, a failure here is shown to the user.
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub
    Private Sub cambiarplastico_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The key's character code goes to soloNumeros as an Int16. A True result sets Handled,
        ' which drops the key.
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)

            Catch ex As Exception
                Err.Clear()

            End Try
        End If
    End Sub
    Private Sub ToolStripMenuItem29_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub
    Private Sub AplicarToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Every key press, even one soloNumeros rejects, enables ToolStripButton2, shows the
    ''' unsaved-changes text and sets cargainfopuesta. TabControl1_SelectedIndexChanged later
    ''' consumes that flag.
    ''' </summary>
    Private Sub HuevosTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

        cargainfopuesta = True
    End Sub
    ''' <summary>
    ''' Same steps as HuevosTextBox_KeyPress for this field.
    ''' </summary>
    Private Sub HuevosBuenosTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True
    End Sub
    ''' <summary>
    ''' Same steps as HuevosTextBox_KeyPress for this field.
    ''' </summary>
    Private Sub HuevosMalosTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True
    End Sub
    ''' <summary>
    ''' Same steps as HuevosTextBox_KeyPress for this field.
    ''' </summary>
    Private Sub NacidosTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True
    End Sub
    Private Sub ObserevacionTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ObserevacionTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ' CDbl("490") is the limit 490. Once the text is longer, every further key press shows the
        ' warning. The key itself is not blocked, because Handled is never set.
        If ObserevacionTextBox.TextLength > CDbl("490") Then
            On Error Resume Next
            MsgBox("La nota es solo para 490 caracteres", MsgBoxStyle.Information)
        End If

    End Sub
    Private Sub ObserevacionTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObserevacionTextBox.MouseMove
        ayudas.Text = "Guarda las observaciones que puedan ser útiles de cada cría . . . "
    End Sub
    Private Sub ObserevacionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObserevacionTextBox.TextChanged

    End Sub
    ''' <summary>
    ''' Unlike ObserevacionTextBox, this handler has no length warning and leaves cargainfopuesta
    ''' unchanged.
    ''' </summary>
    Private Sub ObserevacionTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub ObserevacionTextBox1_MarginChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ObserevacionTextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ayudas.Text = "Guarda las observaciones que puedan ser útiles de cada cría . . . "
    End Sub

    Private Sub ObserevacionTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub PictureBox1_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Guarda las observaciones que puedan ser útiles de cada cría . . . "
    End Sub
    Private Sub TabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Click

    End Sub
    Private Sub Button47_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ayudas.Text = "Borra la nota"
    End Sub
    Private Sub Button48_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ayudas.Text = "Borrar la nota a todas las crías"
    End Sub
    Private Sub BorrarToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub
    Private Sub BorrarTodasLasNodrizasDeLaPuestaSeleccionadaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim filaNueva As DataGridViewRow

            For Each filaNueva In CriasDataGridView.Rows
                ' Columns 9 to 11 of each kit row are set to the system Control colour. No filter
                ' is removed first, so only rows the grid currently shows are reset.
                filaNueva.Cells(9).Value = Color.FromKnownColor(KnownColor.Control)
                filaNueva.Cells(10).Value = Color.FromKnownColor(KnownColor.Control)
                filaNueva.Cells(11).Value = Color.FromKnownColor(KnownColor.Control)
            Next
            Me.Validate()
            CriasBindingSource.EndEdit()
            CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)

            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()

                End Try
            End If
        Catch ex As Exception
            ' Errors from the update are shown to the user, then cleared.
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripMenuItem32_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    Private Sub UtilizarElCalen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub
    Private Sub ActivarNu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ActivarNu.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub ActivaParaP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ActivaParaP.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub ActivarAuto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Try
            ' The guards skip an empty grid and a current cell in column 0, which the other
            ' handlers use as the kit number.
            If CriasDataGridView.RowCount = 0 Then
                Exit Sub
            End If

            If CriasDataGridView.CurrentCell.ColumnIndex = 0 Then
                Exit Sub
            End If
            Dim filaNueva As DataGridViewRow
            Dim x As Integer
            ' The loop copies the value of the current cell into the same column of every row. For
            ' example, "X" in column 5 of the current row becomes column 5 of all rows.
            x = CriasDataGridView.CurrentCell.ColumnIndex

            For Each filaNueva In CriasDataGridView.Rows
                filaNueva.Cells(x).Value = CriasDataGridView.CurrentCell.Value
            Next
            Me.Validate()
            CriasBindingSource.EndEdit()
            CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)

            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)

                Catch ex As Exception
                    Err.Clear()

                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click

        ' The OToolStripMenuItem drop-down is reopened so it stays visible after the click. The
        ' checked state is stored as "True" or "False" through SaveSetting in the Visual Basic
        ' application settings area.
        OToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "psisionpestaña", CStr(ToolStripMenuItem39.Checked))
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)

            Catch ex As Exception
                Err.Clear()

            End Try
        End If
    End Sub
    Private Sub ToolStripMenuItem39_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem39.MouseMove
        Cursor = Cursors.Hand
    End Sub


    Private Sub JaulaTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub JaulaTextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Jaula donde se encuentran los padres"
    End Sub
    Private Sub TextBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseMove
        ayudas.Text = "Numero nombre de la jaula a buscar"
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Empty search text exits and leaves the current colour as it is.
        If TextBox4.Text.ToString = "" Then
            Exit Sub
        End If
        ' The colour is reset first, so blue appears only when a pair's column 1 equals the typed
        ' text as a whole string with the same case.
        TextBox4.ForeColor = Control.DefaultForeColor
        Dim filapareja As DataGridViewRow

        ' The first matching row wins. Moving CurrentCell to its column 0 makes that pair the
        ' current row.
        For Each filapareja In ParejasDataGridView.Rows

            If filapareja.Cells(1).Value.ToString = TextBox4.Text Then

                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(filapareja.Index).Cells(0)
                TextBox4.ForeColor = Color.Blue
                If Form1.Lgenecarpeta.Checked = True Then
                    If TabControl2.SelectedIndex = CDbl("1") Then
                        Dim rutafoto As String()
                        On Error Resume Next
                        rutafoto = Tratamiento1TextBox.Lines
                        ' ReDim Preserve makes the array three elements long. Indexes 0 and 1
                        ' therefore exist even when the text box has fewer lines, and missing
                        ' lines become Nothing.
                        ReDim Preserve rutafoto(2)
                        On Error Resume Next
                        fotodelpadre.ImageLocation = rutafoto(0)
                        On Error Resume Next
                        fotodelamadre.ImageLocation = rutafoto(1)
                    End If
                End If
                Exit Sub
            End If
        Next

    End Sub
    Private Sub Button50_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Ir a la jaula"
    End Sub
    Private Sub AlCamDePare_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub
    Private Sub ParejasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ParejasDataGridView.CellContentClick

    End Sub
    Private Sub ParejasDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParejasDataGridView.SelectionChanged


    End Sub
    ''' <summary>
    ''' The function fills column 4 of each kit with text derived from the birth value in column 3
    ''' and always returns 0. An exception stops the loop midway and skips colorporsexo.
    ''' </summary>
    Function controbuenosymalos() As Integer

        Try
            Dim FilaCrias As DataGridViewRow
            For Each FilaCrias In CriasDataGridView.Rows

                ' A blank birth value shows a red "?".
                If FilaCrias.Cells(3).Value.ToString = "" Then
                    FilaCrias.Cells(4).Value = "?"
                    FilaCrias.Cells(4).Style.ForeColor = Color.Red
                End If
                If FilaCrias.Cells(3).Value.ToString <> "" Then
                    ' For a past birth value, TuEdad is called with that date and Now, and the
                    ' text placed in column 4 is read from MiEdad right afterwards. This branch
                    ' sets no colour, so the cell keeps whatever ForeColor it already had.
                    If FilaCrias.Cells(3).Value < Today Then
                        TuEdad(CDate(FilaCrias.Cells(3).Value), Now)
                        FilaCrias.Cells(4).Value = MiEdad
                    End If
                    ' The comparison is against Today at midnight. A birth value of today with a
                    ' time after midnight counts as later than Today and shows a green "?" instead
                    ' of "Recién nacido".
                    If FilaCrias.Cells(3).Value > Today Then
                        FilaCrias.Cells(4).Value = "?"
                        FilaCrias.Cells(4).Style.ForeColor = Color.ForestGreen
                    End If
                    If FilaCrias.Cells(3).Value = Today Then
                        FilaCrias.Cells(4).Value = "Recién nacido"
                        FilaCrias.Cells(4).Style.ForeColor = Color.Blue
                    End If
                End If
            Next
            colorporsexo()
        Catch ex As Exception
            Err.Clear()

        End Try
        Return 0
    End Function
    Private Sub ToolStripMenuItem46_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand

    End Sub
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

    End Sub
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' The flag is cleared before Button53_Click runs, so the call happens once per set of
            ' litter-field edits. Later visits to tab 1 skip it until a key handler sets the flag
            ' again.
            If TabControl1.SelectedIndex = CDbl("1") AndAlso cargainfopuesta = True Then
                cargainfopuesta = False
                Button53_Click(sender, e)
            End If
            ' Tabs 0 and 1 both restore the kit order to ascending IDcrias and refill the age
            ' column.
            If TabControl1.SelectedIndex = CDbl("1") Or TabControl1.SelectedIndex = CDbl("0") Then
                CriasBindingSource.RemoveFilter()
                CriasBindingSource.RemoveSort()
                CriasBindingSource.Sort = "IDcrias ASC"
                controbuenosymalos()
            End If
            ' datoscriasxsa is disabled only while tab 1 is selected.
            If TabControl1.SelectedIndex = CDbl("1") Then
                datoscriasxsa.Enabled = False
            Else
                datoscriasxsa.Enabled = True
            End If

        Catch ex As Exception
            ' Errors raised by Button53_Click or controbuenosymalos are cleared here without a
            ' message.
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem45_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    Private Sub CriasDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)

    End Sub

    ''' <summary>
    ''' Deletes the current kit, then writes the new kit count into the litter's column 3. An
    ''' error here is shown to the user.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' An empty kit grid exits before the flag is set.
        If CriasDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        ' The flag is set before the deletion is attempted, so the next visit to tab 1 calls
        ' Button53_Click even if the deletion fails.
        cargainfopuesta = True
        Try
            Quitar(CriasDataGridView.CurrentRow)

            Me.Validate()
            CriasBindingSource.EndEdit()
            ' The kit deletion is saved on its own before the litter row is touched. If the litter
            ' update then fails, the kit stays deleted.
            CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)

            ' RowCount is read after the kit update. If Quitar took the row out of the grid, a
            ' litter with 6 kits gets 5 written into its column 3.
            PuestasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.RowCount
            Me.Validate()
            PuestasBindingSource.EndEdit()
            PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)

            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)

                Catch ex As Exception
                    Err.Clear()

                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()

        End Try
    End Sub
End Class
