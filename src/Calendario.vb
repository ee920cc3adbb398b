''' <summary>
''' Lets the user pick a day on a month calendar and writes it into a field on another open form
''' (parejas, Form1, facturas, Bajas or gastos). The target is chosen by the text of
''' controlfechacalendario, which the caller must set to one of "1" through "20" before showing this
''' form. On a double click, the matching branch copies AxMonthView1.Value into a text box or grid
''' cell. Most branches then validate the target form, end its binding edit and push the table
''' through its adapter, so the date is saved at once. Any exception is shown in a message box and
''' swallowed.
''' </summary>
Public Class Calendario

    ''' <summary>
    ''' Single clicks do nothing; a date is only taken on double click.
    ''' </summary>
    Private Sub AxMonthView1_DateClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles AxMonthView1.DateClick

    End Sub

    ''' <summary>
    ''' The codes are tested one after another with separate If blocks, not ElseIf, but the text can
    ''' equal only one code, so at most one branch runs. Me.Close does not leave the method. Codes
    ''' other than 1, 2, 6, 7, 8 and 9 leave the code in place, so the next double click repeats
    ''' that branch unless the caller sets a new code.
    ''' </summary>
    Private Sub AxMonthView1_DateDblClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateDblClickEvent) Handles AxMonthView1.DateDblClick
        Try

            If controlfechacalendario.Text = "1" Then
                parejas.ParejasDataGridView.CurrentRow.Cells(3).Value = AxMonthView1.Value
                parejas.ParejasDataGridView.RefreshEdit()
                parejas.FechaNacerTextBox.Text = AxMonthView1.Value
                Dim Dia As Date
                Dia = AxMonthView1.Value
                ' Derived dates are TextBox2 days and TextBox2 plus TextBox3 days after the picked
                ' date. For example, picking 10 March with TextBox2 "8" and TextBox3 "20" gives 18
                ' March and 7 April. Non-numeric text makes CDbl throw after the cell and
                ' FechaNacerTextBox are already set but before anything is saved.
                parejas.FechaAnillarTextBox1.Text = DateAdd(DateInterval.Day, CDbl(parejas.TextBox2.Text), Dia)
                parejas.FechaSalirTextBox1.Text = DateAdd(DateInterval.Day, CDbl(parejas.TextBox2.Text) + CDbl(parejas.TextBox3.Text), Dia)
                ' Validate commits the focused control's binding before EndEdit. Both the Parejas
                ' and the Puestas tables are then written back.
                parejas.Validate()
                parejas.ParejasBindingSource.EndEdit()
                parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)
                parejas.PuestasBindingSource.EndEdit()
                parejas.PuestasTableAdapter.Update(parejas.AviCDatosDataSet.Puestas)
                ' Resetting to "0" means a stray later double click matches no branch.
                controlfechacalendario.Text = "0"
                Me.Close()
            End If
            If controlfechacalendario.Text = "2" Then
                parejas.FechaTextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.TemporadaBindingSource.EndEdit()
                parejas.TemporadaTableAdapter.Update(parejas.AviCDatosDataSet.temporada)
                controlfechacalendario.Text = "0"
                Me.Close()
            End If
            If controlfechacalendario.Text = "3" Then
                Form1.FechaNacimientoTextBox.Text = AxMonthView1.Value
                Form1.Validate()
                Form1.PajarosBindingSource.EndEdit()
                Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
                Me.Close()
            End If
            If controlfechacalendario.Text = "4" Then
                ' Only rows whose column 3 cell is selected get the date; selected cells in other
                ' columns are ignored.
                For Each fila As DataGridViewRow In parejas.CriasDataGridView.Rows
                    If fila.Cells(3).Selected Then
                        fila.Cells(3).Value = AxMonthView1.Value
                    End If
                Next
                ' The grid values are changed before Form1's Button1 click handler and
                ' controbuenosymalos run, and the Crias table is saved only after both.
                Form1.Button1.PerformClick()
                parejas.controbuenosymalos()
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                Me.Close()
            End If
            If controlfechacalendario.Text = "5" Then
                ' Only selected column 1 cells in Puestas change, but the following loop writes
                ' the date into column 3 of every Crias row regardless of selection. Puestas is
                ' saved before Crias.
                For Each fila As DataGridViewRow In parejas.PuestasDataGridView.Rows
                    If fila.Cells(1).Selected Then
                        fila.Cells(1).Value = AxMonthView1.Value
                    End If
                Next
                For Each fila As DataGridViewRow In parejas.CriasDataGridView.Rows
                    fila.Cells(3).Value = AxMonthView1.Value
                Next
                parejas.Validate()
                parejas.PuestasBindingSource.EndEdit()
                parejas.PuestasTableAdapter.Update(parejas.AviCDatosDataSet.Puestas)
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                Me.Close()
            End If
            If controlfechacalendario.Text = "6" Then
                facturas.FechaTextBox.Text = AxMonthView1.Value
                ' The binding's WriteValue pushes the text into the data source directly, which is
                ' why Validate is not called here.
                facturas.FechaTextBox.DataBindings("Text").WriteValue()
                facturas.ConcursosBindingSource.EndEdit()
                facturas.ConcursosTableAdapter.Update(facturas.AviCDatosDataSet.Concursos)
                controlfechacalendario.Text = "0"
                Me.Close()
            End If
            If controlfechacalendario.Text = "7" Then
                Bajas.NodrizasDataGridView.EndEdit() ' Mono's double click left the cell editing: its editor would write its text over the date.
                ' Throws when the grid has no current row; the Catch then shows the error and the
                ' form stays open.
                Bajas.NodrizasDataGridView.CurrentRow.Cells(1).Value = AxMonthView1.Value
                Bajas.Validate()
                Bajas.NodrizasBindingSource.EndEdit()
                Bajas.NodrizasTableAdapter.Update(Bajas.AviCDatosDataSet.Nodrizas)
                controlfechacalendario.Text = "0"
                Me.Close()
            End If
            If controlfechacalendario.Text = "8" Then
                ' Codes 8 and 9 only set text and save nothing; the receiving form decides what to
                ' do with it.
                Form1.TextBox41.Text = AxMonthView1.Value
                controlfechacalendario.Text = "0"
                Me.Close()
            End If
            If controlfechacalendario.Text = "9" Then
                parejas.TextBox41.Text = AxMonthView1.Value
                controlfechacalendario.Text = "0"
                Me.Close()
            End If
            If controlfechacalendario.Text = "10" Then
                ' Codes 10 to 13 each fill one text box on parejas and save the Crias table.
                parejas.OvoscopioTextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                Me.Close()
            End If
            If controlfechacalendario.Text = "11" Then
                parejas.FechaAnillarTextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                Me.Close()
            End If
            If controlfechacalendario.Text = "12" Then
                parejas.FechaSalirTextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                Me.Close()
            End If
            If controlfechacalendario.Text = "13" Then
                parejas.Otrodatode_fechaTextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                Me.Close()
            End If
            If controlfechacalendario.Text = "14" Then
                ' Codes 14 and 15 save through the Parejas table instead.
                parejas._1nuevoPar200TextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.ParejasBindingSource.EndEdit()
                parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)
                Me.Close()
            End If
            If controlfechacalendario.Text = "15" Then
                parejas._2nuevoPar200TextBox.Text = AxMonthView1.Value
                parejas.Validate()
                parejas.ParejasBindingSource.EndEdit()
                parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)
                Me.Close()
            End If
            If controlfechacalendario.Text = "16" Then
                ' Codes 16 and 17 fill Form1 text boxes and save the Pajaros table, like code 3.
                Form1.FPadreAñoTextBox.Text = AxMonthView1.Value
                Form1.Validate()
                Form1.PajarosBindingSource.EndEdit()
                Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
                Me.Close()
            End If
            If controlfechacalendario.Text = "17" Then
                Form1.FMadreAñoTextBox.Text = AxMonthView1.Value
                Form1.Validate()
                Form1.PajarosBindingSource.EndEdit()
                Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
                Me.Close()
            End If
            If controlfechacalendario.Text = "18" Then
                ' Codes 18 and 19 do not save. They enable ToolStripButton21 and show the
                ' unsaved-changes status, leaving the save to the user.
                Bajas.Fecha2TextBox.Text = AxMonthView1.Value
                Bajas.ToolStripButton21.Enabled = True
                Bajas.ToolStripStatusLabel5.Enabled = True
                Bajas.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.Close()
            End If
            If controlfechacalendario.Text = "19" Then
                gastos.FechanacimientoTextBox.Text = AxMonthView1.Value
                gastos.ToolStripButton21.Enabled = True
                gastos.ToolStripStatusLabel5.Enabled = True
                gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.Close()
            End If
            If controlfechacalendario.Text = "20" Then
                ' Code 20 only sets the text and keeps the code unchanged.
                Form1.TextBox25.Text = AxMonthView1.Value
                Me.Close()
            End If
        Catch ex As Exception
            ' The message is built from the Err object that VB fills for the caught exception.
            ' Assignments made before the failing line stay on the target form, and Me.Close is
            ' skipped, so the user can pick again.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub AxMonthView1_MouseMoveEvent(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_MouseMoveEvent) Handles AxMonthView1.MouseMoveEvent
        ' This sets the cursor for the whole form, and nothing here restores it.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Calendario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

End Class
