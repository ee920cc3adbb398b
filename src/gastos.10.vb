' Handles the sex menu items, the picture viewer, three picker label clicks and three toolbar
' filter boxes on a form whose grid is bound to VentasBindingSource. The sex menu items change
' SexoTextBox and flag unsaved changes by enabling ToolStripButton21 and ToolStripStatusLabel5.
' The picker handlers do nothing when the grid is empty; otherwise they show a shared form and
' write a code into one of its text boxes. Each filter box applies a prefix LIKE filter, re-sums
' column 8 over the grid rows into ToolStripTextBox1 and ToolStripStatusLabel6, adds Form1's
' currency text when Form1.UsuarFmoneda is checked, and then calls colorporsexo.
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the sex to "H" and raises the unsaved-changes signal (save button and status label
    ''' enabled) that the form uses for edits.
    ''' </summary>
    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        SexoTextBox.Text = "H"
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Clears the sex value to an empty string and raises the same unsaved-changes signal as the
    ''' "H" item.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        SexoTextBox.Text = ""
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub F_NacimientoLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If VentasDataGridView.RowCount = 0 Then Exit Sub
            ' An empty birth date opens the calendar at today. Otherwise the text is converted
            ' implicitly to a date; text that cannot be converted throws, the Catch swallows the
            ' error, and the calendar stays hidden.
            If FechanacimientoTextBox.Text.ToString = "" Then
                Calendario.AxMonthView1.Value = Today
            Else
                Calendario.AxMonthView1.Value = FechanacimientoTextBox.Text
            End If
            ' Puts the calendar's right edge at the cursor. For example, with the cursor at X 900
            ' and a 300-pixel-wide calendar, Left is 600.
            Calendario.Top = System.Windows.Forms.Control.MousePosition.Y
            Calendario.Left = System.Windows.Forms.Control.MousePosition.X - Calendario.Width
            Calendario.Show()
            Calendario.BringToFront()
            ' The code "19" is written after the calendar is shown and brought to front.
            Calendario.controlfechacalendario.Text = "19"
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick
        ' With no image, or only the error placeholder, a message is shown instead of opening the
        ' viewer.
        If PictureBox2.Image Is Nothing OrElse PictureBox2.Image Is PictureBox2.ErrorImage Then
            MsgBox("No existe imagen", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            visorsolo.PictureBox1.Image = PictureBox2.Image
            visorsolo.Show()
            visorsolo.BringToFront()
            ' The title shows the pixel size of the image passed to the viewer.
            visorsolo.Text = "CuniCria      Imagen Ancho: " & visorsolo.PictureBox1.Image.Width.ToString & "  -  Alto: " & visorsolo.PictureBox1.Image.Height.ToString
        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub
    Private Sub Nuevo300Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If VentasDataGridView.RowCount = 0 Then Exit Sub
        genotipos.Show()
        genotipos.BringToFront()
        ' The code "3" is written after genotipos is shown, unlike the Variedades handler, which
        ' writes its code before Show.
        genotipos.TextBox1.Text = "3"

    End Sub


    Private Sub VariedadLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If VentasDataGridView.RowCount = 0 Then Exit Sub
        Variedades.TextBox1.Text = "10"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub
    Private Sub ToolStripTextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.Click


    End Sub

    Private Sub ToolStripTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        ' On Error Resume Next carries on after any failing statement, so an invalid filter still
        ' lets the total and recolouring run.
        On Error Resume Next
        ' Doubling single quotes keeps the expression valid, and the trailing % makes this a
        ' prefix match: typing O'B gives Anilla LIKE 'O''B%'.
        VentasBindingSource.Filter = "Anilla LIKE '" & ToolStripTextBox4.Text.Replace("'", "''") & "%'"
        Dim Suma_pv As Decimal
        Dim fila As DataGridViewRow
        ' The loop runs after the filter is set, so only rows left in the grid are summed. Val
        ' reads the leading number of cell 8, and an empty or non-numeric cell adds 0.
        For Each fila In VentasDataGridView.Rows
            On Error Resume Next
            Suma_pv = Suma_pv + Val(fila.Cells(8).Value)
        Next

        ' "#,#0.00" gives two decimals with grouping: 1234.5 shows as 1,234.50, and the currency
        ' text is appended only when the Form1 option is checked.
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(Suma_pv, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Suma_pv, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(Suma_pv, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Suma_pv, "#,#0.00")
        End If

        ' colorporsexo runs last, after the grid holds the filtered rows.
        colorporsexo()
    End Sub

    Private Sub ToolStripTextBox4_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.Validated

    End Sub
    Private Sub ToolStripTextBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox6.Click

    End Sub

    Private Sub ToolStripTextBox6_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox6.TextChanged
        On Error Resume Next
        ' This works like the Anilla filter, but matches the prefix against criadorpropitario.
        VentasBindingSource.Filter = "criadorpropitario LIKE '" & ToolStripTextBox6.Text.Replace("'", "''") & "%'"

        Dim Suma_pv As Decimal
        Dim fila As DataGridViewRow
        For Each fila In VentasDataGridView.Rows
            On Error Resume Next
            Suma_pv = Suma_pv + Val(fila.Cells(8).Value)
        Next



        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(Suma_pv, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Suma_pv, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(Suma_pv, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Suma_pv, "#,#0.00")
        End If


        colorporsexo()
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        If VentasDataGridView.RowCount = 0 Then Exit Sub
        genotipos.Show()
        genotipos.BringToFront()
        ' This handler passes the code "4" to genotipos, where the label handler passes "3".
        genotipos.TextBox1.Text = "4"

    End Sub

    Private Sub ToolStripTextBox7_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox7.Click

    End Sub

    Private Sub ToolStripTextBox7_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox7.TextChanged
        On Error Resume Next
        ' This works like the Anilla filter, but matches the prefix against Nombre.
        VentasBindingSource.Filter = "Nombre LIKE '" & ToolStripTextBox7.Text.Replace("'", "''") & "%'"

        Dim Suma_pv As Decimal
        Dim fila As DataGridViewRow
        For Each fila In VentasDataGridView.Rows
            On Error Resume Next
            Suma_pv = Suma_pv + Val(fila.Cells(8).Value)
        Next


        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(Suma_pv, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Suma_pv, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(Suma_pv, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Suma_pv, "#,#0.00")
        End If


        colorporsexo()
    End Sub
End Class
