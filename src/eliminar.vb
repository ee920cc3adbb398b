''' <summary>
''' Confirmation dialog that carries out one of several deletions, chosen by the value in the shared
''' control.Text field. The Load handler reads that code and writes a title and warning built from
''' the current or selected rows of the parejas, Form1 or facturas forms. OK_Button_Click then
''' passes the matching grid rows to Quitar and writes the affected DataSet tables back through
''' their table adapters, table by table. On success it resets control.Text to "0", closes the
''' dialog and may play a sound; any exception skips the remaining steps and shows a message
''' instead.
''' </summary>
Public Class eliminar
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim puntos() As String
        Try
            ' Code "1" acts on the pair selected in ParejasDataGridView. Afterwards the Crias,
            ' Puestas and Parejas tables are saved in that order, and each Validate and EndEdit
            ' pair commits pending grid edits to the binding source before Update writes that
            ' table.
            If control.Text = "1" Then
                Quitar(parejas.ParejasDataGridView.CurrentRow)
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)

                parejas.Validate()
                parejas.PuestasBindingSource.EndEdit()
                parejas.PuestasTableAdapter.Update(parejas.AviCDatosDataSet.Puestas)

                parejas.Validate()
                parejas.ParejasBindingSource.EndEdit()
                parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)

                ' SelectedIndex is compared with the string "1", which VB converts to a number for
                ' the comparison.
                If Form1.Lgenecarpeta.Checked = True And parejas.TabControl2.SelectedIndex = "1" Then
                    puntos = parejas.Tratamiento1TextBox.Lines
                    ' ReDim Preserve forces exactly three elements, so puntos(0) and puntos(1)
                    ' exist even when the text box has fewer lines. For example, a single line
                    ' leaves puntos(1) as Nothing, and any lines past the third are dropped.
                    ReDim Preserve puntos(2)

                    ' Each photo is set in its own Try, so a failed father photo still lets the
                    ' mother photo load; a failure clears only that picture.
                    Try
                        parejas.fotodelpadre.ImageLocation = puntos(0)
                    Catch ex As Exception
                        parejas.fotodelpadre.Image = Nothing
                        Err.Clear()
                    End Try

                    Try
                        parejas.fotodelamadre.ImageLocation = puntos(1)
                    Catch ex As Exception
                        parejas.fotodelamadre.Image = Nothing
                        Err.Clear()
                    End Try
                End If
            End If

            ' Code "2" acts on the current row of PuestasDataGridView and saves only Crias and
            ' Puestas, leaving Parejas untouched.
            If control.Text = "2" Then
                Quitar(parejas.PuestasDataGridView.CurrentRow)
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)

                parejas.Validate()
                parejas.PuestasBindingSource.EndEdit()
                parejas.PuestasTableAdapter.Update(parejas.AviCDatosDataSet.Puestas)
            End If

            If control.Text = "3" Then
                Dim i, o As Integer
                ' The outer bound is read once, but the inner For reads
                ' PuestasDataGridView.RowCount again each time it starts. For example, with 2 pair
                ' rows, the outer loop runs twice, and each pass calls Quitar on the current
                ' Puestas row as many times as that grid then has rows before calling it on the
                ' current pair row.
                For i = 0 To parejas.ParejasDataGridView.RowCount - 1
                    For o = 0 To parejas.PuestasDataGridView.RowCount - 1
                        Quitar(parejas.PuestasDataGridView.CurrentRow)
                    Next
                    Quitar(parejas.ParejasDataGridView.CurrentRow)
                Next

                ' Once the pairs are processed, the current season row goes to Quitar and all four
                ' tables are saved, with temporada last.
                Quitar(parejas.TemporadaDataGridView.CurrentRow)

                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)

                parejas.Validate()
                parejas.PuestasBindingSource.EndEdit()
                parejas.PuestasTableAdapter.Update(parejas.AviCDatosDataSet.Puestas)

                parejas.Validate()
                parejas.ParejasBindingSource.EndEdit()
                parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)

                parejas.Validate()
                parejas.TemporadaBindingSource.EndEdit()
                parejas.TemporadaTableAdapter.Update(parejas.AviCDatosDataSet.temporada)
            End If
            If control.Text = "4" Then
                ' Code "4" handles the single current bird row in Form1's grid.
                Quitar(Form1.PajarosDataGridView.CurrentRow)

                Form1.Validate()
                Form1.PajarosBindingSource.EndEdit()
                Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)

                ' After the save, the photo is reloaded from whatever CantoTextBox then holds.
                ' PictureBox3 is refreshed only when tab index 6 is showing.
                If Form1.Lgenecarpeta.Checked = True Then
                    Form1.fotoAve.ImageLocation = Form1.CantoTextBox.Text
                    If Form1.TabControl2.SelectedIndex = "6" Then
                        Form1.PictureBox3.ImageLocation = Form1.CantoTextBox.Text
                    End If
                End If
            End If
            If control.Text = "6" Then
                ' The selected rows are counted and removed one at a time through SelectedRows(0),
                ' since that collection shrinks on every removal.
                Dim num As Integer = Form1.PajarosDataGridView.Rows.GetRowCount(DataGridViewElementStates.Selected)
                Dim nume As Integer
                For nume = 0 To num - 1
                    Quitar(Form1.PajarosDataGridView.SelectedRows(0))
                Next

                ' Pajaros is saved once, after every selected row has gone through Quitar, rather
                ' than once per row.
                Form1.Validate()
                Form1.PajarosBindingSource.EndEdit()
                Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)

                If Form1.Lgenecarpeta.Checked = True Then
                    Form1.fotoAve.ImageLocation = Form1.CantoTextBox.Text
                    If Form1.TabControl2.SelectedIndex = "6" Then
                        Form1.PictureBox3.ImageLocation = Form1.CantoTextBox.Text
                    End If
                End If
            End If
            ' Code "7" handles the current invoice row and then saves Concursos before
            ' ConcursoAves.
            If control.Text = "7" Then
                Quitar(facturas.ConcursosDataGridView.CurrentRow)

                facturas.Validate()
                facturas.ConcursosBindingSource.EndEdit()
                facturas.ConcursosTableAdapter.Update(facturas.AviCDatosDataSet.Concursos)

                facturas.Validate()
                facturas.ConcursoAvesBindingSource.EndEdit()
                facturas.ConcursoAvesTableAdapter.Update(facturas.AviCDatosDataSet.ConcursoAves)
            End If
            ' Resetting the code to "0" means that, until another form sets a new code, no case
            ' matches if this dialog opens again.
            control.Text = "0"
            Me.Text = "Eliminar . . ."
            Me.Close()
            If Form1.ActivaSonido.Checked = True Then
                Try
                    ' Background playback lets the sound play after the dialog has closed. If the
                    ' file is missing or cannot play, the exception is swallowed.
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "borrar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch ex As Exception
            ' Because an error jumps here, Close and the reset of control.Text are skipped, so the
            ' dialog stays open with its code unchanged. The message joins the description and the
            ' error number with no separator between them.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel closes the dialog without calling Quitar or saving anything, and control.Text
        ' keeps its value.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' The same code chooses the title and warning text; each warning ends with today's date. Codes
    ''' other than 1, 2, 3, 4, 6 and 7 leave Me.Text and Label1 as they are.
    ''' </summary>
    Private Sub eliminar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If control.Text = "1" Then
            Me.Text = "Eliminar parejas"
            Label1.Text = "Se eliminaran todos los registros de la pareja " & " " & parejas.ParejasDataGridView.CurrentRow.Cells.Item(0).Value.ToString & "  sin opción a recuperar excepto desde una copia de seguridad.   " & Today
        End If
        If control.Text = "2" Then
            Me.Text = "Eliminar camada"
            Label1.Text = "Se eliminaran todos los registros de la camada " & " " & parejas.PuestasDataGridView.CurrentRow.Cells.Item(0).Value.ToString & "  sin opción a recuperar excepto desde una copia de seguridad.   " & Today
        End If
        If control.Text = "3" Then
            Me.Text = "Eliminar Temporada de cría"
            Label1.Text = "Se eliminaran todos los registros de la tenporada " & " < " & parejas.TemporadaDataGridView.CurrentRow.Cells.Item(0).Value.ToString & " > " & " sin opción a recuperar excepto desde una copia de seguridad.   " & Today
        End If
        If control.Text = "4" Then
            Me.Text = "Eliminar un conejo"
            ' Code "4" shows the navigator's position text rather than a cell value.
            Label1.Text = "Se eliminaran el registro " & " < " & Form1.BindingNavigatorPositionItem.Text.ToString & " > " & " sin opción a recuperar excepto desde una copia de seguridad.   " & Today
        End If
        If control.Text = "6" Then
            Me.Text = "Eliminar varios ejemplares"
            ' Code "6" shows the number of selected rows, the same rows that OK later passes to
            ' Quitar.
            Label1.Text = "SE ELIMINARAN LOS " & " < " & Form1.PajarosDataGridView.SelectedRows.Count & " > " & "CONEJOS seleccionados sin opción a recuperar excepto desde una copia de seguridad.   " & Today
        End If
        If control.Text = "7" Then
            Me.Text = "Eliminar factura"
            Label1.Text = "SE ELIMINARALA EL REGISTRO DE FACTURA " & " < " & facturas.ConcursosDataGridView.CurrentRow.Cells(0).FormattedValue & " >  sin opción a recuperar excepto desde una copia de seguridad.   " & Today
        End If
        Label1.Focus()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
