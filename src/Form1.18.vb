Option Strict Off
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        ' Reopening the context menu and its submenu keeps them on screen after the click.
        RegistroContext.Show()
        ToolStripMenuItem4.ShowDropDown()
        ' The Checked state at the moment of the click is stored as text ("True" or "False") under
        ' pasaavejaulax.
        SaveSetting("MyApp", "FormSettings", "pasaavejaulax", ToolStripMenuItem29.Checked)
    End Sub
    Private Sub ToolStripMenuItem29_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem29.MouseMove
        Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Same action as ToolStripMenuItem4.
    ''' </summary>
    Private Sub ToolStripMenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click
        ToolStripMenuItem4_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem63_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem63.MouseMove
        Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Same action as the filter button.
    ''' </summary>
    Private Sub ToolStripMenuItem67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem67.Click
        ToolStripButton16_Click(sender, e)
    End Sub
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        Try
            If PajarosDataGridView.CurrentCell.ColumnIndex = 0 Then
                ' Each branch filters on the field that sits at that grid column index. Columns 0
                ' to 9 must stay in this order, or a click filters the wrong field. Doubling
                ' single quotes keeps a value such as O'Neil from ending the filter literal. The
                ' trailing % makes this a prefix match: a cell holding 12 also shows rows with 12,
                ' 120 and 12B.
                PajarosBindingSource.Filter = "Criador LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                ' The photo is refreshed only when both menu options are checked. Tab 0 shows it
                ' in fotoAve and tab 6 in PictureBox3; on any other tab neither box changes. With
                ' Option Strict Off, "0" and "6" are converted to numbers for the comparison.
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        ' The path is read only after the new filter is set, so any update to
                        ' CantoTextBox that the filter causes has already happened.
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 1 Then
                PajarosBindingSource.Filter = "Jaula LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If


            If PajarosDataGridView.CurrentCell.ColumnIndex = 2 Then
                PajarosBindingSource.Filter = "Pajaro LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 3 Then
                PajarosBindingSource.Filter = "Anilla LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 4 Then
                PajarosBindingSource.Filter = "Año LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 5 Then
                PajarosBindingSource.Filter = "Sexo LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 6 Then
                PajarosBindingSource.Filter = "Variedad LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 7 Then
                PajarosBindingSource.Filter = "Estado LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            If PajarosDataGridView.CurrentCell.ColumnIndex = 8 Then
                ' Unlike the other columns, the price is matched exactly, with no trailing %. The
                ' quoted text is converted to the column's type by the filter expression, so 15
                ' matches only rows whose price equals 15.
                PajarosBindingSource.Filter = "PrecioCompra  =  '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "'"
                ' Only the price filter clears ToolStripMenuItem42, and only when
                ' ToolStripTextBox14 is empty.
                If ToolStripTextBox14.Text = "" Then
                    ToolStripMenuItem42.Text = ""
                End If
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If

            If PajarosDataGridView.CurrentCell.ColumnIndex = 9 Then
                PajarosBindingSource.Filter = "Padres LIKE '" & PajarosDataGridView.CurrentCell.Value.ToString.Replace("'", "''") & "%'"
                If Lgenecarpeta.Checked = True And ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            ' A new filter drops any cage ordering that was in effect.
            jaulaordenada = False
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripButton16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton16.MouseMove
        ayudas.Text = "Ver iguales a la celda seleccionada"
    End Sub


    Private Sub EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem.Click
        Try
            ' An empty path returns early, so Kill is never called with "". A missing or locked
            ' file raises an error, which is shown with its description and number.
            If CantoTextBox.Text.ToString = "" Then
                Return
            End If
            Kill(CantoTextBox.Text)
            fotoAve.ImageLocation = CantoTextBox.Text
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, vbInformation, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub OtrasAplicacionesGratisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' With an empty grid no preview is opened.
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para ello . . . CuniCria  " & Today, MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The image is captured before the preview opens, and the page handler draws this copy
        ' rather than reading PictureBox1.
        ImageToPrint2 = PictureBox1.Image
        ppd2.Document = pDoc2
        ppd2.WindowState = FormWindowState.Maximized
        ' A zoom of 1 shows the page at 100%.
        ppd2.PrintPreviewControl.Zoom = 1
        ppd2.Icon = Me.Icon
        ppd2.Text = "CuniCria"
        ' Reset to one copy on every preview, whatever was chosen the last time.
        pDoc2.PrinterSettings.Copies = 1
        ppd2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only one page is ever printed, because HasMorePages is never set. Coordinates are in
    ''' hundredths of an inch, so x = 60 is 0.6 inch from the left edge of the page.
    ''' </summary>
    Private Sub pDoc2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc2.PrintPage

        Dim avinombrex As String = GetSetting("MyApp", "FormSettings", "NombreAviariox", "")
        Dim avilocalidad As String = GetSetting("MyApp", "FormSettings", "avinombrex", "")
        Dim avidire As String = GetSetting("MyApp", "FormSettings", "avilocalidadx", "") & "   " & GetSetting("MyApp", "FormSettings", "avicodpostalx", "")
        Dim avidire2 As String = GetSetting("MyApp", "FormSettings", "aviprovinciax", "") & "   " & GetSetting("MyApp", "FormSettings", "avipaisx", "")
        Dim avinif As String = "ID:" & GetSetting("MyApp", "FormSettings", "avinifx", "") & "   Tfno: " & GetSetting("MyApp", "FormSettings", "avitelefonox", "")

        Dim drawFormat As New StringFormat(StringFormatFlags.NoClip)
        ' This copies NoClip from drawFormat, then adds right and vertical centering. Amounts
        ' drawn into a cell rectangle therefore sit against its right border, halfway down.
        Dim rightJustify As New StringFormat(drawFormat)
        rightJustify.LineAlignment = StringAlignment.Center
        rightJustify.Alignment = StringAlignment.Far
        Dim cutPen As New Pen(Label55.BackColor, 1.0F)
        cutPen.DashStyle = Drawing2D.DashStyle.Dash


        Try
            Dim pensa As New Pen(Color.Black, 0.5)
            Dim brocha As New SolidBrush(Color.Black)

            e.Graphics.DrawString(avinombrex, New Font("Arial", 12, FontStyle.Bold), brocha, 60, 70)
            e.Graphics.DrawString(avilocalidad, New Font("Arial", 10, FontStyle.Regular), brocha, 60, 90)
            e.Graphics.DrawString(avidire, New Font("Arial", 10, FontStyle.Regular), brocha, 60, 110)
            e.Graphics.DrawString(avidire2, New Font("Arial", 10, FontStyle.Regular), brocha, 60, 130)
            e.Graphics.DrawString(avinif, New Font("Arial", 10, FontStyle.Regular), brocha, 60, 150)
            e.Graphics.DrawString("Fecha: ", New Font("Arial", 10, FontStyle.Regular), brocha, 600, 70)
            e.Graphics.DrawRectangle(pensa, New Rectangle(590, 68, 170, 20))     'el 68 baja, el 70 sube
            e.Graphics.DrawString(TextBox25.Text, New Font("Arial", 10, FontStyle.Regular), brocha, 690, 70)

            e.Graphics.DrawString("Cliente:", New Font("Arial", 10, FontStyle.Bold), brocha, 60, 220)
            e.Graphics.DrawString(TextBox26.Text, New Font("Arial", 10, FontStyle.Regular), brocha, 140, 220)

            e.Graphics.DrawString("UDs", New Font("Arial", 10, FontStyle.Bold), brocha, 65, 360)
            e.Graphics.DrawString("Concepto", New Font("Arial", 10, FontStyle.Bold), brocha, 200, 360)
            e.Graphics.DrawString("Precio", New Font("Arial", 10, FontStyle.Bold), brocha, 620, 360)
            e.Graphics.DrawString("Importe", New Font("Arial", 10, FontStyle.Bold), brocha, 700, 360)

            ' The header cells share edges: 60+45 = 105, 105+500 = 605, 605+80 = 685, 685+80 =
            ' 765. Changing one width means shifting every cell to its right.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(60, 358, 45, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(105, 358, 500, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(605, 358, 80, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(685, 358, 80, 20))

            e.Graphics.DrawRectangle(pensa, New Rectangle(105, 378, 500, 20))
            e.Graphics.DrawString(TextBox27.Text, New Font("Arial", 10, FontStyle.Regular), brocha, 110, 380)

            ' The data row starts at y = 378, which is 358 plus the 20 height of the header row.
            ' It reuses the header's x positions and widths, so the columns line up.
            Dim rect1 As New Rectangle(New Point(60, 378), New Size(45, 20)), _
            rect2 As New Rectangle(New Point(605, 378), New Size(80, 20)), _
            rect3 As New Rectangle(New Point(685, 378), New Size(80, 20))

            e.Graphics.DrawRectangle(pensa, rect1)
            e.Graphics.DrawString(TextBox9.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rect1, rightJustify)

            e.Graphics.DrawRectangle(pensa, rect2)
            e.Graphics.DrawString(TextBox24.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rect2, rightJustify)

            e.Graphics.DrawRectangle(pensa, rect3)
            e.Graphics.DrawString(TextBox11.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rect3, rightJustify)

            Dim rect4 As New Rectangle(New Point(665, 420), New Size(100, 20))
            e.Graphics.DrawString("Iva", New Font("Arial", 10, FontStyle.Bold), brocha, 582, 423)
            e.Graphics.DrawRectangle(pensa, rect4)
            ' " %" is appended here, so TextBox23 is printed as a rate.
            e.Graphics.DrawString(TextBox23.Text & " %", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rect4, rightJustify)

            ' This box starts at 440, which is 420 plus the 20 height of the Iva box, so the two
            ' boxes touch.
            Dim rect5 As New Rectangle(New Point(665, 440), New Size(100, 20))
            e.Graphics.DrawString("TOTAL:", New Font("Arial", 10, FontStyle.Bold), brocha, 582, 443)
            e.Graphics.DrawRectangle(Pens.Black, rect5)
            e.Graphics.DrawString(TextBox8.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rect5, rightJustify)

            e.Graphics.DrawString("Empresa", New Font("Arial", 8, FontStyle.Regular), brocha, 160, 490)
            e.Graphics.DrawString("Cliente", New Font("Arial", 8, FontStyle.Regular), brocha, 580, 490)

            ' The 25×25 image spans y 563 to 588, so the dashed cut line at 575 runs through its
            ' middle, across x 10 to 810. The line colour follows Label55.BackColor. If
            ' PictureBox1 had no image when the preview opened, only the line is drawn.
            If CheckBox6.Checked = True Then
                If ImageToPrint2 IsNot Nothing Then e.Graphics.DrawImage(ImageToPrint2, 20, 563, 25, 25)
                e.Graphics.DrawLine(cutPen, 10, 575, 810, 575)
            End If


        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, vbCritical, "Error . . . ")
            Err.Clear()
        End Try

    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        ' BringToFront raises the window even if it was already open behind this form.
        facturas.Show()
        facturas.BringToFront()
    End Sub


    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        ' Set before Show, so the value is already in place when the clients window opens.
        Clientes.Controlclientes.Text = "4"
        Clientes.Show()
        Clientes.BringToFront()
    End Sub
    Private Sub ToolStripButton18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton18.MouseMove
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Stores the default client in the VB registry settings under MyApp\FormSettings. The key
    ''' names must stay the same as the ones read back in ToolStripButton22_Click_1.
    ''' </summary>
    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        SaveSetting("MyApp", "FormSettings", "dotoclientex", TextBox31.Text)
        SaveSetting("MyApp", "FormSettings", "dotodireccionx", TextBox32.Text)
        SaveSetting("MyApp", "FormSettings", "dotominicipiox", TextBox34.Text)
        SaveSetting("MyApp", "FormSettings", "dotolocalidadx", TextBox35.Text)
        SaveSetting("MyApp", "FormSettings", "dototelefonox", TextBox37.Text)

        SaveSetting("MyApp", "FormSettings", "dotonifx", TextBox38.Text)
        SaveSetting("MyApp", "FormSettings", "correoclix", TextBox39.Text)
        SaveSetting("MyApp", "FormSettings", "webclientex", TextBox40.Text)
    End Sub
    Private Sub ToolStripButton19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton19.MouseMove
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Each box's current text is passed as the default value. A key that was never saved therefore
    ''' leaves its box unchanged instead of blanking it.
    ''' </summary>
    Private Sub ToolStripButton22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton22.Click

        TextBox31.Text = GetSetting("MyApp", "FormSettings", "dotoclientex", TextBox31.Text)
        TextBox32.Text = GetSetting("MyApp", "FormSettings", "dotodireccionx", TextBox32.Text)
        TextBox34.Text = GetSetting("MyApp", "FormSettings", "dotominicipiox", TextBox34.Text)
        TextBox35.Text = GetSetting("MyApp", "FormSettings", "dotolocalidadx", TextBox35.Text)
        TextBox37.Text = GetSetting("MyApp", "FormSettings", "dototelefonox", TextBox37.Text)

        TextBox38.Text = GetSetting("MyApp", "FormSettings", "dotonifx", TextBox38.Text)
        TextBox39.Text = GetSetting("MyApp", "FormSettings", "correoclix", TextBox39.Text)
        TextBox40.Text = GetSetting("MyApp", "FormSettings", "webclientex", TextBox40.Text)

    End Sub
    Private Sub ToolStripButton22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton22.MouseMove
        Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' This clears only the boxes. The saved defaults stay in the registry and can still be
    ''' restored.
    ''' </summary>
    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click
        TextBox31.Text = ""
        TextBox32.Text = ""
        TextBox34.Text = ""
        TextBox35.Text = ""
        TextBox37.Text = ""
        TextBox38.Text = ""
        TextBox39.Text = ""
        TextBox40.Text = ""
    End Sub
    Private Sub ToolStripButton20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton20.MouseMove
        Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' Same preview setup as Button15, but with no empty-grid check. PictureBox6's image is taken
    ''' at click time.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ImageToPrint = PictureBox6.Image
        ppd3.Document = pDoc3
        ppd3.WindowState = FormWindowState.Maximized
        ppd3.PrintPreviewControl.Zoom = 1
        ppd3.Icon = Me.Icon
        ppd3.Text = "CuniCria"
        pDoc3.PrinterSettings.Copies = 1
        ppd3.ShowDialog()

    End Sub

End Class
