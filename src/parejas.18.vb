' Date-picking and image-viewing handlers for a form. Double-clicking either new-pair date box
' opens the shared Calendario form next to the pointer. The calendar starts on that box's date, or
' on today, and the handler writes a box-specific code into Calendario's controlfechacalendario
' field. Clicking one of the three date boxes highlights it in pale green and shows its date, or
' the span from the previous date, on AxMonthView1. Two menu items save their checked state in the
' registry. Other controls open the genotipos or visorsolo forms, and every error is discarded
' with Err.Clear or On Error Resume Next.
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    Private Sub _1nuevoPar200TextBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _1nuevoPar200TextBox.MouseDoubleClick
        Try
            If Not IsDate(_1nuevoPar200TextBox.Text.ToString) Then
                Calendario.AxMonthView1.Value = Today
            Else
                ' Only text that is a date reaches CDate; empty or other text opens the calendar
                ' on today.
                Calendario.AxMonthView1.Value = CDate(_1nuevoPar200TextBox.Text)
            End If

            ' The calendar's top edge goes at the pointer and its right edge at the pointer's X.
            ' For example, with the pointer at x 900 and a calendar 250 wide, Left becomes 650.
            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X - Calendario.Width
            Calendario.Show()
            Calendario.BringToFront()
            ' This is written after Show and BringToFront. Each date box writes its own value
            ' here: 14 for this box, 15 for the second.
            Calendario.controlfechacalendario.Text = "14"
        Catch ex As Exception
            ' Any failure, including one inside Calendario, is discarded, so the calendar may be
            ' left partly positioned.
            Err.Clear()
        End Try
    End Sub

    Private Sub _1nuevoPar200TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _1nuevoPar200TextBox.TextChanged

    End Sub


    Private Sub _2nuevoPar200TextBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _2nuevoPar200TextBox.MouseDoubleClick
        Try
            If Not IsDate(_2nuevoPar200TextBox.Text.ToString) Then
                Calendario.AxMonthView1.Value = Today
            Else
                Calendario.AxMonthView1.Value = CDate(_2nuevoPar200TextBox.Text)
            End If

            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X - Calendario.Width
            Calendario.Show()
            Calendario.BringToFront()
            ' Same placement as the first box; only the value written here differs.
            Calendario.controlfechacalendario.Text = "15"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub _2nuevoPar200TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _2nuevoPar200TextBox.TextChanged

    End Sub

    Private Sub FechaNacerTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaNacerTextBox.Click
        Try
            FechaNacerTextBox.BackColor = Color.PaleGreen
            FechaAnillarTextBox1.BackColor = Color.White
            FechaSalirTextBox1.BackColor = Color.White
            ' Nothing checks the text first, so empty or non-date text makes CDate throw. The
            ' catch then leaves the month view on its previous value, but the highlight colours
            ' have already changed.
            AxMonthView1.Value = CDate(FechaNacerTextBox.Text)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FechaNacerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaNacerTextBox.TextChanged
    End Sub


    Private Sub Tratafecha3TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FechaAnillarTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaAnillarTextBox1.Click
        Try
            FechaNacerTextBox.BackColor = Color.White
            FechaAnillarTextBox1.BackColor = Color.PaleGreen
            FechaSalirTextBox1.BackColor = Color.White
            ' The selection runs from the birth date to the ringing date. If the ringing text
            ' fails to convert, SelStart has already moved while SelEnd keeps its old value.
            AxMonthView1.SelStart = CDate(FechaNacerTextBox.Text)
            AxMonthView1.SelEnd = CDate(FechaAnillarTextBox1.Text)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FechaAnillarTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaAnillarTextBox1.TextChanged

    End Sub

    Private Sub FechaSalirTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaSalirTextBox1.Click

        Try
            FechaNacerTextBox.BackColor = Color.White
            FechaAnillarTextBox1.BackColor = Color.White
            FechaSalirTextBox1.BackColor = Color.PaleGreen
            ' Same pattern one step later, selecting from the ringing date to the leaving date.
            AxMonthView1.SelStart = CDate(FechaAnillarTextBox1.Text)
            AxMonthView1.SelEnd = CDate(FechaSalirTextBox1.Text)
        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub

    Private Sub FechaSalirTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaSalirTextBox1.TextChanged

    End Sub

    Private Sub AxMonthView1_DateClick(ByVal sender As System.Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles AxMonthView1.DateClick

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'guarda configuracion 
        Me.OToolStripMenuItem.ShowDropDown()
        ' After the options dropdown is reopened, the checked state is stored under
        ' ponedatogestacion as the text True or False.
        SaveSetting("MyApp", "FormSettings", "ponedatogestacion", CStr(Me.ToolStripMenuItem2.Checked))

        If Form1.ActivaSonido.Checked Then
            Try
                ' The sound plays only when sound is enabled on Form1. Background mode returns at
                ' once, and a missing wave file is caught and ignored.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click

            genotipos.Show()
            genotipos.BringToFront()
            ' The value 5 is written into genotipos after it is shown.
            genotipos.TextBox1.Text = "5"

    End Sub


    Private Sub NodrizanombreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NodrizanombreTextBox.TextChanged
        On Error Resume Next
        ' Each change to the name builds a new path, so the box tries to load a matching jpg on
        ' every keystroke. A name with no file leaves the picture box without that image.
        PictureBox4.ImageLocation = Application.StartupPath + "\Resource\genotipos\" + NodrizanombreTextBox.Text + ".jpg"
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

    End Sub

    Private Sub PictureBox4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDoubleClick
        ' RowCount compared with Nothing means a count of zero, so with no rows in
        ' CriasDataGridView nothing opens.
        If CriasDataGridView.RowCount = Nothing Then Exit Sub
        Try

            ' Skips the viewer when no image is loaded or the box is showing its error image.
            If PictureBox4.Image Is Nothing OrElse PictureBox4.Image Is PictureBox4.ErrorImage Then Exit Sub
            visorsolo.PictureBox1.Image = PictureBox4.Image

            visorsolo.Show()
            visorsolo.BringToFront()
            ' The title carries the pixel size; a 640 by 480 picture reads Ancho: 640 - Alto: 480.
            visorsolo.Text = "CuniCria      Imagen Ancho: " + visorsolo.PictureBox1.Image.Width.ToString + "  -  Alto: " + visorsolo.PictureBox1.Image.Height.ToString
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'guarda configuracion 
        Me.OToolStripMenuItem.ShowDropDown()
        ' Same save pattern as the other option item, stored under usanombrepreja.
        SaveSetting("MyApp", "FormSettings", "usanombrepreja", CStr(Me.ToolStripMenuItem3.Checked))

    End Sub

    Private Sub NodrizasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles NodrizasDataGridView.CellContentClick

    End Sub

    Private Sub Label65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label65.Click
        On Error Resume Next
        ' Clicking the label empties TextBox41.
        TextBox41.Text = ""
    End Sub

 End Class
