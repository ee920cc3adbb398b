' Date-range filtering, running totals and tab switching for a form whose tabs show Gastos and
' Ventas rows of one dataset. Picking a preset in the range combo box fills the two date pickers,
' filters the active tab's binding source to that range, and sums one amount column of the visible
' rows into the toolbar and the status bar. Switching tabs points the shared navigator at the
' active list. If edits are pending, it also writes the list just left back to the database and
' refills it. A third tab disables the shared range controls and computes its own year-to-date
' range, and the chosen tab index is stored with SaveSetting.
Imports System
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Threading.Thread
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.Color
Imports System.Security
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Environment.SpecialFolder
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tab 0 works on Gastos and sums column 5, tab 1 works on Ventas and sums column 8, and any
    ''' other tab index does nothing. At most one preset matches. Each range preset leaves the start
    ''' in DateTimePicker1 and the end in DateTimePicker2, and the block after the presets turns
    ''' those two dates into the filter. Combo text that matches no preset still reaches that block
    ''' with whatever dates the pickers already hold.
    ''' </summary>
    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        If TabControl1.SelectedIndex = "0" Then
            If ToolStripComboBox2.Text = "Todas las fechas" Then
                ' Clearing the filter shows every row again. No sum is computed for the full list,
                ' so the total shows a fixed zero and a question mark.
                Me.GastosBindingSource.RemoveFilter()
                Me.GastosBindingSource.RemoveSort()
                ToolStripTextBox1.Text = "0,00"
                ToolStripStatusLabel6.Text = "Total seleccionado: ?"
            End If
            If ToolStripComboBox2.Text = "Lo que va de año" Then
                ' AxMonthView1 serves as a scratch date: setting it to today and then forcing
                ' month 1 and day 1 yields January 1 of the current year.
                AxMonthView1.Value = Today
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Año pasado" Then
                AxMonthView1.Value = Today
                ' Stepping the year back before setting month and day gives January 1 of last year
                ' as the start. Reusing the same control with month 12 and day 31 then gives
                ' December 31 of that year as the end.
                AxMonthView1.Year = AxMonthView1.Year - 1
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker1.Value = AxMonthView1.Value
                AxMonthView1.Month = 12
                AxMonthView1.Day = 31
                DateTimePicker2.Value = AxMonthView1.Value
            End If
            If ToolStripComboBox2.Text = "Dos años anteriores" Then
                Dim nuevaFecha As String
                ' DateAdd counts back from the current moment, so the start is the same calendar
                ' day two years ago and the range runs through today.
                nuevaFecha = DateAdd("yyyy", -2, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Tres años anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("yyyy", -3, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Cuatro años anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("yyyy", -4, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Lo que va de mes" Then
                AxMonthView1.Value = Today
                ' Day 1 of today's month is the start, and the control is set back to today before
                ' the end date is read.
                AxMonthView1.Day = 1
                DateTimePicker1.Value = AxMonthView1.Value
                AxMonthView1.Value = Today
                DateTimePicker2.Value = AxMonthView1.Value
            End If
            If ToolStripComboBox2.Text = "Mes pasado" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -1, Now)

                Dim Now1, Now2 As Date
                ' Day 0 of the following month is the last day of the target month. From a date in
                ' March, DateAdd gives February, DateSerial(year, 2, 1) is February 1 and
                ' DateSerial(year, 3, 0) is the last day of February, 28 or 29. In January the
                ' target is December, and month 13 rolls into the next year, so day 0 gives
                ' December 31.
                Now1 = DateSerial(Year(nuevaFecha), Month(nuevaFecha) + 0, 1)
                Now2 = DateSerial(Year(nuevaFecha), Month(nuevaFecha) + 1, 0)

                DateTimePicker1.Value = Now1
                DateTimePicker2.Value = Now2
            End If
            If ToolStripComboBox2.Text = "Ultimos 3 meses" Then
                Dim nuevaFecha As String
                ' Month steps keep the day number where it exists and clamp to the month's last
                ' day otherwise, so three months before May 31 is February 28 or 29.
                nuevaFecha = DateAdd("m", -3, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Ultimos 6 meses" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -6, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Ultimos 9 meses" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -9, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Una semana anterior" Then
                Dim nuevaFecha As String
                ' The "ww" interval steps back whole weeks of seven days from now.
                nuevaFecha = DateAdd("ww", -1, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Dos semanas anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("ww", -2, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Tres semanas anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("ww", -3, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If


            ' Runs for every preset except the full list, including combo text that matched none
            ' of the branches above.
            If ToolStripComboBox2.Text <> "Todas las fechas" Then
                ' Column 1 gets a light blue background while a range filter is set.
                GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Drawing.Color.LightBlue
                ' From here on, an error anywhere later in the procedure is skipped and execution
                ' continues with the next statement, so a failing filter assignment or cell read
                ' does not stop the total from being shown.
                On Error Resume Next
                ' The invariant culture and the M/dd/yyyy pattern inside # marks give the
                ' month-first date literal that the filter expression reads, whatever the user's
                ' regional settings. The pattern drops the time of day, so a Fecha later than
                ' midnight on the end date falls outside the range.
                Me.GastosBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker1.Value, DateTimePicker2.Value)

                ' Decimal keeps the cents exact even when totals reach the hundreds of thousands.
                Dim total, totalformato As Decimal

                Dim row As DataGridViewRow
                ' The grid shows only rows that pass the new filter, so the loop sums just the
                ' selected range. Val turns each amount cell into a number, and text with no
                ' leading digits counts as zero.
                For Each row In GastosDataGridView.Rows
                    On Error Resume Next
                    total += Val(row.Cells(5).Value)
                Next

                totalformato = total

                ' When the currency option on Form1 is ticked, its currency text is appended to
                ' the figure. The #,#0.00 pattern groups thousands and always shows two decimals,
                ' using separators from the current culture: a sum of 1234.5 prints as 1.234,50
                ' under a Spanish culture.
                If Form1.UsuarFmoneda.Checked = True Then
                    ToolStripTextBox1.Text = Strings.Format(totalformato, "#,#0.00") & " " & Form1.TextBox12.Text
                    ToolStripStatusLabel6.Text = "Total seleccionado: " & Strings.Format(totalformato, "#,#0.00") & " " & Form1.TextBox12.Text
                Else
                    ToolStripTextBox1.Text = Strings.Format(totalformato, "#,#0.00")
                    ToolStripStatusLabel6.Text = "Total seleccionado: " & Strings.Format(totalformato, "#,#0.00")
                End If

            End If

        End If
        ' Same flow as the Gastos tab, with VentasBindingSource filtered, column 2 tinted and the
        ' amount read from column 8.
        If TabControl1.SelectedIndex = "1" Then
            If ToolStripComboBox2.Text = "Todas las fechas" Then
                Me.VentasBindingSource.RemoveFilter()
                Me.VentasBindingSource.RemoveSort()
                ToolStripTextBox1.Text = "0,00"
                ToolStripStatusLabel6.Text = "Total seleccionado: ?"
            End If
            If ToolStripComboBox2.Text = "Lo que va de año" Then
                AxMonthView1.Value = Today
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Año pasado" Then
                AxMonthView1.Value = Today
                AxMonthView1.Year = AxMonthView1.Year - 1
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker1.Value = AxMonthView1.Value
                AxMonthView1.Month = 12
                AxMonthView1.Day = 31
                DateTimePicker2.Value = AxMonthView1.Value
            End If
            If ToolStripComboBox2.Text = "Dos años anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("yyyy", -2, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Tres años anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("yyyy", -3, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Cuatro años anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("yyyy", -4, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Lo que va de mes" Then
                AxMonthView1.Value = Today
                AxMonthView1.Day = 1
                DateTimePicker1.Value = AxMonthView1.Value
                AxMonthView1.Value = Today
                DateTimePicker2.Value = AxMonthView1.Value
            End If
            If ToolStripComboBox2.Text = "Mes pasado" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -1, Now)

                Dim Now1, Now2 As Date
                Now1 = DateSerial(Year(nuevaFecha), Month(nuevaFecha) + 0, 1)
                Now2 = DateSerial(Year(nuevaFecha), Month(nuevaFecha) + 1, 0)

                DateTimePicker1.Value = Now1
                DateTimePicker2.Value = Now2
            End If
            If ToolStripComboBox2.Text = "Ultimos 3 meses" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -3, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Ultimos 6 meses" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -6, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Ultimos 9 meses" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("m", -9, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Una semana anterior" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("ww", -1, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Dos semanas anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("ww", -2, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If
            If ToolStripComboBox2.Text = "Tres semanas anteriores" Then
                Dim nuevaFecha As String
                nuevaFecha = DateAdd("ww", -3, Now)
                AxMonthView1.Value = nuevaFecha
                DateTimePicker1.Value = AxMonthView1.Value
                DateTimePicker2.Value = Today
            End If


            If ToolStripComboBox2.Text <> "Todas las fechas" Then
                VentasDataGridView.Columns(2).DefaultCellStyle.BackColor = Drawing.Color.LightBlue
                On Error Resume Next
                Me.VentasBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker1.Value, DateTimePicker2.Value)

                Dim total, totalformato As Decimal

                Dim row As DataGridViewRow
                For Each row In VentasDataGridView.Rows
                    On Error Resume Next
                    total += Val(row.Cells(8).Value)
                Next


                totalformato = total

                If Form1.UsuarFmoneda.Checked = True Then
                    ToolStripTextBox1.Text = Strings.Format(totalformato, "#,#0.00") & " " & Form1.TextBox12.Text
                    ToolStripStatusLabel6.Text = "Total seleccionado: " & Strings.Format(totalformato, "#,#0.00") & " " & Form1.TextBox12.Text
                Else
                    ToolStripTextBox1.Text = Strings.Format(totalformato, "#,#0.00")
                    ToolStripStatusLabel6.Text = "Total seleccionado: " & Strings.Format(totalformato, "#,#0.00")
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' One navigator, one menu and one pair of date pickers are shared by both grid tabs. Tabs 0
    ''' and 1 point the navigator at their own list and show their own button and menu item, while
    ''' tab 2 disables these controls until a grid tab is chosen again. An enabled ToolStripButton21
    ''' marks unsaved edits, and while it is enabled the list just left is saved and reloaded.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        If TabControl1.SelectedIndex = "0" Then
            ' Only tab 2 disables these controls, and it disables them all together, so testing
            ' the navigator alone tells whether they need enabling again.
            If GastosBindingNavigator.Enabled = False Then
                GastosBindingNavigator.Enabled = True
                MenuStrip1.Enabled = True
                DateTimePicker1.Enabled = True
                DateTimePicker2.Enabled = True
                Button1.Enabled = True
            End If
            ' Assigning the navigator's BindingSource makes its buttons and position counter act
            ' on the Gastos list.
            Me.GastosBindingNavigator.BindingSource = Me.GastosBindingSource
            ToolStripButton2.Visible = True
            ToolStripButton2axs.Visible = False
            SexoToolStripMenuItem.Visible = True
            SexoToolStripMenuItemasd.Visible = False

            ' Calling the grid's current-cell handler directly refreshes whatever that handler
            ' shows for the tab now in view.
            GastosDataGridView_CurrentCellChanged(sender, e)

            ToolStripStatusLabel6.Text = "Tatal seleccionado"
            If ToolStripButton21.Enabled = True Then
                ' The position of the list just left gives the grid row index. It
                ' is captured before Fill rebinds the grid, and the same row is reselected
                ' afterwards.
                Dim rowpositionx As String = Me.VentasBindingSource.Position
                ' ValidateChildren and EndEdit commit any edit still open in a cell or in the
                ' binding source, so Update sees it before Fill reloads the table.
                Me.ValidateChildren()
                Me.VentasBindingSource.EndEdit()
                Me.VentasTableAdapter.Update(Me.AviCDatosDataSet.Ventas)
                Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
                ToolStripButton21.Enabled = False
                ToolStripStatusLabel5.Text = "Sin cambios"
                ToolStripStatusLabel5.Enabled = False
                ' If the saved index is past the end after the reload, or is -1 for an empty list,
                ' the row lookups fail and are skipped.
                On Error Resume Next
                Me.VentasDataGridView.Rows(rowpositionx).Selected = True
                ' Making a cell of that row current also scrolls the grid to it.
                Me.VentasDataGridView.CurrentCell = Me.VentasDataGridView.Rows(rowpositionx).Cells(3)
            End If
        End If

        If TabControl1.SelectedIndex = "1" Then
            If GastosBindingNavigator.Enabled = False Then
                GastosBindingNavigator.Enabled = True
                MenuStrip1.Enabled = True
                DateTimePicker1.Enabled = True
                DateTimePicker2.Enabled = True
                Button1.Enabled = True
            End If
            Me.GastosBindingNavigator.BindingSource = Me.VentasBindingSource
            ToolStripButton2.Visible = False
            ToolStripButton2axs.Visible = True
            SexoToolStripMenuItem.Visible = False
            SexoToolStripMenuItemasd.Visible = True

            VentasDataGridView_CurrentCellChanged(sender, e)

            ToolStripStatusLabel6.Text = "Tatal seleccionado"

            ' Column 7 colors are set per cell, so they are applied again each time the Ventas tab
            ' is shown.
            colorporsexo()

            If ToolStripButton21.Enabled = True Then
                ' Leaving Gastos saves through TableAdapterManager.UpdateAll, which writes every
                ' changed table in the dataset, not just Gastos.
                Dim rowpositionx As String = Me.GastosBindingSource.Position
                Me.Validate()
                Me.GastosBindingSource.EndEdit()

                On Error Resume Next
                ' Clearing Err first means any nonzero number afterwards comes from UpdateAll
                ' alone. On failure the message is shown and the pending flag stays enabled, so
                ' the save is tried again on the next tab switch.
                Err.Clear()
                Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

                If Err.Number <> 0 Then
                    MsgBox(Err.Description)
                Else
                    ToolStripButton21.Enabled = False
                    ToolStripStatusLabel5.Text = "Sin cambios"
                    ToolStripStatusLabel5.Enabled = False
                    ' Gastos is refilled only after a successful save, so rows that failed to save
                    ' stay in the grid with their edits.
                    Me.GastosTableAdapter.Fill(Me.AviCDatosDataSet.Gastos)
                    On Error Resume Next
                    Me.GastosDataGridView.Rows(rowpositionx).Selected = True
                    Me.GastosDataGridView.CurrentCell = Me.GastosDataGridView.Rows(rowpositionx).Cells(3)
                End If
            End If
        End If

        If TabControl1.SelectedIndex = "2" Then

            GastosBindingNavigator.Enabled = False
            MenuStrip1.Enabled = False
            DateTimePicker1.Enabled = False
            DateTimePicker2.Enabled = False
            Button1.Enabled = False

            ' With CheckBox1 unchecked, tab 2 sets its own pickers to January 1 of the current
            ' year through today and runs Button8_Click with that range. When CheckBox1 is
            ' checked, the previous range is kept and Button8_Click is not called.
            If CheckBox1.Checked = False Then
                AxMonthView1.Value = Today
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
                Button8_Click(sender, e)
            End If


        End If

        ' The index is written on every tab change, including changes made from code.
        SaveSetting("MyApp", "FormSettings", "pestañagastoventax", TabControl1.SelectedIndex)

    End Sub

    Function colorporsexo() As Integer
        Try
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            If row.Cells(7).Value.ToString = "M" Then
                row.Cells(7).Style.ForeColor = Green
            End If
            If row.Cells(7).Value.ToString = "H" Then
                row.Cells(7).Style.ForeColor = Peru
            End If
            If row.Cells(7).Value.ToString = "I" Then
                row.Cells(7).Style.ForeColor = MediumOrchid
            End If
        Next
        Catch ex As Exception
            Err.Clear()
        End Try
        Return 0
    End Function

    Private Sub gastos_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.RightToLeftChanged


    End Sub

End Class
