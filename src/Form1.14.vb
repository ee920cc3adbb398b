' Part of the main form that handles record navigation with picture refresh, the picture size
' readout, opening the viewer and other secondary forms, the filter on marked records, grid column
' sizing, and hover help text. Pictures come from one of two sources. When Lgenecarpeta is checked
' ("folder mode"), fotoAve and PictureBox3 load from the file path in CantoTextBox. Otherwise
' ("bound mode") they are bound to the Foto column of PajarosBindingSource. In bound mode, each
' navigation press clears the Image bindings on MouseDown, moves the binding source, and adds the
' bindings back on MouseUp or in Timer3. ToolStripMenuItem2 gates fotoAve, and the TabControl2
' index picks which box is touched. Most handlers drop their errors through Try with Err.Clear or
' through On Error Resume Next.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.ComponentModel.Design
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sound plays only when ActivaSonido is checked. On Error Resume Next lets a missing or
    ''' unplayable file pass silently. Background play returns at once, so the handler does not wait
    ''' for the sound.
    ''' </summary>
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        If ActivaSonido.Checked Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
        End If

    End Sub
    Private Sub ToolStripButton11_DragLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.DragLeave

    End Sub
    ''' <summary>
    ''' In bound mode, the Image bindings of fotoAve and PictureBox3 are cleared before the move and
    ''' added back by the matching MouseUp, so each press leaves one binding per box. Folder mode
    ''' skips the clearing because those boxes load from a path instead. The MoveNext and MoveLast
    ''' handlers below follow the same shape.
    ''' </summary>
    Private Sub ToolStripButton11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton11.MouseDown
        Try
            If Lgenecarpeta.Checked Then
                PajarosBindingSource.MovePrevious()
            Else
                ' The string literal is converted to a number, so this is a plain index test.
                ' fotoAve is touched only when ToolStripMenuItem2 is checked, while PictureBox3 on
                ' tab 6 is cleared whatever that item says.
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        fotoAve.DataBindings.Clear()
                    End If
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Clear()
                End If
                PajarosBindingSource.MovePrevious()
            End If
        Catch ex As Exception
            ' Any exception is dropped, and the clearing or move simply stops where it failed.
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton12.MouseDown
        Try
            If Lgenecarpeta.Checked Then
                PajarosBindingSource.MoveNext()
            Else
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        fotoAve.DataBindings.Clear()
                    End If
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Clear()
                End If
                PajarosBindingSource.MoveNext()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton13.MouseDown
        Try
            If Lgenecarpeta.Checked Then
                PajarosBindingSource.MoveLast()
            Else
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        fotoAve.DataBindings.Clear()
                    End If
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Clear()
                End If
                PajarosBindingSource.MoveLast()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart to the MouseDown handlers, and it runs after the move. Folder mode points the
    ''' picture box at the path read from CantoTextBox. Bound mode adds the Image binding to the
    ''' Foto column again; with formatting on, the binding converts the column value to the Image
    ''' property's type.
    ''' </summary>
    Private Sub ToolStripButton10_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton10.MouseUp
        Try
            If Lgenecarpeta.Checked Then
                If ToolStripMenuItem2.Checked Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            Else
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        ' A control accepts one binding per property, so this Add depends on
                        ' MouseDown having cleared it first. A second Add without a Clear throws,
                        ' and the Catch drops that error.
                        fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                    End If
                End If
                ' In bound mode PictureBox3 is rebound whatever ToolStripMenuItem2 says, although
                ' in folder mode that item gates it.
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same restore as ToolStripButton10_MouseUp, paired with the MovePrevious press above.
    ''' </summary>
    Private Sub ToolStripButton11_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton11.MouseUp
        Try
            If Lgenecarpeta.Checked Then
                If ToolStripMenuItem2.Checked Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            Else
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                    End If
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton12_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton12.MouseUp
        Try
            If Lgenecarpeta.Checked Then
                If ToolStripMenuItem2.Checked Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            Else
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                    End If
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton13_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton13.MouseUp
        Try
            If Lgenecarpeta.Checked Then
                If ToolStripMenuItem2.Checked Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            Else
                If TabControl2.SelectedIndex = "0" Then
                    If ToolStripMenuItem2.Checked Then
                        fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                    End If
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' One-shot handler: the timer switches itself off first, so the restore runs once per start.
    ''' Folder mode returns early because its boxes load from the path rather than from a binding.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        If Lgenecarpeta.Checked Then
            If ToolStripMenuItem2.Checked Then
                If TabControl2.SelectedIndex = "0" Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = "6" Then
                    PictureBox3.ImageLocation = CantoTextBox.Text
                End If
            End If
            Exit Sub
        End If
        ' Each Add sits in its own Try, so a failed fotoAve binding still lets PictureBox3 be
        ' rebound.
        If TabControl2.SelectedIndex = "0" Then
            If ToolStripMenuItem2.Checked Then
                Try
                    fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        End If

        If TabControl2.SelectedIndex = "6" Then
            Try
                PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        Timer3.Enabled = False

    End Sub


    ' The rows and cells selected when the right button went down, put back when it comes up.
    Private filasderecha As DataGridViewRow() = {}
    Private celdasderecha As DataGridViewCell() = {}

    ''' <summary>
    ''' Runs for any mouse button. After the right-click handling, tab 5 gets a default in
    ''' TextBox23, and only then does folder mode return, so those two steps run in both modes. In
    ''' bound mode the picture bindings are then cleared as the navigation buttons do, since a click
    ''' on the grid can change the current row.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseDown
        Try
            ' Mono's grid opens only its own menu, never a column's, and a right click selects the cell under
            ' it and may open it for editing (Windows does neither): the click takes its column's menu, and
            ' the selection is kept for MouseUp to put back.
            If e.Button = MouseButtons.Right Then
                Dim celda As DataGridView.HitTestInfo = PajarosDataGridView.HitTest(e.X, e.Y)
                ' The inner If returns the column's own menu, or RegistroContext when the column
                ' has none. A hit on anything but a cell, such as a header or empty space, also
                ' gets RegistroContext. For example, a right click on a cell whose column has no
                ' menu opens RegistroContext.
                PajarosDataGridView.ContextMenuStrip = If(celda.Type = DataGridViewHitTestType.Cell, If(PajarosDataGridView.Columns(celda.ColumnIndex).ContextMenuStrip, RegistroContext), RegistroContext)
                ' The selection is copied into arrays now because the grid's selection collections
                ' change once the click selects the cell under the pointer.
                filasderecha = PajarosDataGridView.SelectedRows.Cast(Of DataGridViewRow)().ToArray()
                celdasderecha = PajarosDataGridView.SelectedCells.Cast(Of DataGridViewCell)().ToArray()
            End If
            If TabControl2.SelectedIndex = "5" Then
                ' Empty text becomes 0, converted to the string "0". Any other text, numeric or
                ' not, is left as it is.
                If TextBox23.Text.ToString = "" Then TextBox23.Text = 0
            End If
            If Lgenecarpeta.Checked Then Exit Sub
            If TabControl2.SelectedIndex = "0" Then
                If ToolStripMenuItem2.Checked Then
                    fotoAve.DataBindings.Clear()
                End If
            End If

            If TabControl2.SelectedIndex = "6" Then
                PictureBox3.DataBindings.Clear()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton33.Click
        ' Show leaves a form that is already open where it is, and BringToFront raises it.
        Ampliar.Show()
        Ampliar.BringToFront()
    End Sub

    Private Sub fotoAve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fotoAve.Click
        tamañodeimagen()
    End Sub

    Private Sub fotoAve_ControlAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles fotoAve.ControlAdded

    End Sub

    ''' <summary>
    ''' An empty fotoAve only produces a message. Otherwise Visor's bindings are cleared first so
    ''' that none can replace the image assigned next, and cargarposicionfoto is set before Show.
    ''' </summary>
    Private Sub fotoAve_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fotoAve.DoubleClick
        If fotoAve.Image Is Nothing Then
            MsgBox("No existe imagen", MsgBoxStyle.Information)
            Exit Sub
        End If
        Visor.FotoPictureBox.DataBindings.Clear()
        Visor.cargarposicionfoto = "1"
        Visor.FotoPictureBox.Image = fotoAve.Image
        Visor.Show()
        Visor.BringToFront()

    End Sub
    ''' <summary>
    ''' Same steps as fotoAve_DoubleClick, started from a menu item.
    ''' </summary>
    Private Sub CambiarColor23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiarColor23.Click
        If fotoAve.Image Is Nothing Then
            MsgBox("No existe imagen", MsgBoxStyle.Information)
            Exit Sub
        End If

        Visor.FotoPictureBox.DataBindings.Clear()
        Visor.cargarposicionfoto = "1"

        Visor.FotoPictureBox.Image = fotoAve.Image
        Visor.Show()
        Visor.BringToFront()

    End Sub

    Private Sub PictureBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        ' With no rows there is no current photo, so nothing opens.
        If PajarosDataGridView.RowCount = 0 Then Exit Sub
        Try
            ' ErrorImage is what the box displays after a failed load, so it is not passed on as a
            ' photo.
            If PictureBox3.Image Is Nothing OrElse PictureBox3.Image Is PictureBox3.ErrorImage Then Exit Sub
            visorsolo.PictureBox1.Image = PictureBox3.Image
            visorsolo.Show()
            visorsolo.BringToFront()
            ' The title is built from the image just assigned. For example, an 800 x 600 image
            ' adds "Imagen Ancho: 800  -  Alto: 600".
            visorsolo.Text = "CuniCria" + "      Imagen Ancho: " + visorsolo.PictureBox1.Image.Width.ToString & "  -  Alto: " & visorsolo.PictureBox1.Image.Height.ToString
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub AmpliarRegistroAvesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmpliarRegistroAvesToolStripMenuItem.Click
        Ampliar.Show()
        Ampliar.BringToFront()
    End Sub

    ''' <summary>
    ''' Unlike the double-click handlers, there is no check for an empty fotoAve here, so Visor can
    ''' open without an image. Any error is dropped.
    ''' </summary>
    Private Sub VisorDeImagenesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisorDeImagenesToolStripMenuItem.Click
        Try
            Visor.FotoPictureBox.DataBindings.Clear()
            Visor.cargarposicionfoto = "1"
            Visor.FotoPictureBox.Image = fotoAve.Image
            Visor.Show()
            Visor.BringToFront()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub CalculadoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculadoraToolStripMenuItem.Click
        Try
            ' Using disposes only the Process object after Start; the calculator it started keeps
            ' running. A failure to start is dropped by the Catch.
            Using myProcess As New Process()
                myProcess.StartInfo.FileName = "calc.exe"
                myProcess.StartInfo.Arguments = ""
                myProcess.Start()
            End Using
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    Private Sub ToolStripMenuItem48_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem48.MouseMove
        ' Sets the cursor of the whole form, not of the item. The MouseMove handlers below do the
        ' same.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem49_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem49.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem50_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        Informes.Show()
        Informes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItem51_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem51.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub AmpliarRegistroAvesToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AmpliarRegistroAvesToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CopiaDeSeguridadToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CopiaDeSeguridadToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VisorDeImagenesToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VisorDeImagenesToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CalculadoraToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalculadoraToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub AbrirWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirWebToolStripMenuItem.Click
        Licencia.Show()
        Licencia.BringToFront()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        Try
            ' A BindingSource filter in data-view syntax: only rows whose Marcar1 column is true
            ' stay visible. In folder mode the picture path is then loaded again, since the
            ' current row can change when rows are filtered out.
            PajarosBindingSource.Filter = "Marcar1 = true"
            If Lgenecarpeta.Checked Then
                If ToolStripMenuItem2.Checked Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            ' Runs after the filter is set, so it works on the rows that remain. jaulaordenada is
            ' reset each time the filter is applied.
            colorporsexo()
            jaulaordenada = False
            If ActivaSonido.Checked Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub VerSeleccionadoSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerSeleccionadoSToolStripMenuItem.Click
        ' Same filter as ToolStripButton14_Click, but without reloading the folder-mode picture.
        ' On Error Resume Next moves on to the next step after a failure instead of leaving the
        ' handler.
        On Error Resume Next
        PajarosBindingSource.Filter = "Marcar1 = true"
        colorporsexo()
        jaulaordenada = False
        If ActivaSonido.Checked Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Unless ConserPosición is checked, columns 0 to 9 get fixed shares of the form width, about
    ''' 87% in all. Each Double result is rounded to an Integer. For a form 1400 wide: columns 0 and
    ''' 6 get 200; columns 1, 2 and 5 get 70; columns 3 and 4 get 140; column 7 gets 117 (from
    ''' 116.67); column 8 gets 88 (87.5 rounded to even); column 9 gets 127. If the grid has fewer
    ''' than ten columns, the widths before the missing index are set and the error is dropped.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            If ConserPosición.Checked = False Then
                PajarosDataGridView.Columns(0).Width = Me.Width / 7
                PajarosDataGridView.Columns(1).Width = Me.Width / 20
                PajarosDataGridView.Columns(2).Width = Me.Width / 20
                PajarosDataGridView.Columns(3).Width = Me.Width / 10
                PajarosDataGridView.Columns(4).Width = Me.Width / 10
                PajarosDataGridView.Columns(5).Width = Me.Width / 20
                PajarosDataGridView.Columns(6).Width = Me.Width / 7
                PajarosDataGridView.Columns(7).Width = Me.Width / 12
                PajarosDataGridView.Columns(8).Width = Me.Width / 16
                PajarosDataGridView.Columns(9).Width = Me.Width / 11
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        On Error Resume Next
        ' Today is converted to text in the current culture's short date format.
        TextBox25.Text = Today
        Dim ContextMenuStrip11 As New ContextMenuStrip
        ' TabPage6 is attached to TabControl1 only when the menu item's text equals that literal.
        ' Setting Parent to Nothing takes the page out of the tab strip.
        If CuniCriaToolStripMenuItem.Text = "CuniCria" Then
            TabPage6.Parent = TabControl1
        Else
            TabPage6.Parent = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Hover help: the text goes to ayudas. The MouseMove handlers below for tabs, the logo and
    ''' buttons work the same way.
    ''' </summary>
    Private Sub ToolStripButton14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton14.MouseMove
        ayudas.Text = "Ver solo seleccionadas"
    End Sub

    ''' <summary>
    ''' Shows the current picture's width, height and size in Label4. Any failure, such as no image
    ''' in folder mode or a missing file at the CantoTextBox path, is swallowed; in folder mode
    ''' Label4 then shows the empty placeholder. The return value is always 0.
    ''' </summary>
    Function tamañodeimagen() As Integer
        Try
            ' Folder mode measures the file at the CantoTextBox path. Kb is the length rounded to
            ' whole kilobytes, and Mb is that rounded Kb divided by 1024. For example, 1,572,864
            ' bytes gives 1536 Kb and 1.50 Mb.
            If Lgenecarpeta.Checked Then
                If ToolStripMenuItem2.Checked Then
                    Dim Ancho As String = fotoAve.Image.Width
                    Dim Alto As String = fotoAve.Image.Height
                    Dim Tamaño As System.IO.FileInfo = New System.IO.FileInfo(CantoTextBox.Text)
                    Dim Megab As Double = CInt(Tamaño.Length / 1024) / 1024
                    Label4.Text = Ancho & " x " & Alto & "   " & Format(Megab, "###,###,##0.00") & " Mb" & "  -  " & CInt(Tamaño.Length / 1024).ToString & " Kb"
                End If
            End If
            If Lgenecarpeta.Checked = False Then
                If ToolStripMenuItem2.Checked Then
                    ' Placeholder for an empty bound picture; the next If handles the opposite
                    ' case.
                    If fotoAve.Image Is Nothing Then
                        Label4.Text = "X Y - Mb/Kb"
                    End If
                    If fotoAve.Image Is Nothing = False Then
                        Dim tamaño As Image = fotoAve.Image
                        Dim TA As String = fotoAve.Image.Width
                        Dim AL As String = fotoAve.Image.Height
                        ' Written before the save so that width and height stay on screen if
                        ' saving or measuring fails; the Catch resets Label4 only in folder mode.
                        Label4.Text = "Ancho: " & TA & "  Alto: " & AL
                        ' The bound image has no file of its own, so it is written to
                        ' Provisional.Jpeg in the startup folder and that file's length is
                        ' measured, with the same Kb and Mb rounding as in folder mode. Each call
                        ' overwrites the file. Save with only a path takes the format from the
                        ' image, not from the .Jpeg name.
                        tamaño.Save(Application.StartupPath + "\Provisional.Jpeg")
                        Dim asd As System.IO.FileInfo = New System.IO.FileInfo(Application.StartupPath + "\Provisional.Jpeg")
                        Dim megapro As Double = CInt(asd.Length / 1024) / 1024
                        Label4.Text = "Ancho: " & TA & "  Alto: " & AL & "    Tamaño: " & Format(megapro, "###,###,##0.00") & " Mb" & "  -  " & CInt(asd.Length / 1024).ToString & " Kb"
                    End If
                End If
            End If
        Catch ex As Exception
            If Lgenecarpeta.Checked Then Label4.Text = "X Y - Mb/Kb"
            Err.Clear()
        End Try
        Return 0
    End Function


    ''' <summary>
    ''' Clicking the label refreshes the size text on demand; the function's return value is
    ''' ignored.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        tamañodeimagen()
    End Sub

    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
        tamañodeimagen()
    End Sub

    Private Sub TabPage18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage18.Click

    End Sub

    Private Sub TabPage18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage18.MouseMove
        ayudas.Text = "Datos del criador y criadero"
    End Sub

    Private Sub ImageLogoPictureBox_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageLogoPictureBox.Click

    End Sub

    Private Sub ImageLogoPictureBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImageLogoPictureBox.MouseMove
        ayudas.Text = "Logo del criadero, para insertar, eliminar etc. usar el menú <Criador>"
    End Sub

    Private Sub TextBox13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseMove

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub Button22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseMove
        ayudas.Text = "Registra los ejemplares seleccionados en el registro de ventas"
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        ayudas.Text = "Guarda los cambios hechos en los valores de venta"
    End Sub

    Private Sub Button24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button24.MouseMove
        ayudas.Text = "Abre diálogo de clientes"
    End Sub

    Private Sub TabPage19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage19.MouseMove
        ayudas.Text = "Datos para la venta de conejos"
    End Sub

    Private Sub TabPage20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage20.MouseMove
        ayudas.Text = "Datos a mostrar en la ficha del conejo"
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove
        ayudas.Text = "Ficha de datos de los padres"
    End Sub

    Private Sub ToolStripTextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.Click

    End Sub

    ''' <summary>
    ''' ShowDropDown reopens the Opciones menu, which closed on the click, so several options can be
    ''' toggled in a row. The Checked state is saved with SaveSetting under MyApp, FormSettings as
    ''' "True" or "False", and the price box and Label3 are then shown or hidden to match.
    ''' </summary>
    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "preciocomprax", ToolStripMenuItem60.Checked)
        If ToolStripMenuItem60.Checked Then
            PrecioCompraTextBox.Visible = True
            Label3.Visible = True
        Else
            PrecioCompraTextBox.Visible = False
            Label3.Visible = False
        End If
    End Sub

    Private Sub WebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebToolStripMenuItem.Click
        WebToolStripMenuItem.DropDown.Cursor = Cursors.Hand
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Abre un archivo multimedia para visualizarlo sin que sea asignado a ningun ave"
    End Sub

    Private Sub Button61_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button61.MouseMove
        ayudas.Text = "Borrar tratamiento"
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
    ''' <summary>
    ''' CheckBox11 and Button1 are disabled on the dialog's default instance before Show, so it
    ''' opens with both off. Errors while reaching the dialog are dropped.
    ''' </summary>
    Private Sub ParejasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParejasToolStripMenuItem1.Click
        Try

            DialogoParejas.CheckBox11.enabled = False
            DialogoParejas.Button1.enabled = False
            DialogoParejas.Show()
            DialogoParejas.BringToFront()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ParejasToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasToolStripMenuItem1.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub


End Class
