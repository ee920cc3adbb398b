' Drives the expenses and sales form, with tab 0 routed to GastosDataGridView and tab 1 to
' VentasDataGridView. Copy and paste handlers pass single cell values through miportapapeles and
' whole rows through the columnauno to columnanueve fields, and each copy enables one paste.
' Typing, pasting and the age and sex menus enable ToolStripButton21 and set the status text; that
' enabled state is the unsaved-changes flag TabControl1_Selecting checks before the user leaves a
' tab. Chart style, saved date ranges and the picture mode are stored with SaveSetting under
' "MyApp"/"FormSettings" and read back with GetSetting. New records are added, saved and reloaded
' in one step, and TuEdad turns a birth date into a years-months-days age string.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles Chart1's first series between a cylinder-drawn column chart (TextBox1 "1") and a
    ''' concave pie (TextBox1 "2"), with TextBox1 holding the current mode. Any TextBox1 value other
    ''' than "1" or "2" leaves the chart untouched. TextBox2 then decides 3D: "1" turns it off, "2"
    ''' turns it on, and anything else keeps the previous 3D state.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If TextBox1.Text = "2" Then
            TextBox1.Text = "1"
            Chart1.Series(0).ChartType = SeriesChartType.Column
            Chart1.Series(0)("DrawingStyle") = "Cylinder"
            ' The new mode is stored in the registry-backed VB program settings under the key
            ' "graficocirculox", so it can be read back later.
            SaveSetting("MyApp", "FormSettings", "graficocirculox", TextBox1.Text)
            If TextBox2.Text = "1" Then
                Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            End If
            If TextBox2.Text = "2" Then
                Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
            End If
        Else
            If TextBox1.Text = "1" Then
                TextBox1.Text = "2"
                Chart1.Series(0).ChartType = SeriesChartType.Pie
                ' In the pie branch 3D is forced off first, so a TextBox2 value other than "1" or
                ' "2" leaves the pie flat rather than keeping the column chart's 3D state.
                Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
                Chart1.Series(0)("PieDrawingStyle") = "Concave"
                SaveSetting("MyApp", "FormSettings", "graficocirculox", TextBox1.Text)
                If TextBox2.Text = "1" Then
                    Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
                End If
                If TextBox2.Text = "2" Then
                    Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
                End If
            End If
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Stores the two range pickers as "primerafechax" and "segundafechax"; Button4_Click reads
    ''' these same keys, so renaming one here breaks the restore. The dates are saved as text.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        SaveSetting("MyApp", "FormSettings", "primerafechax", DateTimePicker3.Value)
        SaveSetting("MyApp", "FormSettings", "segundafechax", DateTimePicker4.Value)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' GetSetting returns a string that is converted back to a Date. When no key exists, the
        ' picker's current value is the default, so the picker keeps its value. Stored text that
        ' does not parse as a date throws here.
        DateTimePicker3.Value = GetSetting("MyApp", "FormSettings", "primerafechax", DateTimePicker3.Value)
        DateTimePicker4.Value = GetSetting("MyApp", "FormSettings", "segundafechax", DateTimePicker4.Value)
        ' Both pickers are restored before control passes to Button8_Click with the same sender
        ' and arguments.
        Button8_Click(sender, e)
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub

    ''' <summary>
    ''' The hand cursor is set each time this context menu opens.
    ''' </summary>
    Private Sub accesofechas_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles accesofechas.Opening
        accesofechas.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Each period menu item here and below does one thing only: it writes its fixed label into
    ''' ComboBox1.Text.
    ''' </summary>
    Private Sub Ultimos3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ultimos3.Click
        ComboBox1.Text = "Ultimos 3 meses"
    End Sub

    Private Sub TodasLasF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodasLasF.Click
        ComboBox1.Text = "Todas las fechas"
    End Sub

    Private Sub LoqueTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoqueTo.Click
        ComboBox1.Text = "Lo que va de mes"
    End Sub

    Private Sub MesPasadoT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesPasadoT.Click
        ComboBox1.Text = "Mes pasado"
    End Sub

    Private Sub Ultimos6Mese_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ultimos6Mese.Click
        ComboBox1.Text = "Ultimos 6 meses"
    End Sub

    Private Sub Ultimos9Mese_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ultimos9Mese.Click
        ComboBox1.Text = "Ultimos 9 meses"
    End Sub

    Private Sub UnaSema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnaSema.Click
        ComboBox1.Text = "Una semana anterior"
    End Sub

    Private Sub DosSemanasA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DosSemanasA.Click
        ComboBox1.Text = "Dos semanas anteriores"
    End Sub

    Private Sub TresSemanasAn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TresSemanasAn.Click
        ComboBox1.Text = "Tres semanas anteriores"
    End Sub

    Private Sub LoQueVaDeA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoQueVaDeA.Click
        ComboBox1.Text = "Lo que va de año"
    End Sub

    Private Sub AñoPasadoToo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AñoPasadoToo.Click
        ComboBox1.Text = "Año pasado"
    End Sub

    Private Sub DosAñosAnteri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DosAñosAnteri.Click
        ComboBox1.Text = "Dos años anteriores"
    End Sub

    Private Sub TresAñosA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TresAñosA.Click
        ComboBox1.Text = "Tres años anteriores"
    End Sub

    Private Sub CuatroAñosA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuatroAñosA.Click
        ComboBox1.Text = "Cuatro años anteriores"
    End Sub

    ''' <summary>
    ''' Reuses the saved-date restore in Button4_Click, including its call to Button8_Click.
    ''' </summary>
    Private Sub MiFechaGuardadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiFechaGuardadaToolStripMenuItem.Click
        Call Button4_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Copies the current cell of the active tab's grid into miportapapeles as text and enables the
    ''' paste item. SelectedIndex is compared with the strings "0" and "1", and VB converts them for
    ''' the comparison. An empty grid exits before CurrentCell is touched. Any exception, such as a
    ''' cell whose Value is Nothing, is swallowed, and the paste item keeps its previous state.
    ''' </summary>
    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        Try
            If TabControl1.SelectedIndex = "0" Then

                If GastosDataGridView.RowCount = 0 Then Exit Sub
                miportapapeles = GastosDataGridView.CurrentCell.Value.ToString
                PegarToolStripMenuItem1.Enabled = True

            End If

            If TabControl1.SelectedIndex = "1" Then


                If VentasDataGridView.RowCount = 0 Then Exit Sub
                miportapapeles = VentasDataGridView.CurrentCell.Value.ToString
                PegarToolStripMenuItem1.Enabled = True

            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub copiarypegar_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles copiarypegar.Opening
        copiarypegar.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Writes miportapapeles into every selected cell that lies in the current cell's column;
    ''' selected cells in other columns are left alone. For example, selecting rows 2 to 4 of column
    ''' 3 with the current cell in column 3 fills all three cells.
    ''' </summary>
    Private Sub PegarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem1.Click
        Try

            If TabControl1.SelectedIndex = "0" Then

                Dim columnaseleccionada As Integer
                columnaseleccionada = GastosDataGridView.CurrentCell.ColumnIndex

                For Each fila As DataGridViewRow In GastosDataGridView.Rows
                    If fila.Cells(columnaseleccionada).Selected Then
                        fila.Cells(columnaseleccionada).Value = miportapapeles
                    End If
                Next
                ' Paste is disabled after one use, so each copy allows a single paste, and the
                ' unsaved-changes flag and status text are raised.
                PegarToolStripMenuItem1.Enabled = False
                ToolStripButton21.Enabled = True
                ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                ToolStripStatusLabel5.Enabled = True

            End If

            If TabControl1.SelectedIndex = "1" Then

                Dim columnaseleccionada As Integer
                columnaseleccionada = VentasDataGridView.CurrentCell.ColumnIndex

                For Each fila As DataGridViewRow In VentasDataGridView.Rows
                    If fila.Cells(columnaseleccionada).Selected Then
                        fila.Cells(columnaseleccionada).Value = miportapapeles
                    End If
                Next
                PegarToolStripMenuItem1.Enabled = False
                ToolStripButton21.Enabled = True
                ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                ToolStripStatusLabel5.Enabled = True

            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Copies columns 1 to 6 of the current Gastos row, or 1 to 9 of the current Ventas row, into
    ''' the shared columnauno to columnanueve fields; column 0 is never copied. Both tabs share
    ''' these fields, so a Gastos copy leaves columnasiete to columnanueve holding whatever the
    ''' previous Ventas copy stored. If a cell throws midway, the fields already assigned keep their
    ''' new values and paste is not enabled.
    ''' </summary>
    Private Sub CopiarFilaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarFilaToolStripMenuItem.Click
        Try

            If TabControl1.SelectedIndex = "0" Then

                If GastosDataGridView.RowCount = 0 Then Exit Sub

                columnauno = GastosDataGridView.CurrentRow.Cells(1).Value.ToString
                columnados = GastosDataGridView.CurrentRow.Cells(2).Value.ToString
                columnatres = GastosDataGridView.CurrentRow.Cells(3).Value.ToString
                columnacuatro = GastosDataGridView.CurrentRow.Cells(4).Value.ToString
                columnacinco = GastosDataGridView.CurrentRow.Cells(5).Value.ToString
                columnaseis = GastosDataGridView.CurrentRow.Cells(6).Value.ToString

                PegarFilaToolStripMenuItem.Enabled = True

            End If

            If TabControl1.SelectedIndex = "1" Then


                If VentasDataGridView.RowCount = 0 Then Exit Sub

                columnauno = VentasDataGridView.CurrentRow.Cells(1).Value.ToString
                columnados = VentasDataGridView.CurrentRow.Cells(2).Value.ToString
                columnatres = VentasDataGridView.CurrentRow.Cells(3).Value.ToString
                columnacuatro = VentasDataGridView.CurrentRow.Cells(4).Value.ToString
                columnacinco = VentasDataGridView.CurrentRow.Cells(5).Value.ToString
                columnaseis = VentasDataGridView.CurrentRow.Cells(6).Value.ToString
                columnasiete = VentasDataGridView.CurrentRow.Cells(7).Value.ToString
                columnaocho = VentasDataGridView.CurrentRow.Cells(8).Value.ToString
                columnanueve = VentasDataGridView.CurrentRow.Cells(9).Value.ToString

                PegarFilaToolStripMenuItem.Enabled = True

            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the stored row fields back into the current row of the active tab's grid at the same
    ''' column positions, then disables row paste and raises the unsaved-changes flag. An empty grid
    ''' exits with nothing written.
    ''' </summary>
    Private Sub PegarFilaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarFilaToolStripMenuItem.Click
        Try

            If TabControl1.SelectedIndex = "0" Then

                If GastosDataGridView.RowCount = 0 Then Exit Sub

                GastosDataGridView.CurrentRow.Cells(1).Value = columnauno
                GastosDataGridView.CurrentRow.Cells(2).Value = columnados
                GastosDataGridView.CurrentRow.Cells(3).Value = columnatres
                GastosDataGridView.CurrentRow.Cells(4).Value = columnacuatro
                GastosDataGridView.CurrentRow.Cells(5).Value = columnacinco
                GastosDataGridView.CurrentRow.Cells(6).Value = columnaseis

                PegarFilaToolStripMenuItem.Enabled = False
                ToolStripButton21.Enabled = True
                ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                ToolStripStatusLabel5.Enabled = True

            End If

            If TabControl1.SelectedIndex = "1" Then


                If VentasDataGridView.RowCount = 0 Then Exit Sub

                VentasDataGridView.CurrentRow.Cells(1).Value = columnauno
                VentasDataGridView.CurrentRow.Cells(2).Value = columnados
                VentasDataGridView.CurrentRow.Cells(3).Value = columnatres
                VentasDataGridView.CurrentRow.Cells(4).Value = columnacuatro
                VentasDataGridView.CurrentRow.Cells(5).Value = columnacinco
                VentasDataGridView.CurrentRow.Cells(6).Value = columnaseis
                VentasDataGridView.CurrentRow.Cells(7).Value = columnasiete
                VentasDataGridView.CurrentRow.Cells(8).Value = columnaocho
                VentasDataGridView.CurrentRow.Cells(9).Value = columnanueve

                PegarFilaToolStripMenuItem.Enabled = False
                ToolStripButton21.Enabled = True
                ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                ToolStripStatusLabel5.Enabled = True

            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Adds a blank record on the active tab and saves it at once. Filter and sort are cleared and
    ''' an ID-ascending sort is applied, so the list is ordered by ID. The new row is committed with
    ''' Validate and EndEdit before TableAdapter.Update writes it, and Fill then reloads the table
    ''' from the database. The final MoveLast selects the last row in ID order.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click


        Try

            If TabControl1.SelectedIndex = "0" Then

                GastosBindingSource.RemoveFilter()
                GastosBindingSource.RemoveSort()

                GastosBindingSource.Sort = "IDgastos ASC"
                GastosBindingSource.AddNew()
                GastosBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.
                Me.Validate()
                GastosBindingSource.EndEdit()
                GastosTableAdapter.Update(Me.AviCDatosDataSet.Gastos)
                ' Refilling replaces the in-memory rows with what the database now holds, so the
                ' position set afterwards refers to the reloaded rows.
                GastosTableAdapter.Fill(Me.AviCDatosDataSet.Gastos)
                GastosBindingSource.MoveLast()

            End If


            If TabControl1.SelectedIndex = "1" Then

                VentasBindingSource.RemoveFilter()
                VentasBindingSource.RemoveSort()

                VentasBindingSource.Sort = "IDventas ASC"
                VentasBindingSource.AddNew()
                VentasBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.
                Me.Validate()
                VentasBindingSource.EndEdit()
                VentasTableAdapter.Update(Me.AviCDatosDataSet.Ventas)
                VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
                VentasBindingSource.MoveLast()

            End If


        Catch ex As Exception
            ' The description and the error number are joined with no separator between them.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
        ' The sound is played after the Try block, so it plays whether or not the add succeeded;
        ' Background mode returns at once without waiting for playback.
        If Form1.ActivaSonido.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' Runs before the tab changes, so SelectedIndex is still the tab being left, and the prompt
    ''' text depends on that index. When ToolStripButton21 is enabled, the user is asked whether to
    ''' leave. No sets e.Cancel and keeps the current tab. Yes lets the switch go ahead; this
    ''' handler neither saves nor clears the flag.
    ''' </summary>
    Private Sub TabControl1_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
        Try

            If TabControl1.SelectedIndex = "0" Then
                If ToolStripButton21.Enabled = True Then
                    Dim r As DialogResult = MessageBox.Show("Hay cambios sin guardar en la pestaña Ventas, deseas salir de todas formas?", _
                       "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

                    If r = DialogResult.No Then
                        e.Cancel = True
                    End If

                End If
            End If

            If TabControl1.SelectedIndex = "1" Then

                If ToolStripButton21.Enabled = True Then
                    Dim r As DialogResult = MessageBox.Show("Hay cambios sin guardar en la pestaña Gastos, deseas salir de todas formas?", _
                       "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    If r = DialogResult.No Then
                        e.Cancel = True
                    End If
                End If

            End If
            If TabControl1.SelectedIndex = "2" Then

                If ToolStripButton21.Enabled = True Then
                    Dim r As DialogResult = MessageBox.Show("Hay cambios sin guardar, deseas salir de todas formas?", _
                       "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    If r = DialogResult.No Then
                        e.Cancel = True
                    End If
                End If

            End If


        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Switches PictureBox2 between two images: the genotype picture, a .jpg in Resource\genotipos
    ''' named after CriadorpropitarioTextBox's text, and the photo path held in FotoTextBox. Label10
    ''' holds the current mode, which is saved as "imagengenoti2". For example, text "AB" gives
    ''' StartupPath\Resource\genotipos\AB.jpg.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Try
            If Label10.Text = "Imagen" Then

                Label10.Text = "Genotipo"
                PictureBox2.ImageLocation = Application.StartupPath & "\Resource\genotipos\" & CriadorpropitarioTextBox.Text & ".jpg"
                SaveSetting("MyApp", "FormSettings", "imagengenoti2", Label10.Text)

                ' Without this exit, the next If would find "Genotipo" and switch straight back to
                ' "Imagen".
                Exit Sub
            End If

            If Label10.Text = "Genotipo" Then

                Label10.Text = "Imagen"
                PictureBox2.ImageLocation = FotoTextBox.Text
                SaveSetting("MyApp", "FormSettings", "imagengenoti2", Label10.Text)
                Exit Sub
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard input in any of the record's text boxes raises the unsaved-changes flag. KeyPress
    ''' fires only for keys the user types, not for text set in code.
    ''' </summary>
    Private Sub CriadorpropitarioTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CriadorpropitarioTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Keeps the genotype picture in step with the text, but only while Label10 reads "Genotipo";
    ''' errors from building or loading the path are skipped.
    ''' </summary>
    Private Sub CriadorpropitarioTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriadorpropitarioTextBox.TextChanged
        If Label10.Text = "Genotipo" Then
            On Error Resume Next
            PictureBox2.ImageLocation = Application.StartupPath & "\Resource\genotipos\" & CriadorpropitarioTextBox.Text & ".jpg"
        End If
    End Sub

    ''' <summary>
    ''' Photo mode works the same way: the picture follows FotoTextBox only while Label10 reads
    ''' "Imagen".
    ''' </summary>
    Private Sub FotoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FotoTextBox.TextChanged

        If Label10.Text = "Imagen" Then
            On Error Resume Next
            PictureBox2.ImageLocation = FotoTextBox.Text
        End If

    End Sub

    ''' <summary>
    ''' Opens Calendario at the mouse, and only when the Ventas grid has rows. An empty birth date
    ''' starts the calendar on today; otherwise the text is converted to a date. Text that does not
    ''' convert throws, the exception is swallowed, and the calendar is not shown.
    ''' </summary>
    Private Sub FechanacimientoTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechanacimientoTextBox.MouseDoubleClick

        Try

            If VentasDataGridView.RowCount <> 0 Then


                If FechanacimientoTextBox.Text.ToString = "" Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = FechanacimientoTextBox.Text
                End If

                Calendario.Top = MousePosition.Y
                ' Subtracting the width puts the calendar's right edge at the cursor, so it opens
                ' to the left of the mouse.
                Calendario.Left = MousePosition.X - Calendario.Width
                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "19"

            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub FechanacimientoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechanacimientoTextBox.TextChanged


    End Sub

    ''' <summary>
    ''' Returns the time elapsed between dInicio and dFin as years, months and days, and also writes
    ''' that text to EdadTextBox, so callers may ignore the return value. Each part starts as a
    ''' plain difference of day, month and calendar year, and borrows are then applied from days to
    ''' months and from months to years.
    ''' </summary>
    Public Function TuEdad(ByVal dInicio As Date, ByVal dFin As Date) As String
        Dim iAños As Integer
        Dim iMeses As Integer
        Dim iDias As Integer
        Dim iDiasMesInicio As Integer

        iDias = DateAndTime.Day(dFin) - DateAndTime.Day(dInicio)
        iMeses = DatePart("m", dFin) - DatePart("m", dInicio)
        ' DateDiff with "yyyy" counts year boundaries crossed rather than whole years; the month
        ' borrow below corrects for that.
        iAños = DateDiff("yyyy", dInicio, dFin)

        'Al calcular los dias, si el resultado no es asi
        If iDias < 0 Then
            ' DateSerial with day 0 of the following month gives the last day of the start month.
            ' For a start in December, month 13 is carried into the next year.
            iDiasMesInicio = Microsoft.VisualBasic.Day(Microsoft.VisualBasic.DateSerial(Microsoft.VisualBasic.Year(dInicio), Microsoft.VisualBasic.Month(dInicio) + 1, 0))
            ' The day borrow adds the days left in the start month to the end day. Example: from
            ' day 25 of month 3 to day 10 of month 1 three calendar years later, days 10−25 = −15
            ' become (31−25)+10 = 16, and months 1−3 = −2 become −3.
            iDias = (iDiasMesInicio - Microsoft.VisualBasic.Day(dInicio)) + Microsoft.VisualBasic.Day(dFin)
            iMeses = iMeses - 1
        End If
        'si el resultado de la resta de meses es asi
        If iMeses < 0 Then
            ' Continuing the example, −3 months become 9 and the 3 counted years become 2.
            iMeses = 12 + iMeses
            iAños = iAños - 1
        End If

        'Mostrar resultados
        TuEdad = Format(iAños, "00-a ") & Format(iMeses, "00-m ") & Format(iDias, "00-d")
        EdadTextBox.Text = TuEdad
    End Function
    ''' <summary>
    ''' Computes the age from FechanacimientoTextBox up to the current time, and writes "?" instead
    ''' when the birth date is empty. Text set in code raises no KeyPress, so the unsaved-changes
    ''' flag is set here explicitly on both paths.
    ''' </summary>
    Private Sub CalcularToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcularToolStripMenuItem.Click
        If FechanacimientoTextBox.Text.ToString = "" Then
            EdadTextBox.Text = "?"
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            Exit Sub
        End If
        ' If the birth date text does not convert to a date, the call is skipped and EdadTextBox
        ' keeps its value, but the flag is still raised.
        On Error Resume Next
        Call TuEdad(FechanacimientoTextBox.Text, Now())
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Clears the age and marks the record as changed, for the same reason as the calculation: no
    ''' KeyPress fires for text set in code.
    ''' </summary>
    Private Sub BorrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripMenuItem.Click
        On Error Resume Next
        EdadTextBox.Text = ""
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub edaddelconejo_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles edaddelconejo.Opening
        edaddelconejo.Cursor = Cursors.Hand
    End Sub

    Private Sub AnillaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnillaTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub AnillaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnillaTextBox.TextChanged

    End Sub

    Private Sub AñoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AñoTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub AñoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AñoTextBox.TextChanged

    End Sub

    Private Sub EdadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EdadTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub EdadTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdadTextBox.TextChanged

    End Sub

    Private Sub NombreTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NombreTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub NombreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreTextBox.TextChanged

    End Sub

    Private Sub CriadorTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CriadorTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub CriadorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriadorTextBox.TextChanged

    End Sub

    Private Sub VariedadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VariedadTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub VariedadTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VariedadTextBox.TextChanged

    End Sub

    Private Sub PadresTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PadresTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub PadresTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PadresTextBox.TextChanged

    End Sub

    Private Sub NotaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub NotaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaTextBox.TextChanged

    End Sub

    Private Sub SexoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SexoTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Colours the sex code: "M" turns green and "H" turns Peru. Any other value, including empty
    ''' text, keeps the colour last applied.
    ''' </summary>
    Private Sub SexoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SexoTextBox.TextChanged
        Try
            If SexoTextBox.Text = "M" Then
                SexoTextBox.ForeColor = Color.Green
            End If
            If SexoTextBox.Text = "H" Then
                SexoTextBox.ForeColor = Color.Peru
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Setting "M" from the menu raises TextChanged, which turns it green. No KeyPress fires for
    ''' this, so the flag is raised here.
    ''' </summary>
    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        SexoTextBox.Text = "M"
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Sexo_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sexo.Opening

    End Sub
End Class
