' Steps a picture viewer backwards and forwards through the image paths held in ListBox1 and
' reports on the image shown. Pressing Button3 or Button12 stops the timers, moves the list
' selection one place and loads that path into FotoPictureBox. Releasing the same button then
' writes the loaded image's width and height and the file's length to the status bar. The list
' selection is the shared state: the loaded path, the path in the status bar and the file measured
' all come from ListBox1.Text. When the form is shown, it can also load a single path taken from
' CantoTextBox.
Imports System.Drawing.Bitmap
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Drawing

Partial Public Class Visor
    Inherits System.Windows.Forms.Form

    Private Sub Button3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseDown
        Try
            ' Puts the central button's image on ToolStripButton1 and halts Timer1 and Timer3
            ' before the manual step is taken.
            Me.ToolStripButton1.Image = Me.Button20.Image ' la ultima imagen está en el boton central
            Me.Timer1.Enabled = False
            Me.Timer3.Enabled = False
            Me.Label3.Visible = True

            FotoPictureBox.DataBindings.Clear()

            If ListBox1.Items.Count = 0 Then
                ToolStripStatusLabel3.Text = "Lista de imagen vacía"
            Else
                Me.Timer2.Enabled = False

                ' Index 0 has no earlier entry, so the step stops here with the status message and
                ' the image on display stays as it is.
                If ListBox1.SelectedIndex = 0 Then
                    ToolStripStatusLabel3.Text = "Primer registro"
                    Exit Sub
                End If

                ' Moving the selection changes ListBox1.Text, which then becomes both the path
                ' loaded into the picture box and the path shown in the status bar.
                ListBox1.SelectedIndex = ListBox1.SelectedIndex - 1
                FotoPictureBox.ImageLocation = ListBox1.Text
                ToolStripStatusLabel4.Text = ListBox1.Text
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                End If
            End If

        Catch ex As Exception
            ' Any failure in the step is discarded, so the status bar keeps whatever the last
            ' completed line wrote.
            Err.Clear()
        End Try

    End Sub

    Private Sub Button3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseUp
        Try
            If FotoPictureBox.Image IsNot Nothing Then
                Dim ancho As String = FotoPictureBox.Image.Width.ToString
                Dim alto As String = FotoPictureBox.Image.Height.ToString


                'Propiedades ficheros
                Dim Fichero As New FileInfo(ListBox1.Text)


                'Imprime en la barra de estado
                Dim Tamano As Double = CInt(Fichero.Length / 1024) / 1024 'Mb
                ' Kb comes from rounding bytes/1024 to a whole number, and Mb divides that rounded
                ' figure by 1024 again; a 3,000,000-byte file gives 2930 Kb and 2930/1024 = 2.86
                ' Mb.
                ToolStripStatusLabel3.Text = "Ancho: " & ancho & "  " & "Alto: " & alto & "    " & "Tamaño: " & Format(Tamano, "###,###,##0.00") & " Mb" & "  -  " & CInt(Fichero.Length / 1024).ToString & " Kb"
            End If
        Catch ex As Exception

            Err.Clear()
        End Try
    End Sub

    'Imagen siguiente
    Private Sub Button12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseDown
        Try
            Me.ToolStripButton1.Image = Me.Button20.Image ' la ultima imagen está en el boton central
            Me.Timer1.Enabled = False
            Me.Timer3.Enabled = False
            Me.Label3.Visible = True

            If ListBox1.Items.Count = 0 Then
                ToolStripStatusLabel3.Text = "Lista de imagen vacía"
            Else
                Me.Timer2.Enabled = False

                ' The last index is Count - 1, so with 5 items and index 4 the test 5 = 4 + 1
                ' holds and the step stops with the status message.
                If ListBox1.Items.Count = ListBox1.SelectedIndex + 1 Then
                    ToolStripStatusLabel3.Text = "Ultimo registro"
                    Exit Sub
                End If

                FotoPictureBox.DataBindings.Clear()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
                FotoPictureBox.ImageLocation = ListBox1.Text
                ToolStripStatusLabel4.Text = ListBox1.Text
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
                End If
            End If


        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    Private Sub Button12_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseUp
        Try
            If FotoPictureBox.Image IsNot Nothing Then
                Dim ancho As String = FotoPictureBox.Image.Width.ToString
                Dim alto As String = FotoPictureBox.Image.Height.ToString


                'Propiedades ficheros
                Dim Fichero As New FileInfo(ListBox1.Text)


                'Imprime en la barra de estado
                Dim Tamano As Double = CInt(Fichero.Length / 1024) / 1024 'Mb
                ToolStripStatusLabel3.Text = "Ancho: " & ancho & "  " & "Alto: " & alto & "    " & "Tamaño: " & Format(Tamano, "###,###,##0.00") & " Mb" & "  -  " & CInt(Fichero.Length / 1024).ToString & " Kb"
            End If
        Catch ex As Exception

            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Runs once the form first appears and only loads an image when Form1.Lgenecarpeta is checked.
    ''' </summary>
    Private Sub Visor_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        'OBSERVAR PUEDE PRODUCIR CONFLICTO EN AL AÑADIR AL PORTAPAPELES
        If Form1.Lgenecarpeta.Checked = True Then
            'Se debe de configurar en las propiedades del picturebox el datasource==>rutaAlmacena
            'Ubicación=>''imagen,... en tiempo de ejecución
            FotoPictureBox.DataBindings.Clear()
            ' The binding is removed first, so the path read from CantoTextBox is what the picture
            ' box loads.
            FotoPictureBox.ImageLocation = CantoTextBox.Text
        End If


    End Sub
End Class
