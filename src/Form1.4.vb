' Handles the bird grid's toolbar and context-menu events on the main form: filtering names as the
' user types, cancelling or saving edits, adding a record under a trial row limit, handing deletes
' to another form, resetting column layout, setting the sex column on selected cells, copying to
' the clipboard and printing. Most handlers share PajarosBindingSource, PajarosTableAdapter and
' the Pajaros table of AviCDatosDataSet. They write back with Validate, EndEdit and then Update,
' and reload with Fill. After a change they call colorporsexo and clear jaulaordenada, and some
' reload the photo path from CantoTextBox when both photo-folder options are checked. Errors are
' either cleared silently or shown in a message box, and a sound plays on success when
' ActivaSonido is checked.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Narrows the grid to names starting with the typed text on every keystroke. For example,
    ''' typing "Ca" gives the filter Pajaro LIKE 'Ca%', and clearing the box gives LIKE '%', which
    ''' matches every non-null name.
    ''' </summary>
    Private Sub ToolStripTextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.TextChanged
        Try
            ' The typed text is escaped before it goes into the filter expression. Without that, a
            ' quote or bracket would end or break the expression and the filter would throw.
            PajarosBindingSource.Filter = "Pajaro LIKE '" + EscaparLike(Me.ToolStripTextBox5.Text) + "%'"
            ' Filtering can move the current row, so the photo path is re-read from CantoTextBox.
            ' This happens only when both options are checked, and only for the two tabs that show
            ' a photo: index 0 uses fotoAve and index 6 uses PictureBox3.
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If Me.TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If Me.TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If

                End If
            End If
            colorporsexo()
            jaulaordenada = False
        Catch ex As Exception
            Err.Clear()
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Makes text usable as a literal inside a single-quoted LIKE pattern of a DataColumn
    ''' expression. The wildcard and bracket characters are each wrapped in brackets so they match
    ''' themselves, and a single quote is doubled so it doesn't close the string. For example, O'Ne%
    ''' becomes O''Ne[%] and [a] becomes [[]a[]]; all other characters pass through unchanged.
    ''' </summary>
    Friend Shared Function EscaparLike(ByVal texto As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In texto
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("[").Append(c).Append("]")
            ElseIf c = "'"c Then
                sb.Append("''")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Discards unsaved edits by reloading the table from the database. It then reselects the row
    ''' that was current before, by position, and hides the pending-change controls.
    ''' </summary>
    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click ' cancelar cambios
        Try
            If sipedidri = True Then
                sipedidri = False
            End If
            ' -1 marks that no row was current, and the range check below then skips the
            ' reselection. The value is kept as a String and converted back with CInt.
            Dim CurrentRowIndex As String = "-1"
            ' The position is read before Fill, which rebuilds the rows. It is restored only when
            ' the reloaded table still has a row at that index.
            If PajarosDataGridView.CurrentRow IsNot Nothing Then
                CurrentRowIndex = PajarosDataGridView.CurrentRow.Index ' se guarda la posicion
            End If
            PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
            If CInt(CurrentRowIndex) >= 0 AndAlso CInt(CurrentRowIndex) < PajarosDataGridView.Rows.Count Then
                ' The row is restored by index, not by key. If the reload changes the row count or
                ' order, the same index can point to a different bird.
                PajarosDataGridView.Rows(CurrentRowIndex).Selected = True
                PajarosDataGridView.CurrentCell = PajarosDataGridView.Rows(CurrentRowIndex).Cells(0)
            End If

            ' Puts the cancel button, status label and the three buttons back to their
            ' no-pending-changes state, the same state that saving sets.
            ToolStripButton21.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            Button6.Visible = False
            Button7.Visible = False
            Button19.Visible = False
            colorporsexo()
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath() & "\Resource\borrar.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Adds a new empty bird record, saves it at once, and moves to it. Without one of the listed
    ''' licence values, the add is refused once the table holds five or more rows.
    ''' </summary>
    Private Sub ToolStripButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton38.Click ' Añadir pajaro

        ' When the licence text equals any of the six listed values, the Then branch is empty and
        ' the row-count check is skipped.
        If Me.NumeroLicencia.Text = "LICENCIA-CLAVE-1" Or Me.NumeroLicencia.Text = "LICENCIA-CLAVE-2" Or Me.NumeroLicencia.Text = "LICENCIA-CLAVE-3" Or Me.NumeroLicencia.Text = "LICENCIA-CLAVE-4" Or Me.NumeroLicencia.Text = "LICENCIA-CLAVE-5" Or Me.NumeroLicencia.Text = "LICENCIA-CLAVE-6" Then
        Else

            ' The filter is removed first so that Count covers every row and not just the visible
            ' ones. For example, with 5 birds and a filter showing 1, Count is 5 and the add is
            ' blocked.
            Me.PajarosBindingSource.RemoveFilter()
            If PajarosBindingSource.Count >= 5 Then
                ' Yes opens the web page through the shell's default handler, and No opens the
                ' Licencia form. Both paths leave without adding a row.
                If MsgBox("El programa esta funcionando en modo de prueba y requiere de licencia.   ¿Deseas ir a la Web para ver como obtener una licencia?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CuniCria 1.0 licencia") = MsgBoxResult.Yes Then

                    Dim MyProcess As New Process
                    With MyProcess
                        .StartInfo.FileName = "http://licencias.example/"
                        .Start()
                    End With
                    Exit Sub
                Else
                    Licencia.Show()
                    Licencia.BringToFront()
                    Exit Sub
                End If
            End If
        End If
        Try
            If Laágenesdatos.Checked = False Then
                If ToolStripMenuItem2.Checked = True Then
                    ' The photo binding is taken off while the row is added and reloaded, and put
                    ' back after MoveLast, or in the error handler if an error occurs in between.
                    fotoAve.DataBindings.Clear()
                End If

            End If
            ' The filter is cleared and the sort reset to IDpajaros ascending so that MoveLast
            ' after the reload lands on the highest ID. That is the new row only if the database
            ' gives new rows increasing IDs.
            PajarosBindingSource.RemoveFilter()

            PajarosBindingSource.RemoveSort()
            PajarosBindingSource.Sort = "IDpajaros ASC"
            ' The blank row is committed and written at once. The following Fill reloads the table
            ' so values set by the database appear in the grid.
            PajarosBindingSource.AddNew()

            Me.Validate()

            PajarosBindingSource.EndEdit()

            PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
            PajarosBindingSource.MoveLast()

            If Laágenesdatos.Checked = False Then
                If ToolStripMenuItem2.Checked = True Then
                    ' Rebinds the photo box to the Foto column through ImagenBinding, after the
                    ' binding source has settled on the new row.
                    fotoAve.DataBindings.Add(New ImagenBinding(PajarosBindingSource, "Foto"))
                End If
            End If

            If ActivaSonido.Checked = True Then
                Try

                    My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                    Exit Try
                End Try

            End If
            colorporsexo()
            jaulaordenada = False


        Catch ex As Exception


            ' The binding is restored only when none is present, so an error raised before the
            ' Clear or after the re-add doesn't leave a duplicate binding.
            If Laágenesdatos.Checked = False AndAlso ToolStripMenuItem2.Checked = True AndAlso fotoAve.DataBindings.Count = 0 Then
                fotoAve.DataBindings.Add(New ImagenBinding(PajarosBindingSource, "Foto"))
            End If
            ' The message shows the error description followed directly by the error number, and
            ' the row may already have been added to the table.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Saves every pending insert, update and delete in the Pajaros table, then marks the form as
    ''' having no changes. It also refreshes the age display when a birth date is present.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click ' actualizar cambios
        Try
            If sipedidri = True Then
                sipedidri = False
            End If

            Me.Validate()
            PajarosBindingSource.EndEdit()

            ' Validate and EndEdit must run first so that an edit still open in a control or the
            ' current row is part of what Update writes.
            PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            ToolStripButton21.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False

            Button6.Visible = False
            Button7.Visible = False
            Button19.Visible = False

            ' TuEdad is called only for a non-empty date text; an unparsable date would be raised
            ' inside it and reach the message box below.
            If FechaNacimientoTextBox.Text.ToString <> "" Then
                TuEdad(FechaNacimientoTextBox.Text, Now)
            End If



            If ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath() & "\Resource\guardar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                    Exit Try
                End Try

            End If
        Catch ex As Exception

            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Exit Sub
        End Try



    End Sub

    ''' <summary>
    ''' Hands deletion to the eliminar form. The text placed in eliminar.control separates the
    ''' multi-row case ("6") from the single-row case ("4"), and an empty grid is refused before the
    ''' form opens.
    ''' </summary>
    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click ' eliminar 
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros seleccionados . . . .    " + CStr(Today), MsgBoxStyle.Information, "CuniCria, no se puede aplicar función eliminar")
            Exit Sub
        End If
        If PajarosDataGridView.SelectedRows.Count > 1 Then
            eliminar.control.Text = "6"
            eliminar.Show()
            eliminar.BringToFront()
        Else
            eliminar.control.Text = "4"
            eliminar.Show()
            eliminar.BringToFront()
        End If

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Clears the filter, resets the sort to IDpajaros, and lays out the grid columns. When
    ''' ConserPosición is checked, order and widths come from the saved registry settings; otherwise
    ''' a default layout is built from the form's width.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click '  ordenar cuadricula

        Try
            If ConserPosición.Checked = True Then
                PajarosBindingSource.RemoveFilter()

                PajarosBindingSource.RemoveSort()
                PajarosBindingSource.Sort = "IDpajaros ASC"
                ' GetSetting returns a String that is converted implicitly. The current value is
                ' passed as the default, so a missing key leaves that column unchanged, while a
                ' non-numeric stored value throws and ends the handler.
                PajarosDataGridView.Columns(0).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacriadorx", PajarosDataGridView.Columns(0).DisplayIndex)
                PajarosDataGridView.Columns(1).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnajaulax", PajarosDataGridView.Columns(1).DisplayIndex)
                PajarosDataGridView.Columns(2).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapajarox", PajarosDataGridView.Columns(2).DisplayIndex)
                PajarosDataGridView.Columns(3).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaanillax", PajarosDataGridView.Columns(3).DisplayIndex)
                PajarosDataGridView.Columns(4).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaañox", PajarosDataGridView.Columns(4).DisplayIndex)
                PajarosDataGridView.Columns(5).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnasexox", PajarosDataGridView.Columns(5).DisplayIndex)
                PajarosDataGridView.Columns(6).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnavariedadx", PajarosDataGridView.Columns(6).DisplayIndex)
                PajarosDataGridView.Columns(7).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaestadox", PajarosDataGridView.Columns(7).DisplayIndex)
                PajarosDataGridView.Columns(8).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacostox", PajarosDataGridView.Columns(8).DisplayIndex)
                PajarosDataGridView.Columns(9).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapadresx", PajarosDataGridView.Columns(9).DisplayIndex)
                PajarosDataGridView.Columns(10).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnamarcarx", PajarosDataGridView.Columns(10).DisplayIndex)


                PajarosDataGridView.Columns(0).Width = GetSetting("MyApp", "FormSettings", "anchocriadorx", PajarosDataGridView.Columns(0).Width)
                PajarosDataGridView.Columns(1).Width = GetSetting("MyApp", "FormSettings", "anchojaulax", PajarosDataGridView.Columns(1).Width)
                PajarosDataGridView.Columns(2).Width = GetSetting("MyApp", "FormSettings", "anchopajarox", PajarosDataGridView.Columns(2).Width)
                PajarosDataGridView.Columns(3).Width = GetSetting("MyApp", "FormSettings", "anchoanillax", PajarosDataGridView.Columns(3).Width)
                PajarosDataGridView.Columns(4).Width = GetSetting("MyApp", "FormSettings", "anchoañox", PajarosDataGridView.Columns(4).Width)
                PajarosDataGridView.Columns(5).Width = GetSetting("MyApp", "FormSettings", "anchosexox", PajarosDataGridView.Columns(5).Width)
                PajarosDataGridView.Columns(6).Width = GetSetting("MyApp", "FormSettings", "anchovariedadx", PajarosDataGridView.Columns(6).Width)
                PajarosDataGridView.Columns(7).Width = GetSetting("MyApp", "FormSettings", "anchoestadox", PajarosDataGridView.Columns(7).Width)
                PajarosDataGridView.Columns(8).Width = GetSetting("MyApp", "FormSettings", "anchocostox", PajarosDataGridView.Columns(8).Width)
                PajarosDataGridView.Columns(9).Width = GetSetting("MyApp", "FormSettings", "anchopadresx", PajarosDataGridView.Columns(9).Width)
                PajarosDataGridView.Columns(10).Width = GetSetting("MyApp", "FormSettings", "anchomarcarx", PajarosDataGridView.Columns(10).Width)

                colorporsexo()
                jaulaordenada = False
                If Lgenecarpeta.Checked = True Then
                    If ToolStripMenuItem2.Checked = True Then
                        If Me.TabControl2.SelectedIndex = "0" Then
                            fotoAve.ImageLocation = CantoTextBox.Text
                        End If
                        If Me.TabControl2.SelectedIndex = "6" Then
                            PictureBox3.ImageLocation = CantoTextBox.Text
                        End If

                    End If
                End If
                If ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)


                End If
            Else

                PajarosBindingSource.RemoveFilter()

                PajarosBindingSource.RemoveSort()
                PajarosBindingSource.Sort = "IDpajaros ASC"
                ' The default branch sets only columns 0 through 9, so column 10 keeps its current
                ' display index and width.
                PajarosDataGridView.Columns(0).DisplayIndex = 0
                PajarosDataGridView.Columns(1).DisplayIndex = 1
                PajarosDataGridView.Columns(2).DisplayIndex = 2
                PajarosDataGridView.Columns(3).DisplayIndex = 3
                PajarosDataGridView.Columns(4).DisplayIndex = 4
                PajarosDataGridView.Columns(5).DisplayIndex = 5
                PajarosDataGridView.Columns(6).DisplayIndex = 6
                PajarosDataGridView.Columns(7).DisplayIndex = 7
                PajarosDataGridView.Columns(8).DisplayIndex = 8
                PajarosDataGridView.Columns(9).DisplayIndex = 9

                ' Widths are fractions of the form's width. For example, a 1400-pixel form gives
                ' column 0 a width of 1400/7 = 200 and column 1 a width of 1400/20 = 70, and the
                ' Double result is rounded to an Integer.
                PajarosDataGridView.Columns(0).Width = Me.Width / 7
                PajarosDataGridView.Columns(1).Width = Me.Width / 20
                PajarosDataGridView.Columns(2).Width = Me.Width / 20
                PajarosDataGridView.Columns(3).Width = Me.Width / 10
                PajarosDataGridView.Columns(4).Width = Me.Width / 10
                PajarosDataGridView.Columns(5).Width = Me.Width / 20
                PajarosDataGridView.Columns(6).Width = Me.Width / 7
                PajarosDataGridView.Columns(7).Width = Me.Width / 12
                PajarosDataGridView.Columns(8).Width = Me.Width / 16
                PajarosDataGridView.Columns(9).Width = Me.Width / 11
                colorporsexo()
                jaulaordenada = False
                If Lgenecarpeta.Checked = True Then
                    If ToolStripMenuItem2.Checked = True Then
                        If Me.TabControl2.SelectedIndex = "0" Then
                            fotoAve.ImageLocation = CantoTextBox.Text
                        End If
                        If Me.TabControl2.SelectedIndex = "6" Then
                            PictureBox3.ImageLocation = CantoTextBox.Text
                        End If

                    End If
                End If
                If ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)

                End If

            End If

        Catch ex As Exception
            ' An error, for example a grid with fewer than eleven columns, ends the handler
            ' silently. Any steps after the failing line, such as the recolouring and the sound,
            ' are skipped.
            Err.Clear()
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Shows the hand cursor while the sex context menu is open.
    ''' </summary>
    Private Sub SexarContext_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SexarContext.Opening
        Me.SexarContext.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.No
    End Sub

    Private Sub ToolStripMenuItem7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem7.MouseMove
        Me.Cursor = Cursors.No
    End Sub


    ''' <summary>
    ''' Writes "M" into the sex column (index 5) of each row whose sex cell is selected, then saves
    ''' at once and recolours the grid.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click


        Try
            For Each row As DataGridViewRow In PajarosDataGridView.Rows
                ' Val of a Boolean True gives -1, so this test is true only when the column-5 cell
                ' itself is selected. Selecting row 3's sex cell and row 4's name cell therefore
                ' changes only row 3.
                If Val(row.Cells(5).Selected) = -1 Then
                    row.Cells.Item(5).Value = "M"
                End If

            Next
            Me.Validate()
            PajarosBindingSource.EndEdit()

            PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            colorporsexo()
        Catch ex As Exception

            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Same pass as the "M" handler, but writes "H" into each selected sex cell before saving and
    ''' recolouring.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click

        Try
            For Each row As DataGridViewRow In PajarosDataGridView.Rows
                If Val(row.Cells(5).Selected) = -1 Then
                    row.Cells.Item(5).Value = "H"
                End If

            Next
            Me.Validate()
            PajarosBindingSource.EndEdit()

            PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            colorporsexo()
        Catch ex As Exception

            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Same pass as the "M" handler, but writes "X" into each selected sex cell before saving and
    ''' recolouring.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click

        Try
            For Each row As DataGridViewRow In PajarosDataGridView.Rows
                If Val(row.Cells(5).Selected) = -1 Then
                    row.Cells.Item(5).Value = "X"
                End If

            Next
            Me.Validate()
            PajarosBindingSource.EndEdit()

            PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            colorporsexo()
        Catch ex As Exception

            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Same pass as the "M" handler, but writes an empty string into each selected sex cell,
    ''' clearing it, and then saves.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click

        Try
            For Each row As DataGridViewRow In PajarosDataGridView.Rows
                If Val(row.Cells(5).Selected) = -1 Then
                    row.Cells.Item(5).Value = ""
                End If

            Next
            Me.Validate()
            PajarosBindingSource.EndEdit()

            PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            colorporsexo()
        Catch ex As Exception

            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Copies the selected cells to the clipboard in the grid's clipboard formats.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click

        If Me.PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        ' The clipboard is cleared before the selection check, so with no cells selected it is
        ' left empty and not holding an earlier copy.
        My.Computer.Clipboard.Clear()
        If Me.PajarosDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then

            Try
                ' Add the selection to the clipboard.
                Clipboard.SetDataObject(Me.PajarosDataGridView.GetClipboardContent())


                If ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                        Exit Try
                    End Try

                End If
            Catch ex As System.Exception
                ' A clipboard failure shows only the exception message, and the sound is skipped.
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the whole grid. SelectAll runs first, so the grid's previous selection is replaced
    ''' and stays fully selected after the copy.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        If Me.PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        My.Computer.Clipboard.Clear()
        Me.PajarosDataGridView.SelectAll()
        If Me.PajarosDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then

            Try
                ' Add the selection to the clipboard.
                Clipboard.SetDataObject(Me.PajarosDataGridView.GetClipboardContent())


                If ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath() & "\Resource\guardar.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                        Exit Try
                    End Try

                End If
            Catch ex As System.Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click


        ' Runs the ToolStripButton31 handler with the same sender and arguments, so this menu item
        ' and that button act the same.
        ToolStripButton31_Click(sender, e)

    End Sub

    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' MyDataGridViewPrinter draws one page per call and returns whether rows remain. Setting
    ''' HasMorePages makes the PrintDocument raise this event again for the next page; leaving it
    ''' False ends the job.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try

            Dim intMorePages As Boolean
            intMorePages = MyDataGridViewPrinter.DrawDataGridView(
            e.Graphics)
            If intMorePages Then
                e.HasMorePages = True
            End If
        Catch ex As Exception
            ' After a drawing error, HasMorePages stays False, so the print job ends at this page.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .joder ")
            Err.Clear()
            Exit Sub
        End Try
    End Sub


End Class
