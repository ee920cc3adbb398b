' Drives a picture viewer form: it loads picked files into ListBox1, walks the records of
' PajarosBindingSource, and shows each record's picture in FotoPictureBox. Form1.Lgenecarpeta
' picks the picture's source. When it is checked, the picture loads from the path in CantoTextBox.
' When it is unchecked, the box's Image property is bound to the "Foto" column. Most handlers
' first stop Timer1, Timer2 and Timer3 and swap in the stored images of Button10 and Button20,
' then play a sound only when Form1.ActivaSonido is checked. The fields cursorimage, Moviendose
' and PrimeraMovida carry a drag from MouseDown through MouseMove to MouseUp, and a double-click
' opens a full-screen view that a menu item closes.
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class Visor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one FileInfo per chosen file to ListBox1 and shows the last item in the list. The Try
    ''' block runs whether or not the dialog was accepted, so on cancel it only reselects the last
    ''' item already in the list. If the list is empty, the index becomes -1 and ImageLocation gets
    ''' an empty string.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim OpenfilDialog1 As New OpenFileDialog
        OpenfilDialog1.ValidateNames = True
        OpenfilDialog1.Title = "Seleccionar Filas"
        OpenfilDialog1.Multiselect = True
        If OpenfilDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim fNames As Object
            Dim fName As Object
            Dim Foto As FileInfo
            ' FileNames holds the full path of each selected file, and the late-bound For Each
            ' walks it one string at a time.
            fNames = OpenfilDialog1.FileNames

            For Each fName In fNames
                Foto = New FileInfo(fName)
                ' ListBox1 shows each FileInfo through its ToString, which returns the path it was
                ' built from, so ListBox1.Text can later serve as a file path.
                ListBox1.Items.Add(Foto)
            Next
            ' Removes any Image binding to the "Foto" column so that it can't overwrite the
            ' picture loaded from a file.
            FotoPictureBox.DataBindings.Clear()

        End If

        Try
            ' A running Timer1 is stopped and ToolStripButton1 gets Button20's image, the same
            ' reset the navigation handlers do.
            If Timer1.Enabled = True Then
                ToolStripButton1.Image = Button20.Image
                Timer1.Enabled = False

            End If

            FotoPictureBox.DataBindings.Clear()
            ' The newest file is last, so after adding 3 files to a list of 2 this selects index
            ' 4.
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            FotoPictureBox.ImageLocation = ListBox1.Text
            ' Size is shown only when the picture box actually holds an image after the location
            ' was set.
            If Not FotoPictureBox.Image Is Nothing Then
                Dim Tamaño As New FileInfo(ListBox1.Text)
                Dim TamañoMb As Double
                ' Bytes go to whole Kb with CInt rounding, then to Mb. For example, 2,621,440
                ' bytes gives 2560 Kb and 2.50 Mb, and 1,500 bytes gives 1 Kb and "0.00" Mb. The
                ' format always keeps one integer digit and two decimals.
                TamañoMb = CInt(Tamaño.Length / 1024) / 1024
                ToolStripStatusLabel3.Text = "Tamaño: " & Format(TamañoMb, "###,###,##0.00") & " Mb  -  " & CInt(Tamaño.Length / 1024).ToString & " Kb"

            End If
            If Form1.ActivaSonido.Checked = True Then
                ' Background mode returns at once, so the handler doesn't wait for the sound to
                ' finish.
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)

            End If
        Catch ex As Exception
            ' Any exception ends the handler with no message, and the status text stays as far as
            ' it got.
            Err.Clear()
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    ''' <summary>
    ''' Stops every timer, shows Label3, resets Button11 to Button10's image and goes back to the
    ''' first file in ListBox1. On an empty list it only reports that in the status bar.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click

        Try
            ToolStripButton1.Image = Button20.Image
            Timer1.Enabled = False
            Timer3.Enabled = False
            Label3.Visible = True

            If ListBox1.Items.Count = 0 Then
                ToolStripStatusLabel3.Text = "Lista de imagen vacía"
                Exit Sub
            End If

            FotoPictureBox.DataBindings.Clear()
            ' Selecting index 0 is safe here because the empty-list case has already exited.
            ListBox1.SelectedIndex = 0

            Button11.Image = Button10.Image
            Timer2.Enabled = False


            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same stop-and-reset as Button8 but leaves the ListBox1 selection where it is.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click

        Try
            ToolStripButton1.Image = Button20.Image
            Timer1.Enabled = False
            Timer3.Enabled = False
            Label3.Visible = True
            If ListBox1.Items.Count = 0 Then
                ToolStripStatusLabel3.Text = "Lista de imagen vacía"
                Exit Sub


            End If
            FotoPictureBox.DataBindings.Clear()

            Button11.Image = Button10.Image
            Timer2.Enabled = False


            If Form1.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Reverses the stopped state. Once the list is known to be non-empty, Timer2 and Timer3 are
    ''' enabled, Label3 is hidden and Button11 takes Button20's image. On an empty list the early
    ''' exit leaves every timer disabled.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click

        Try
            ToolStripButton1.Image = Button20.Image
            Timer1.Enabled = False
            ' Timer3 is switched off first so that an empty list leaves it off. It is switched
            ' back on only below.
            Timer3.Enabled = False
            Label3.Visible = True

            If ListBox1.Items.Count = 0 Then
                ToolStripStatusLabel3.Text = "Lista de imagen vacía"
                Exit Sub
            End If

            FotoPictureBox.DataBindings.Clear()

            Timer2.Enabled = True
            Timer3.Enabled = True
            Label3.Visible = False
            Button11.Image = Button20.Image

            ' In AutoSize mode the ToolStripButton10 handler runs as well, the same call the
            ' navigation handlers make after changing the picture.
            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)

            End If

            ' Sets a placeholder label in the status bar in place of the size text that Button6
            ' writes.
            ToolStripStatusLabel3.Text = "X Y - Mb / Kb)"

            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click

    End Sub

    ''' <summary>
    ''' In bound mode (Lgenecarpeta unchecked) tamañodeimagen() is called. The focus then moves to
    ''' TextBox1 only when a picture is loaded.
    ''' </summary>
    Private Sub FotoPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FotoPictureBox.Click

        If Form1.Lgenecarpeta.Checked = False Then
            tamañodeimagen()
        End If
        If FotoPictureBox.Image Is Nothing Then Exit Sub

        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Opens full screen: the form is maximized with no border, the surrounding controls are
    ''' hidden, and PictureBox1 is stretched over the form showing the current picture.
    ''' SalirDePantallaCompletaToolStripMenuItem_Click undoes each of these steps except the window
    ''' state.
    ''' </summary>
    Private Sub FotoPictureBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FotoPictureBox.DoubleClick
        Try
            If FotoPictureBox.Image Is Nothing Then Exit Sub
            If Me.WindowState <> Windows.Forms.FormWindowState.Maximized Then Me.WindowState = FormWindowState.Maximized

            Me.FormBorderStyle = FormBorderStyle.None
            GroupBox1.Visible = False
            GroupBox2.Visible = False
            GroupBox3.Visible = False
            NumericUpDown2.Visible = False
            Label3.Visible = False
            Label2.Visible = False
            TextBox1.Visible = False
            PajarosBindingNavigator.Visible = False
            StatusStrip1.Visible = False
            PictureBox1.Visible = True
            ' Me.Top and Me.Left are the form's screen coordinates, and here they are applied as
            ' PictureBox1's position inside the form.
            PictureBox1.Top = Me.Top
            PictureBox1.Left = Me.Left
            PictureBox1.Width = Me.Width
            PictureBox1.Height = Me.Height
            ' Assigns the same Image object, not a copy, so an in-place change to
            ' PictureBox1.Image also changes the picture in FotoPictureBox.
            PictureBox1.Image = FotoPictureBox.Image


        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub

    Private Sub FotoPictureBox_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles FotoPictureBox.Layout

    End Sub

    ''' <summary>
    ''' Runs when a picture load finishes. In AutoSize mode it centres the picture over Panel1. In
    ''' file mode it also shows the picture's size and the size of a file written from it.
    ''' </summary>
    Private Sub FotoPictureBox_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles FotoPictureBox.LoadCompleted
        Dim anchoimagen As String
        Dim altoimagen As String
        Dim cargarimagen As Image
        Dim tamañodeimagen As Double
        Dim tamañodearchivo As FileInfo
        Try


            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ' Resets the position to 0 before subtracting half the overflow, so repeated loads
                ' don't add up offsets.
                FotoPictureBox.Top = 0
                FotoPictureBox.Left = 0
                ' The names are swapped (ancho holds the height), but the pairing stays
                ' consistent. For a picture 1200 high and 1600 wide in a panel 600 high and 800
                ' wide, resultado1 = 600 and resultado2 = 800, so Left = -400 and Top = -300. The
                ' overflow is then split evenly on each side.
                ancho = FotoPictureBox.Height
                alto = FotoPictureBox.Width
                anchoventana = Panel1.Height
                altoventana = Panel1.Width
                resultado1 = ancho - anchoventana
                resultado2 = alto - altoventana
                FotoPictureBox.Left = FotoPictureBox.Left - (resultado2 / 2)
                FotoPictureBox.Top = FotoPictureBox.Top - (resultado1 / 2)
            End If
            If Form1.Lgenecarpeta.Checked = True Then
                ' Exit Sub inside Try leaves the status text unchanged when nothing was loaded.
                If FotoPictureBox.Image Is Nothing Then Exit Sub
                cargarimagen = FotoPictureBox.Image
                anchoimagen = FotoPictureBox.Image.Width.ToString
                altoimagen = FotoPictureBox.Image.Height.ToString
                ' This dimensions-only text stays if the save or the file read below throws.
                ToolStripStatusLabel3.Text = "Ancho: " & anchoimagen & "  Alto: " & altoimagen
                ' Every load overwrites Provisional.Jpeg in the startup folder. The size shown is
                ' that of this re-saved file, which need not match the source file on disk.
                cargarimagen.Save(Application.StartupPath + "\Provisional.Jpeg")
                tamañodearchivo = New FileInfo(Application.StartupPath + "\Provisional.Jpeg")
                tamañodeimagen = CInt(tamañodearchivo.Length / 1024) / 1024
                ToolStripStatusLabel3.Text = "Ancho: " & anchoimagen & "  Alto: " & altoimagen & "    Tamaño: " & Format(tamañodeimagen, "###,###,##0.00") & " Mb  -  " & CInt(tamañodearchivo.Length / 1024).ToString & " Kb"
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' A drag starts only while cursorimage is set. MouseMove moves the picture while Moviendose is
    ''' true, and MouseUp ends the drag.
    ''' </summary>
    Private Sub FotoPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FotoPictureBox.MouseDown

        If cursorimage Then
            Moviendose = True
            Me.Cursor = Cursors.NoMove2D
        End If
    End Sub

    Private Sub FotoPictureBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FotoPictureBox.MouseMove

        Try
            If cursorimage AndAlso Moviendose Then
                ' The first move of a drag stores where the picture was grabbed, in the picture's
                ' own coordinates. That offset is then kept for the whole drag.
                If PrimeraMovida = False Then
                    PrimeraMovida = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Cursor = Cursors.NoMove2D
                ToolStripStatusLabel3.Text = "Drag And Drop  X=" & e.X + FotoPictureBox.Location.X - posicionInicialCursorX & "    Y=" & e.Y + FotoPictureBox.Location.Y - posicionInicialCursorY
                ' Moves the picture so the grab point stays under the cursor. With the grab at
                ' (50,40), the picture at (10,10) and e = (60,45), the new location is (20,15).
                ' Because e is relative to the moved control, later moves stay consistent.
                FotoPictureBox.Location = New Point(e.X + FotoPictureBox.Location.X - posicionInicialCursorX, e.Y + FotoPictureBox.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub FotoPictureBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FotoPictureBox.MouseUp
        If cursorimage Then
            Moviendose = False
            ' Clearing PrimeraMovida makes the next drag capture a fresh grab point.
            PrimeraMovida = False
            Me.Cursor = Cursors.Hand
        End If

    End Sub

    ''' <summary>
    ''' Goes to the first record and reloads its picture. The order is: stop a running slideshow
    ''' state, move, then load the picture, refresh the status text and play retroceso.wav. The
    ''' previous, next and last handlers follow the same pattern with their own move and sound.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        Try
            ' The timers and button images are reset only when Timer1 was running. Otherwise they
            ' are left as they are.
            If Timer1.Enabled = True Then
                Timer1.Enabled = False
                Button11.Image = Button10.Image
                Timer2.Enabled = False
                ToolStripButton1.Image = Button20.Image
                Timer3.Enabled = False
                Label3.Visible = True

            End If
            PajarosBindingSource.MoveFirst()

            If Form1.Lgenecarpeta.Checked = True Then
                FotoPictureBox.Image = Nothing ' Mono keeps a loaded picture when the location is emptied
                ' CantoTextBox.Text is read after the move, so the path is the one shown for the
                ' new record.
                FotoPictureBox.ImageLocation = CantoTextBox.Text

            End If

            If Form1.Lgenecarpeta.Checked = False Then
                ' DataBindings.Add throws if the Image property already has a binding, so the old
                ' one is cleared before the new one is added.
                FotoPictureBox.DataBindings.Clear()
                ' The final True turns on formatting, so the "Foto" column value is converted to
                ' an Image for display.
                FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))

            End If
            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)

            End If
            ' Reads PájaroTextBox after the move so the status bar names the current record.
            ToolStripStatusLabel4.Text = "Pájaro: " & PájaroTextBox.Text
            If Form1.Lgenecarpeta.Checked = False Then
                tamañodeimagen()

            End If

            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\retroceso.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        Try
            If Timer1.Enabled = True Then
                Timer1.Enabled = False
                Button11.Image = Button10.Image
                Timer2.Enabled = False
                ToolStripButton1.Image = Button20.Image
                Timer3.Enabled = False
                Label3.Visible = True

            End If
            ' MovePrevious does nothing on the first record, and the picture for the current
            ' record is simply reloaded.
            PajarosBindingSource.MovePrevious()

            If Form1.Lgenecarpeta.Checked = False Then
                FotoPictureBox.DataBindings.Clear()
                FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))

            End If

            If Form1.Lgenecarpeta.Checked = True Then
                FotoPictureBox.Image = Nothing ' Mono keeps a loaded picture when the location is emptied
                FotoPictureBox.ImageLocation = CantoTextBox.Text
            End If

            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)
            End If

            ToolStripStatusLabel4.Text = "Pájaro: " & PájaroTextBox.Text
            If Form1.Lgenecarpeta.Checked = False Then
                tamañodeimagen()
            End If
            If Form1.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        Try
            If Timer1.Enabled = True Then
                Timer1.Enabled = False
                Button11.Image = Button10.Image
                Timer2.Enabled = False
                ToolStripButton1.Image = Button20.Image
                Timer3.Enabled = False
                Label3.Visible = True
            End If
            ' MoveNext does nothing on the last record, and the picture for the current record is
            ' simply reloaded.
            PajarosBindingSource.MoveNext()
            If Form1.Lgenecarpeta.Checked = False Then
                FotoPictureBox.DataBindings.Clear()
                FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
            End If

            If Form1.Lgenecarpeta.Checked = True Then

                FotoPictureBox.Image = Nothing ' Mono keeps a loaded picture when the location is emptied
                FotoPictureBox.ImageLocation = CantoTextBox.Text

            End If
            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)
            End If
            ToolStripStatusLabel4.Text = "Pájaro: " & PájaroTextBox.Text
            If Form1.Lgenecarpeta.Checked = False Then
                tamañodeimagen()
            End If
            If Form1.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the other navigation handlers. Here the AutoSize handler runs after
    ''' tamañodeimagen(), and avanceNuevo.wav is played.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        Try
            If Timer1.Enabled = True Then
                Timer1.Enabled = False
                Button11.Image = Button10.Image
                Timer2.Enabled = False
                ToolStripButton1.Image = Button20.Image
                Timer3.Enabled = False
                Label3.Visible = True
            End If
            Button11.Image = Button10.Image
            PajarosBindingSource.MoveLast()
            If Form1.Lgenecarpeta.Checked = False Then
                FotoPictureBox.DataBindings.Clear()
                FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
            End If

            If Form1.Lgenecarpeta.Checked = True Then
                FotoPictureBox.Image = Nothing ' Mono keeps a loaded picture when the location is emptied
                FotoPictureBox.ImageLocation = CantoTextBox.Text

            End If
            ToolStripStatusLabel4.Text = "Pájaro: " & PájaroTextBox.Text
            If Form1.Lgenecarpeta.Checked = False Then
                tamañodeimagen()

            End If
            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)
            End If
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Enables or disables the navigation buttons at the ends of the list. With 5 records, position
    ''' "5" disables Next and Last, and "1" disables First and Previous. With one record all four
    ''' are disabled.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        Try
            ' The comparison converts the text to a number implicitly. Empty or non-numeric text
            ' throws, and the Catch then leaves the buttons as they were.
            If BindingNavigatorPositionItem.Text = PajarosBindingSource.Count Then
                BindingNavigatorMoveNextItem.Enabled = False
                BindingNavigatorMoveLastItem.Enabled = False
            Else
                BindingNavigatorMoveNextItem.Enabled = True
                BindingNavigatorMoveLastItem.Enabled = True
            End If
            If BindingNavigatorPositionItem.Text = 1 Then
                BindingNavigatorMovePreviousItem.Enabled = False
                BindingNavigatorMoveFirstItem.Enabled = False
            Else
                BindingNavigatorMovePreviousItem.Enabled = True
                BindingNavigatorMoveFirstItem.Enabled = True
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub PajarosBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PajarosBindingNavigator.RefreshItems
        PajarosBindingNavigator.Cursor = Cursors.Hand
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' CentarI and MargenS form a pair in which each click inverts both, so afterwards exactly one
    ''' of them is checked. Re-showing ToolStripButton13's dropdown reopens the menu after the
    ''' click.
    ''' </summary>
    Private Sub CentarI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CentarI.Click
        If CentarI.Checked = True Then
            MargenS.Checked = True
            CentarI.Checked = False
            ToolStripButton13.ShowDropDown()
        ElseIf CentarI.Checked = False Then
            MargenS.Checked = False
            CentarI.Checked = True
            ToolStripButton13.ShowDropDown()

        End If

    End Sub

    ''' <summary>
    ''' Mirror of CentarI_Click, with MargenS and CentarI in swapped roles.
    ''' </summary>
    Private Sub MargenS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MargenS.Click
        If MargenS.Checked = True Then
            MargenS.Checked = False
            CentarI.Checked = True
            ToolStripButton13.ShowDropDown()

        ElseIf MargenS.Checked = False Then
            MargenS.Checked = True
            CentarI.Checked = False
            ToolStripButton13.ShowDropDown()

        End If

    End Sub

    Private Sub MargenS_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MargenS.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CentarI_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CentarI.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Colours the sex code in the text box. Only an exact "M", "H" or "I" changes the colour, and
    ''' any other text keeps the previous colour.
    ''' </summary>
    Private Sub SexoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SexoTextBox.TextChanged
        Try


            If SexoTextBox.Text = "M" Then
                SexoTextBox.ForeColor = Color.Green
            End If

            If SexoTextBox.Text = "H" Then
                SexoTextBox.ForeColor = Color.Peru
            End If

            If SexoTextBox.Text = "I" Then
                SexoTextBox.ForeColor = Color.MediumOrchid
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The menu items below reuse existing button handlers and pass along their own sender and e.
    ''' </summary>
    Private Sub AbrirImagenesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirImagenesToolStripMenuItem.Click
        Button6_Click(sender, e)
    End Sub

    Private Sub GuardarComoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarComoToolStripMenuItem.Click
        ToolStripButton3_Click(sender, e)
    End Sub

    Private Sub ModoPantallaCompletaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModoPantallaCompletaToolStripMenuItem.Click
        ToolStripButton16_Click(sender, e)
    End Sub

    Private Sub Girar90ªALaDerechaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Girar90ªALaDerechaToolStripMenuItem.Click
        ToolStripButton14_Click(sender, e)
    End Sub

    Private Sub InvertirHorizontalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvertirHorizontalToolStripMenuItem1.Click
        ToolStripButton6_Click(sender, e)

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ToolStripButton17_Click(sender, e)
    End Sub

    Private Sub AjustarAlTamañoDelMarcoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjustarAlTamañoDelMarcoToolStripMenuItem.Click
        ToolStripButton9_Click(sender, e)
    End Sub

    Private Sub TamañoNormalDeLaImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TamañoNormalDeLaImagenToolStripMenuItem.Click
        ToolStripButton7_Click(sender, e)
    End Sub

    Private Sub AjustarALaVentanaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjustarALaVentanaToolStripMenuItem.Click
        ToolStripButton8_Click(sender, e)
    End Sub

    Private Sub CentrarLaImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CentrarLaImagenToolStripMenuItem.Click
        ToolStripButton10_Click(sender, e)
    End Sub

    Private Sub VistaPreliminarParaImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VistaPreliminarParaImprimirToolStripMenuItem.Click
        ToolStripButton12_Click(sender, e)
    End Sub

    Private Sub SalirDelVisorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirDelVisorToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes full screen by restoring the border and the controls hidden on double-click.
    ''' PictureBox1 is hidden, moved to a small spot and emptied, but the window stays maximized.
    ''' </summary>
    Private Sub SalirDePantallaCompletaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirDePantallaCompletaToolStripMenuItem.Click
        Try
            Me.FormBorderStyle = FormBorderStyle.Sizable
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox3.Visible = True
            NumericUpDown2.Visible = True

            Label3.Visible = True
            Label2.Visible = True
            TextBox1.Visible = True
            PajarosBindingNavigator.Visible = True
            StatusStrip1.Visible = True
            PictureBox1.Visible = False
            PictureBox1.Top = 645
            PictureBox1.Left = 900
            PictureBox1.Width = 28
            PictureBox1.Height = 23
            ' Dropping the reference leaves FotoPictureBox as the only control holding the
            ' picture.
            PictureBox1.Image = Nothing

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Rotates PictureBox1's image in place. Since that image may be the object shared with
    ''' FotoPictureBox, the main view is rotated too. On Error Resume Next skips the call when no
    ''' image is set.
    ''' </summary>
    Private Sub Girar90ºALaDerechaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Girar90ºALaDerechaToolStripMenuItem.Click
        On Error Resume Next
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PictureBox1.Refresh()
    End Sub

    Private Sub InvertirHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvertirHorizontalToolStripMenuItem.Click
        On Error Resume Next
        ' Because the clone is a separate object, the flip changes only the full-screen view and
        ' not FotoPictureBox's picture.
        PictureBox1.Image = PictureBox1.Image.Clone() ' libgdiplus leaves a drawn image unflipped
        PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
        PictureBox1.Refresh()
    End Sub

    Private Sub InvertirVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvertirVerticalToolStripMenuItem.Click
        On Error Resume Next
        ' The copy likewise keeps this vertical flip away from FotoPictureBox's picture.
        PictureBox1.Image = PictureBox1.Image.Clone() ' libgdiplus leaves a drawn image unflipped
        PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipY)
        PictureBox1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' fnClipboard() is called only when a picture is loaded.
        If Not FotoPictureBox.Image Is Nothing Then

            fnClipboard()
        End If
    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ContextMenuStrip2.Cursor = Cursors.Hand

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Cursor = Cursors.Hand
    End Sub

End Class
