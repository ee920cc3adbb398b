' Shows and edits a pedigree panel built from the current row of PajarosDataGridView. lineapedigri
' copies three grid cells into each pedigree text box, one value per line. Each of five pedigree
' boxes has its own handlers. A click hides GroupBox10 and GroupBox5 and highlights one
' RectangleShape, and mouse movement writes a hint into ayudas. A double-click opens GroupBox5
' beside the box and splits the box's first three vbCrLf lines into TextBox30, TextBox29 and
' TextBox28, and a text change trims the box back to three lines. Double-click and MouseDown both
' store the box's code in contrPedrigri. Tab changes call lineapedigri to refresh the boxes.
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports Microsoft.Win32.Registry
Imports System.Drawing.Printing
Imports System.Math
Imports Microsoft.VisualBasic.Devices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Design
Imports System.Security.AccessControl


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cells 2, 3 and 6 go to texhijo, cells 12 to 14 to Texmpadre, and cells 15 to 17 to Texmadre.
    ''' When TabControl1 shows index 4, padreuno and madreuno get the same father and mother cells.
    ''' Every value is followed by vbCrLf, giving the line layout that the DoubleClick handlers
    ''' split back into three fields. Every path returns 0, so callers learn nothing from the
    ''' result.
    ''' </summary>
    Public Function lineapedigri() As Integer

        ' With no current row the boxes are cleared. Any other exception is swallowed. Boxes filled
        ' before the failure keep their new text and the ones after it keep their previous text.
        Try

            If PajarosDataGridView.CurrentRow Is Nothing Then
                texhijo.Text = ""
                Texmpadre.Text = ""
                Texmadre.Text = ""
                ' With Option Strict off the string literal is converted to a number, so this is a
                ' numeric test of SelectedIndex against 4, as in the other "4", "1" and "2" checks
                ' below.
                If TabControl1.SelectedIndex = "4" Then
                    padreuno.Text = ""
                    madreuno.Text = ""
                End If
                Return 0
            End If

            ' Each box is emptied before its cells are appended, so repeated calls replace the
            ' text instead of stacking more lines onto it.
            texhijo.Text = ""


            texhijo.Text = texhijo.Text & PajarosDataGridView.CurrentRow.Cells(2).Value & vbCrLf
            texhijo.Text = texhijo.Text & PajarosDataGridView.CurrentRow.Cells(3).Value & vbCrLf
            texhijo.Text = texhijo.Text & PajarosDataGridView.CurrentRow.Cells(6).Value & vbCrLf


            Texmpadre.Text = ""

            Texmpadre.Text = Texmpadre.Text & PajarosDataGridView.CurrentRow.Cells(12).Value & vbCrLf
            Texmpadre.Text = Texmpadre.Text & PajarosDataGridView.CurrentRow.Cells(13).Value & vbCrLf
            Texmpadre.Text = Texmpadre.Text & PajarosDataGridView.CurrentRow.Cells(14).Value & vbCrLf

            Texmadre.Text = ""

            Texmadre.Text = Texmadre.Text & PajarosDataGridView.CurrentRow.Cells(15).Value & vbCrLf
            Texmadre.Text = Texmadre.Text & PajarosDataGridView.CurrentRow.Cells(16).Value & vbCrLf
            Texmadre.Text = Texmadre.Text & PajarosDataGridView.CurrentRow.Cells(17).Value & vbCrLf

            ' The second father and mother pair is rewritten only while tab index 4 is selected.
            ' On other tabs those two boxes keep whatever the last call on that tab put in them.
            If TabControl1.SelectedIndex = "4" Then
                padreuno.Text = ""


                padreuno.Text = padreuno.Text & PajarosDataGridView.CurrentRow.Cells(12).Value & vbCrLf
                padreuno.Text = padreuno.Text & PajarosDataGridView.CurrentRow.Cells(13).Value & vbCrLf
                padreuno.Text = padreuno.Text & PajarosDataGridView.CurrentRow.Cells(14).Value & vbCrLf

                madreuno.Text = ""

                madreuno.Text = madreuno.Text & PajarosDataGridView.CurrentRow.Cells(15).Value & vbCrLf
                madreuno.Text = madreuno.Text & PajarosDataGridView.CurrentRow.Cells(16).Value & vbCrLf
                madreuno.Text = madreuno.Text & PajarosDataGridView.CurrentRow.Cells(17).Value & vbCrLf

            End If

        Catch ex As Exception

            ' Err.Clear only resets the VB Err object; the exception itself is dropped and
            ' execution falls through to return 0.
            Err.Clear()
        End Try

        Return 0
    End Function


    ''' <summary>
    ''' Selecting a box closes any open editor panel and marks that box's shape red and dashed while
    ''' the rest go blue and solid. Each Click handler in the file follows this pattern: Texmpadre
    ''' uses shape 1, Campo3TextBox shape 4, FCriadorTextBox shape 5, FMadre2Otro100TextBox shape 6
    ''' and FPadre2Otro100TextBox shape 7.
    ''' </summary>
    Private Sub Texmpadre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Texmpadre.Click

        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False


        RectangleShape1.BorderColor = Color.Red
        RectangleShape1.BorderStyle = Drawing2D.DashStyle.Dash
        RectangleShape3.BorderColor = Color.Blue
        RectangleShape3.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = Color.Blue
        RectangleShape4.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = Color.Blue
        RectangleShape5.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = Color.Blue
        RectangleShape6.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = Color.Blue
        RectangleShape7.BorderStyle = Drawing2D.DashStyle.Solid

    End Sub

    Private Sub Texmpadre_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Texmpadre.CursorChanged

    End Sub

    ''' <summary>
    ''' Opens GroupBox5 as an editor placed 5 pixels up and left of Texmpadre's top-left corner. The
    ''' box's text is split on vbCrLf and the first three pieces go to TextBox30, TextBox29 and
    ''' TextBox28. With fewer than three lines the indexing throws and the catch stops the fill. For
    ''' example, "A" &amp; vbCrLf &amp; "B" gives TextBox30 = "A", TextBox29 = "B", and TextBox28
    ''' stays empty.
    ''' </summary>
    Private Sub Texmpadre_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Texmpadre.DoubleClick

        Try

            If GroupBox10.Visible = True Then GroupBox10.Visible = False
            GroupBox5.Left = Texmpadre.Left - 5
            GroupBox5.Top = Texmpadre.Top - 5

            GroupBox5.Visible = True
            GroupBox5.Text = "Editar datos del padre"
            ' The code identifies which pedigree box is being edited: 1 for Texmpadre, 3 for
            ' Campo3TextBox, 4 for FCriadorTextBox, 5 for FMadre2Otro100TextBox and 6 for
            ' FPadre2Otro100TextBox. Each box's MouseDown handler sets the same value.
            contrPedrigri = 1


            ' MaxLength limits only what the user types; the split values assigned below are not
            ' cut to 100 characters.
            TextBox30.MaxLength = 100
            TextBox29.MaxLength = 100
            TextBox28.MaxLength = 100


            ' The fields are cleared before the split, so when the split is short the later fields
            ' show nothing rather than values left from the previously edited box.
            TextBox30.Text = ""
            TextBox29.Text = ""
            TextBox28.Text = ""

            Dim lineas() As String
            Dim lineunreg As String

            lineunreg = Texmpadre.Text
            ' Only vbCrLf separates pieces. Text joined with another newline would arrive whole in
            ' TextBox30 and make the next index throw.
            lineas = Split(lineunreg, vbCrLf)

            TextBox30.Text = lineas(0)
            TextBox29.Text = lineas(1)
            TextBox28.Text = lineas(2)

        Catch ex As Exception

            Err.Clear()
        End Try

    End Sub

    Private Sub Texmpadre_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Texmpadre.Enter

    End Sub

    Private Sub Texmpadre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Texmpadre.KeyPress

    End Sub

    ''' <summary>
    ''' MouseDown comes before Click and DoubleClick, so contrPedrigri already holds this box's code
    ''' when the editor opens. It also keeps that code after a single press, even if no editor is
    ''' shown.
    ''' </summary>
    Private Sub Texmpadre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Texmpadre.MouseDown
        contrPedrigri = 1

    End Sub

    ''' <summary>
    ''' The hint is written on every mouse move over the box; nothing in this handler clears it
    ''' afterwards.
    ''' </summary>
    Private Sub Texmpadre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Texmpadre.MouseMove
        ayudas.Text = "Etiqueta del padre"

    End Sub


    Private Sub Texmpadre_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Texmpadre.TextChanged
        Try
            ' Keeps the first three lines, joined with vbCrLf as the Split calls expect (the Lines
            ' setter would join them with the platform's newline). That rewrites Text and raises
            ' this event again; with three lines it stops. A fourth line typed by the user is dropped.
            If CType(sender, TextBox).Lines.Length > 3 Then Texmpadre.Text = String.Join(vbCrLf, Texmpadre.Lines, 0, 3)

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Campo3TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Campo3TextBox.Click

        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False


        RectangleShape1.BorderColor = Color.Blue
        RectangleShape1.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = Color.Blue
        RectangleShape3.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = Color.Red
        RectangleShape4.BorderStyle = Drawing2D.DashStyle.Dash
        RectangleShape5.BorderColor = Color.Blue
        RectangleShape5.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = Color.Blue
        RectangleShape6.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = Color.Blue
        RectangleShape7.BorderStyle = Drawing2D.DashStyle.Solid


    End Sub

    Private Sub Campo3TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Campo3TextBox.DoubleClick
        Try
            If GroupBox10.Visible = True Then GroupBox10.Visible = False
            ' Right-aligns the editor with the box, letting it overhang by 5 pixels. For example,
            ' Left 300, Width 150 and GroupBox5 Width 200 give 300 + 150 - 200 + 5 = 255, and Top
            ' is 4 pixels above the box.
            GroupBox5.Left = Campo3TextBox.Left + Campo3TextBox.Width - GroupBox5.Width + 5
            GroupBox5.Top = Campo3TextBox.Top - 4

            GroupBox5.Visible = True
            GroupBox5.Text = "Editar abuelo paterno"

            contrPedrigri = 3

            TextBox30.MaxLength = 100
            TextBox29.MaxLength = 100
            TextBox28.MaxLength = 100

            TextBox30.Text = ""
            TextBox29.Text = ""
            TextBox28.Text = ""

            Dim lineas() As String
            Dim lineunreg As String
            lineunreg = Campo3TextBox.Text
            lineas = Split(lineunreg, vbCrLf)

            TextBox30.Text = lineas(0)
            TextBox29.Text = lineas(1)
            TextBox28.Text = lineas(2)

        Catch ex As Exception

            Err.Clear()
        End Try

    End Sub

    Private Sub Campo3TextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Campo3TextBox.MouseDown
        contrPedrigri = 3


    End Sub

    Private Sub Campo3TextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Campo3TextBox.MouseMove
        ayudas.Text = "Etiqueta del abuelo paterno"
    End Sub

    Private Sub Campo3TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Campo3TextBox.TextChanged
        Try
            ' Same three-line trim as Texmpadre_TextChanged; the rewrite re-enters this handler
            ' once and stops when three lines remain.
            If CType(sender, TextBox).Lines.Length > 3 Then Campo3TextBox.Text = String.Join(vbCrLf, Campo3TextBox.Lines, 0, 3)

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FCriadorTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FCriadorTextBox.Click
        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False


        RectangleShape1.BorderColor = Color.Blue
        RectangleShape1.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = Color.Blue
        RectangleShape3.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = Color.Blue
        RectangleShape4.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = Color.Red
        RectangleShape5.BorderStyle = Drawing2D.DashStyle.Dash
        RectangleShape6.BorderColor = Color.Blue
        RectangleShape6.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = Color.Blue
        RectangleShape7.BorderStyle = Drawing2D.DashStyle.Solid

    End Sub

    Private Sub FCriadorTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FCriadorTextBox.DoubleClick
        Try
            If GroupBox10.Visible = True Then GroupBox10.Visible = False
            ' Same right alignment as Campo3TextBox, but raised 5 pixels instead of 4.
            GroupBox5.Left = FCriadorTextBox.Left + FCriadorTextBox.Width - GroupBox5.Width + 5
            GroupBox5.Top = FCriadorTextBox.Top - 5

            GroupBox5.Visible = True
            GroupBox5.Text = "Editar abuela paterna"

            contrPedrigri = 4

            TextBox30.MaxLength = 100
            TextBox29.MaxLength = 100
            TextBox28.MaxLength = 100

            TextBox30.Text = ""
            TextBox29.Text = ""
            TextBox28.Text = ""

            Dim lineas() As String
            Dim lineunreg As String
            lineunreg = FCriadorTextBox.Text
            lineas = Split(lineunreg, vbCrLf)

            TextBox30.Text = lineas(0)
            TextBox29.Text = lineas(1)
            TextBox28.Text = lineas(2)

        Catch ex As Exception

            Err.Clear()
        End Try

    End Sub

    Private Sub FCriadorTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FCriadorTextBox.MouseDown
        contrPedrigri = 4

    End Sub

    Private Sub FCriadorTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FCriadorTextBox.MouseMove
        ayudas.Text = "Etiqueta de la abuela paterna"
    End Sub

    Private Sub FCriadorTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FCriadorTextBox.TextChanged
        Try
            If CType(sender, TextBox).Lines.Length > 3 Then FCriadorTextBox.Text = String.Join(vbCrLf, FCriadorTextBox.Lines, 0, 3)

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FMadre2Otro100TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FMadre2Otro100TextBox.Click
        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False


        RectangleShape1.BorderColor = Color.Blue
        RectangleShape1.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = Color.Blue
        RectangleShape3.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = Color.Blue
        RectangleShape4.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = Color.Blue
        RectangleShape5.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = Color.Red
        RectangleShape6.BorderStyle = Drawing2D.DashStyle.Dash
        RectangleShape7.BorderColor = Color.Blue
        RectangleShape7.BorderStyle = Drawing2D.DashStyle.Solid
    End Sub

    Private Sub FMadre2Otro100TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FMadre2Otro100TextBox.DoubleClick
        Try
            If GroupBox10.Visible = True Then GroupBox10.Visible = False
            GroupBox5.Left = FMadre2Otro100TextBox.Left + FMadre2Otro100TextBox.Width - GroupBox5.Width + 5
            ' Aligns the editor on both right and bottom edges, so it grows upward and leftward
            ' from the box. For example, Top 400, Height 60 and GroupBox5 Height 120 give 400 + 60
            ' - 120 + 5 = 345.
            GroupBox5.Top = FMadre2Otro100TextBox.Top + FMadre2Otro100TextBox.Height - GroupBox5.Height + 5

            GroupBox5.Visible = True
            GroupBox5.Text = "Editar abuelo materno"

            contrPedrigri = 5
            'ESTO ES EDITAR LO QUE SE DESEA CORREGIR O PONER

            TextBox30.MaxLength = 100
            TextBox29.MaxLength = 100
            TextBox28.MaxLength = 100

            TextBox30.Text = ""
            TextBox29.Text = ""
            TextBox28.Text = ""

            Dim lineas() As String
            Dim lineunreg As String
            lineunreg = FMadre2Otro100TextBox.Text
            lineas = Split(lineunreg, vbCrLf)

            TextBox30.Text = lineas(0)
            TextBox29.Text = lineas(1)
            TextBox28.Text = lineas(2)

        Catch ex As Exception

            Err.Clear()
        End Try

    End Sub

    Private Sub FMadre2Otro100TextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FMadre2Otro100TextBox.MouseDown
        contrPedrigri = 5

    End Sub

    Private Sub FMadre2Otro100TextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FMadre2Otro100TextBox.MouseMove
        ayudas.Text = "Etiqueta del abuelo materno"
    End Sub

    Private Sub FMadre2Otro100TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FMadre2Otro100TextBox.TextChanged
        Try
            If CType(sender, TextBox).Lines.Length > 3 Then FMadre2Otro100TextBox.Text = String.Join(vbCrLf, FMadre2Otro100TextBox.Lines, 0, 3)

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FPadre2Otro100TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FPadre2Otro100TextBox.Click
        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False

        RectangleShape1.BorderColor = Color.Blue
        RectangleShape1.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = Color.Blue
        RectangleShape3.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = Color.Blue
        RectangleShape4.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = Color.Blue
        RectangleShape5.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = Color.Blue
        RectangleShape6.BorderStyle = Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = Color.Red
        RectangleShape7.BorderStyle = Drawing2D.DashStyle.Dash


    End Sub

    Private Sub FPadre2Otro100TextBox_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FPadre2Otro100TextBox.DockChanged

    End Sub

    Private Sub FPadre2Otro100TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FPadre2Otro100TextBox.DoubleClick
        Try
            If GroupBox10.Visible = True Then GroupBox10.Visible = False
            GroupBox5.Left = FPadre2Otro100TextBox.Left + FPadre2Otro100TextBox.Width - GroupBox5.Width + 5
            ' Same corner alignment as FMadre2Otro100TextBox, but the bottom overhang is 4 pixels
            ' instead of 5.
            GroupBox5.Top = FPadre2Otro100TextBox.Top + FPadre2Otro100TextBox.Height - GroupBox5.Height + 4

            GroupBox5.Visible = True

            GroupBox5.Text = "Editar abuela materna"

            contrPedrigri = 6
            'ESTO ES EDITAR LO QUE SE DESEA CORREGIR O PONER

            TextBox30.MaxLength = 100
            TextBox29.MaxLength = 100
            TextBox28.MaxLength = 100

            TextBox30.Text = ""
            TextBox29.Text = ""
            TextBox28.Text = ""

            Dim lineas() As String
            Dim lineunreg As String
            lineunreg = FPadre2Otro100TextBox.Text
            lineas = Split(lineunreg, vbCrLf)

            TextBox30.Text = lineas(0)
            TextBox29.Text = lineas(1)
            TextBox28.Text = lineas(2)

        Catch ex As Exception

            Err.Clear()
        End Try


    End Sub

    Private Sub FPadre2Otro100TextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FPadre2Otro100TextBox.MouseDown
        contrPedrigri = 6
    End Sub

    Private Sub FPadre2Otro100TextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FPadre2Otro100TextBox.MouseMove
        ayudas.Text = "Etiqueta de la abuela materna"
    End Sub

    Private Sub FPadre2Otro100TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FPadre2Otro100TextBox.TextChanged
        Try
            If CType(sender, TextBox).Lines.Length > 3 Then FPadre2Otro100TextBox.Text = String.Join(vbCrLf, FPadre2Otro100TextBox.Lines, 0, 3)

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Both tab controls raise this handler, yet only TabControl1.SelectedIndex is tested. A page
    ''' change in TabControl2 therefore repeats the refresh for whichever page TabControl1 is
    ''' showing.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged, TabControl2.SelectedIndexChanged


        ' This block sits outside the Try, so an exception here is not swallowed by this handler.
        ' When sipedidri is False, the grid is focused and RefreshEdit reloads the current cell's
        ' underlying value before every box is refilled. When sipedidri is True, only texhijo is
        ' rebuilt from cells 2, 3 and 6, and the parent boxes keep their current text.
        If TabControl1.SelectedIndex = "1" Then

            If sipedidri = False Then
                PajarosDataGridView.Focus()
                PajarosDataGridView.RefreshEdit()

                lineapedigri()
            Else
                texhijo.Text = ""
                ' Unlike lineapedigri, this branch leaves texhijo empty and does not touch the
                ' parent boxes when there is no current row.
                If PajarosDataGridView.CurrentRow IsNot Nothing Then
                    texhijo.Text = texhijo.Text & PajarosDataGridView.CurrentRow.Cells(2).Value & vbCrLf
                    texhijo.Text = texhijo.Text & PajarosDataGridView.CurrentRow.Cells(3).Value & vbCrLf
                    texhijo.Text = texhijo.Text & PajarosDataGridView.CurrentRow.Cells(6).Value & vbCrLf
                End If
            End If
        End If
        Try

            ' Tab 4 needs the refresh because lineapedigri fills padreuno and madreuno only while
            ' that tab is selected.
            If TabControl1.SelectedIndex = "4" Then

                lineapedigri()
            End If


            ' On tab 2 the boxes are refreshed and the picture box loads from the path held in
            ' CantoTextBox. An empty path also clears any image still shown, so a previous bird's
            ' picture does not remain.
            If TabControl1.SelectedIndex = "2" Then

                lineapedigri()

                imagimprime.ImageLocation = CantoTextBox.Text

                If CantoTextBox.Text.ToString = "" Then
                    imagimprime.Image = Nothing
                End If

            End If

        Catch ex As Exception

            Err.Clear()
        End Try

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter

    End Sub
End Class
