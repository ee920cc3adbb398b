' Builds a printable report of couples ("parejas") and their litters ("camadas") in DataGridView3
' and handles that report's view options and search boxes. Button53_Click walks every pareja and
' every camada by moving the current cell of ParejasDataGridView and PuestasDataGridView. For each
' camada it counts the rows in CriasDataGridView by the code in cell 8, and it adds a totals row
' per pareja and grand totals in the text boxes. Button55 changes the row height and rebuilds the
' report through Button53_Click. Button4 and Button52 open a print preview of the same
' PrintDocument1 after setting imrpimircriasoparejas.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Imports AxMSComCtl2

Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds DataGridView3 from scratch. It first saves the current pareja and camada rows and
    ''' the filters and sorts of the bound sources. It then lifts those filters and sorts so every
    ''' pareja is listed. At the end it puts the filters and sorts back and moves to the saved rows
    ''' again.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ''''''''''''''''''''''''''''Variables descripcion de qué se trata cada una
        Dim sumamachos, SUMAHEMBRAS, sumasmorfo As Single      'Acumula los totales por cada sexo y suma de total morfologías
        Dim c1, c2 As Single
        Dim m1 As Single
        Dim Xx As Integer
        Dim Yy As Integer
        ' Integer holds any row position, so the current rows can be remembered here.
        If ParejasDataGridView.RowCount <> 0 Then Xx = ParejasDataGridView.CurrentCell.RowIndex   'Nº Puntero pareja activa
        If PuestasDataGridView.RowCount <> 0 Then Yy = PuestasDataGridView.CurrentCell.RowIndex
        ' These strings are saved here because they are cleared further down and written back
        ' after the loop.
        Dim filtroParejas As String = ParejasBindingSource.Filter
        Dim ordenParejas As String = ParejasBindingSource.Sort
        Dim filtroCrias As String = CriasBindingSource.Filter
        Dim ordenCrias As String = CriasBindingSource.Sort


        ' Column widths are fractions of the grid width, rounded to whole pixels. With a width of
        ' 910, column 0 gets 130, column 1 gets 182, column 2 gets 114 (113.75 rounded) and
        ' columns 3 to 6 get 70 each.
        DataGridView3.Columns(0).DisplayIndex = 0
        DataGridView3.Columns(1).DisplayIndex = 1
        DataGridView3.Columns(2).DisplayIndex = 2
        DataGridView3.Columns(3).DisplayIndex = 3
        DataGridView3.Columns(4).DisplayIndex = 4
        DataGridView3.Columns(5).DisplayIndex = 5     'Para evitar errores
        DataGridView3.Columns(6).DisplayIndex = 6
        DataGridView3.Columns(0).Width = DataGridView3.Width / 7
        DataGridView3.Columns(1).Width = DataGridView3.Width / 5
        DataGridView3.Columns(2).Width = DataGridView3.Width / 8
        DataGridView3.Columns(3).Width = DataGridView3.Width / 13
        DataGridView3.Columns(4).Width = DataGridView3.Width / 13
        DataGridView3.Columns(5).Width = DataGridView3.Width / 13
        DataGridView3.Columns(6).Width = DataGridView3.Width / 13

        ' With no parejas the report and all six totals are reset, and the method leaves before
        ' any filter is removed, so there is nothing to restore.
        If ParejasDataGridView.RowCount = 0 Then
            DataGridView3.Rows.Clear()
            TextBox8.Text = 0
            TextBox9.Text = 0
            TextBox10.Text = 0
            TextBox14.Text = 0
            TextBox15.Text = 0
            TextBox16.Text = 0

            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Once this is active it stays in force for the rest of the procedure. Any later run-time
        ' error skips to the next statement, including the attempts to step past the last pareja
        ' or camada row.
        On Error Resume Next

        ParejasBindingSource.RemoveFilter()

        On Error Resume Next

        CriasBindingSource.RemoveFilter()

        On Error Resume Next

        CriasBindingSource.RemoveSort()

        Me.Cursor = Cursors.WaitCursor

        Dim x2 As Boolean = False
        Dim zz As Single = 0

        Dim A As Single = 0

        Dim D, E1, F As Single

        Dim C As Single


        contarprogre.Visible = True
        contarprogre.Value = 0
        contarprogre.Minimum = 0
        ' The bar advances by one per pareja, so its maximum is the pareja count.
        contarprogre.Maximum = ParejasDataGridView.RowCount

        ' Scroll bars are hidden while the current cell is moved row by row, and they come back
        ' after the loop.
        ParejasDataGridView.ScrollBars = ScrollBars.None
        PuestasDataGridView.ScrollBars = ScrollBars.None
        DataGridView3.Rows.Clear()
        Dim Xel As DataGridViewRow
        ' The loop keeps the current pareja in step with For Each by moving the current cell one
        ' row down at the end of each pass.
        ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(0).Cells(0)

        ' After Rows.Clear the first added row becomes the current one, so CurrentRow here is this
        ' header row.
        DataGridView3.Rows.Add("Parejas y camadas: ", "")
        DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.BurlyWood
        DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.DarkSlateBlue

        For Each Xel In ParejasDataGridView.Rows
            ' The "Pareja: " prefix is what TextBox17_TextChanged searches for.
            DataGridView3.Rows.Add("Pareja: " & Xel.Cells(0).Value.ToString, Xel.Cells(2).Value.ToString)

            ' Each added row is followed by moving the current cell one row down, so CurrentRow
            ' then points at the row just added and the styling lands on it.
            DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)
            DataGridView3.CurrentCell.Style.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)

            ' x2 flips once per pareja, so the camada rows of alternating parejas get different
            ' back colours. The first pareja sets it to True, so its camadas are FloralWhite.
            If x2 = False Then
                x2 = True
            Else
                x2 = False
            End If

            DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.Gainsboro
            DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.Blue

            '''''''''''''''''''''''''' bucle para las puestas

            Dim Fila As DataGridViewRow

            ' Each pareja's camadas are read from the first row of PuestasDataGridView.
            PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)

            For Each Fila In PuestasDataGridView.Rows
                ' Report columns 4 to 6 get the puesta values here, but these are replaced below
                ' by the counts from the crías grid.
                DataGridView3.Rows.Add("Camada: ", Fila.Cells(0).Value.ToString, String.Format("{0:dd/MM/yyyy}", Fila.Cells(1).Value), Fila.Cells(3).Value.ToString, Fila.Cells(4).Value.ToString, Fila.Cells(5).Value.ToString, Fila.Cells(6).Value.ToString)

                ' zz counts camadas over all parejas and ends up in TextBox9.
                zz = zz + 1
                ' Total Nº de crías
                If Fila.Cells(3).Value IsNot DBNull.Value Then
                    ' The cell text is converted to a number by the addition. For example, "7"
                    ' with A at 3 gives 10. A is the grand total of crías and C is the total for
                    ' the current pareja only.
                    A = CStr(Fila.Cells(3).Value.ToString) + A
                    C = CStr(Fila.Cells(3).Value.ToString) + C
                End If

                DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)

                If x2 = False Then
                    DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
                Else
                    DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.FloralWhite
                End If

                Dim XXX As DataGridViewRow
                ' Counts every row the crías grid holds at this moment. The current camada and
                ' pareja rows are moved between passes, so the grids' contents at each pass decide
                ' the numbers for each camada.
                For Each XXX In CriasDataGridView.Rows

                    ' Rows are counted by the code in cell 8: "M" adds to the male counters, "H"
                    ' to the female counters and "X" to the morfo counters. Any other value is not
                    ' counted.
                    If XXX.Cells(8).Value.ToString = "M" Then
                        sumamachos = sumamachos + 1
                        D = D + 1

                    End If
                    If XXX.Cells(8).Value.ToString = "H" Then
                        SUMAHEMBRAS = SUMAHEMBRAS + 1
                        E1 = E1 + 1

                    End If
                    If XXX.Cells(8).Value.ToString = "X" Then
                        sumasmorfo = sumasmorfo + 1
                        F = F + 1

                    End If

                Next

                ' The per-camada counts overwrite cells 4 to 6 of the camada row and are added to
                ' the pareja totals. They are then reset to zero for the next camada.
                DataGridView3.CurrentRow.Cells(4).Value = D
                c1 = c1 + D
                DataGridView3.CurrentRow.Cells(5).Value = E1
                m1 = m1 + E1
                DataGridView3.CurrentRow.Cells(6).Value = F
                c2 = c2 + F
                D = 0
                E1 = 0
                F = 0

                On Error Resume Next
                ' Moves to the next camada. On the last row the index is out of range, and the
                ' error is passed over.
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(PuestasDataGridView.CurrentCell.RowIndex + 1).Cells(0)


            Next


            'totales
            DataGridView3.Rows.Add("", "", "Totales: ", C, c1, m1, c2)

            DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)
            DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.WhiteSmoke
            DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.MediumBlue
            DataGridView3.CurrentRow.DefaultCellStyle.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)

            'inicializamos los totales
            C = 0
            c1 = 0
            m1 = 0
            c2 = 0
            On Error Resume Next
            ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(ParejasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
            contarprogre.Value = contarprogre.Value + 1
        Next


        ' TextBox8 shows the pareja count from the unfiltered grid, because the filters are still
        ' lifted at this point.
        TextBox8.Text = ParejasDataGridView.RowCount
        TextBox9.Text = zz
        TextBox10.Text = A
        TextBox14.Text = sumamachos
        TextBox15.Text = SUMAHEMBRAS
        TextBox16.Text = sumasmorfo
        DataGridView3.CurrentCell = DataGridView3.Item(0, 0)

        ParejasDataGridView.ScrollBars = ScrollBars.Vertical
        PuestasDataGridView.ScrollBars = ScrollBars.Vertical

        ' After the loop, the user's filters and sorts are put back before the remembered
        ' positions are restored.
        ParejasBindingSource.Filter = filtroParejas
        ParejasBindingSource.Sort = ordenParejas
        CriasBindingSource.Filter = filtroCrias
        CriasBindingSource.Sort = ordenCrias
        ' If the restored filter leaves fewer rows than the saved index, selecting that row fails
        ' and the error is passed over.
        If ParejasDataGridView.RowCount <> 0 Then
            ParejasDataGridView.Rows(Xx).Selected = True
            ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(Xx).Cells(0)
        End If
        If PuestasDataGridView.RowCount <> 0 Then
            PuestasDataGridView.Rows(Yy).Selected = True
            PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(Yy).Cells(0)
        End If
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        Me.Cursor = Cursors.Default
        contarprogre.Visible = False

    End Sub
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub DataGridView3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.DoubleClick
        ' A double-click runs the same code as the Button60 click.
        Button60_Click(sender, e)
    End Sub

    Private Sub DataGridView3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView3.MouseMove
        ayudas.Text = "Registro de informes de camadas (DobleClick para ampliar "
    End Sub

    Private Sub DataGridView3_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView3.MouseWheel
        'En el informe  al subir hacia atras correr el scroll de pareja 
        If e.Delta < 0 Then
            On Error Resume Next
            DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex - 1)
        End If
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

        ' Each click moves the border one step through a cycle: None, then Single, then
        ' SingleHorizontal, then SingleVertical, then back to None. The new style is saved with
        ' SaveSetting under "estiloinforme". Exit Sub stops the later checks from also matching
        ' the style just set, and any other border style is left unchanged.
        Try
            If DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.None Then
                DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.Single
                SaveSetting("MyApp", "FormSettings", "estiloinforme", DataGridView3.CellBorderStyle)
                Exit Sub
            End If
            If DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.Single Then
                DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
                SaveSetting("MyApp", "FormSettings", "estiloinforme", DataGridView3.CellBorderStyle)
                Exit Sub
            End If
            If DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal Then
                DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical
                SaveSetting("MyApp", "FormSettings", "estiloinforme", DataGridView3.CellBorderStyle)
                Exit Sub
            End If
            If DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical Then
                DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.None
                SaveSetting("MyApp", "FormSettings", "estiloinforme", DataGridView3.CellBorderStyle)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") 'Genera directamente un mensaje de error
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Switches the report between row heights 18 and 22 and rebuilds it. RowTemplate only affects
    ''' rows added afterwards, so a rebuild is needed to show the change. Any other height is left
    ''' as it is and nothing is rebuilt.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Try
            If DataGridView3.RowTemplate.Height = 18 Then
                DataGridView3.RowTemplate.Height = 22
                Button53_Click(sender, e)
                Exit Sub
            End If
            If DataGridView3.RowTemplate.Height = 22 Then
                DataGridView3.RowTemplate.Height = 18
                Button53_Click(sender, e)
                Exit Sub
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Shows only the report rows whose "Column2" text equals TextBox6 exactly and hides all the
    ''' others, so an empty box shows only rows with an empty Column2. If the row holding the
    ''' current cell does not match, hiding it raises an exception. The Catch shows that exception,
    ''' and the loop stops there.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Try
            Dim Fila As DataGridViewRow
            For Each Fila In DataGridView3.Rows              'Bucle
                If Fila.Cells("Column2").Value.ToString = TextBox6.Text Then
                    Fila.Visible = True              'Hace visible los que coinciden
                    Fila.Selected = True        'Situamos el puntero en la fila coincidente 
                Else
                    Fila.Visible = False             'Ocultamos la fila sin coincidencias
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try

    End Sub


    Private Sub AxMonthView2_DateClick(ByVal sender As System.Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent)


    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Click

    End Sub

    Private Sub TextBox17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseMove
        ayudas.Text = "Localizar los datos de una pareja"

    End Sub

    ''' <summary>
    ''' Moves the current cell to the pareja row whose first cell is "Pareja: " followed by the
    ''' typed text. If several rows match, the last one wins.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

        Try
            If DataGridView3.RowCount = 0 Then Exit Sub
            If TextBox17.Text <> "" Then
                ' Jumping to the last row first makes the later jump scroll upward, so the found
                ' pareja ends up near the top of the visible area.
                DataGridView3.CurrentCell = DataGridView3.Rows(DataGridView3.Rows.Count - 1).Cells(0)
            End If
            Dim Fila As DataGridViewRow
            For Each Fila In DataGridView3.Rows              'Bucle
                If Fila.Cells(0).Value.ToString = ("Pareja: " & TextBox17.Text) Then
                    DataGridView3.CurrentCell = DataGridView3.Rows(Fila.Index).Cells(0)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Button53_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button53.MouseMove
        ayudas.Text = "Actualizar/Refrecar registro"
    End Sub

    Private Sub Button54_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button54.MouseMove
        ayudas.Text = "Cambia el formato de línea para el registro"
    End Sub

    Private Sub Button52_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button52.MouseMove
        ayudas.Text = "Imprimir registro/s  CuniCria.... "

    End Sub

    Private Sub Button60_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button60.MouseMove
        ayudas.Text = "Mostrar el registro en una ventana para mejor visualización "
    End Sub

    ''' <summary>
    ''' Button4 previews crías data and Button52 previews the report. They differ only in the
    ''' emptiness check and in the value written to imrpimircriasoparejas before the same
    ''' PrintDocument1 is shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If CriasDataGridView.RowCount = 0 Then
            MsgBox("Imposible visualizar imprimir, no hay registros para ello . . .    " & Today(), MsgBoxStyle.Information, "CuniCria, no se puede visualizar")
            Exit Sub
        End If

        Try
            'Evitar errores cuando no conecta la impresora
            imrpimircriasoparejas = "imprimedatocrias"
            ' The preview is built only when SetupThePrinting returns True. Otherwise the click
            ' ends quietly.
            If (SetupThePrinting()) Then
                Dim PPV As PrintPreviewDialog = New PrintPreviewDialog()
                PPV.Document = PrintDocument1
                PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                PPV.WindowState = FormWindowState.Maximized  'Abrir el formulario de impresión maximizado, para poder ver bien
                PPV.Icon = Form1.Icon
                PPV.Text = "CuniCria, vista preliminar"
                PPV.PrintPreviewControl.Zoom = 1
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
                PPV.ShowDialog()               'visualiza la vista preliminar
                ' The dialog is created for each click and disposed once ShowDialog returns.
                PPV.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") 'Genera directamente un mensaje de error
            Err.Clear()
            Exit Sub
        End Try
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' This check looks at DataGridView3, so the report has to be built with Button53 before it
        ' can be previewed.
        If DataGridView3.RowCount = 0 Then
            MsgBox("Imposible visualizar imprimir, no hay registros para ello . . .    " & Today(), MsgBoxStyle.Information, "CuniCria, no se puede visualizar")
            Exit Sub
        End If
        Try
            'Evitar errores cuando no conecta la impresora
            imrpimircriasoparejas = "imprimeinforme"
            If (SetupThePrinting()) Then
                Dim PPV As PrintPreviewDialog = New PrintPreviewDialog()
                PPV.Document = PrintDocument1
                PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                PPV.WindowState = FormWindowState.Maximized  'Abrir el formulario de impresión maximizado, para poder ver bien
                PPV.Icon = Form1.Icon
                PPV.Text = "CuniCria, vista preliminar"
                PPV.PrintPreviewControl.Zoom = 1
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If

                PPV.ShowDialog()               'visualiza la vista preliminar
                PPV.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") 'Genera directamente un mensaje de error
            Err.Clear()
            Exit Sub
        End Try

    End Sub


End Class
