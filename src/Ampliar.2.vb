' Shows the records of PajarosBindingSource in PajarosDataGridView, narrows them with filters
' chosen from the toolbar and menus, resets the column layout and sort, and works out an age
' string from two dates. Every filter handler assigns a whole new Filter expression, so each
' replaces the one before instead of adding to it. After a filter or sort change, most handlers
' reload the photo and then call colorporsexo to recolour the rows. When GroupBox1 is visible and
' Form1.Lgenecarpeta is checked, the photo is loaded from the path in CantoTextBox.Text. Otherwise
' PictureBox1 follows the "Foto" column through an ImagenEnlace binding, which ToolStripButton2
' removes while held and restores on release.
Option Strict On
Option Explicit On
Imports System.Data.SqlServerCe

Partial Public Class Ampliar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns Timer1 off and, if the photo panel is showing, restores the picture source in one of
    ''' two ways. With Form1.Lgenecarpeta checked, it loads the file from CantoTextBox.Text and
    ''' leaves at once, so Timer2 is left in whatever state it was in. Otherwise it binds the "Foto"
    ''' column through ImagenEnlace again and then turns Timer2 off.
    ''' </summary>
    Private Sub ToolStripButton1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseUp
        Timer1.Enabled = False
        If GroupBox1.Visible = True Then
            Try

                If Form1.Lgenecarpeta.Checked Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                    Exit Sub
                Else
                    ' Any exception from building or adding the binding ends up in the Catch,
                    ' where it is thrown away, so the image may simply stay unbound.
                    PictureBox1.DataBindings.Add(New ImagenEnlace(Me.PajarosBindingSource, "Foto"))
                End If

            Catch ex As Exception
                Err.Clear()
            End Try
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
    End Sub

    ''' <summary>
    ''' While the button is held, the picture's bindings are cleared so it stops following the
    ''' current row, and Timer2 runs until the matching MouseUp.
    ''' </summary>
    Private Sub ToolStripButton2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseDown
        If GroupBox1.Visible = True Then PictureBox1.DataBindings.Clear()
        Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Turns Timer2 off before doing anything else, so even the early exit in folder mode still
    ''' leaves it off. It then puts back the picture source that the MouseDown handler cleared.
    ''' </summary>
    Private Sub ToolStripButton2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseUp
        Timer2.Enabled = False
        If GroupBox1.Visible = True Then
            Try

                If Form1.Lgenecarpeta.Checked Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                    Exit Sub
                Else
                    ' The binding is added again on every release, because the MouseDown handler
                    ' cleared PictureBox1.DataBindings when the button was pressed.
                    PictureBox1.DataBindings.Add(New ImagenEnlace(Me.PajarosBindingSource, "Foto"))
                End If

            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        Timer2.Enabled = False
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' The placeholder text and an empty box both return before the filter changes, so clearing
        ' this box leaves the previous cage filter in place.
        If ToolStripTextBox1.Text = "Ir a la jaula" Or ToolStripTextBox1.Text = "" Then Exit Sub
        ' From here on, any error makes the method continue with the next statement. A bad filter
        ' expression therefore still lets the photo refresh and the recolouring run.
        On Error Resume Next
        Dim st As String
        ' Prefix match on the typed text, and it replaces any other filter rather than combining
        ' with it. A quote in the typed text is doubled so the expression stays valid and the quote
        ' is matched literally.
        st = "Jaula LIKE '" & ToolStripTextBox1.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st

        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub
    ''' <summary>
    ''' Clears the filter and sorts by IDpajaros ascending, then sets the column layout in one of
    ''' two ways. If Form1.ConserPosición is checked, it restores the display order and widths of
    ''' all eleven columns from the saved settings. Otherwise it applies a default layout based on
    ''' the form's width. In both cases it then refreshes the photo, recolours the rows, sets every
    ''' row to 22 pixels high and can play a sound.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim f As Int32
        If Form1.ConserPosición.Checked Then
            Me.PajarosBindingSource.RemoveFilter()
            Me.PajarosBindingSource.RemoveSort()
            Me.PajarosBindingSource.Sort = "IDpajaros ASC"
            ' Each GetSetting call falls back to the column's current value as a string. A key
            ' that was never saved therefore leaves that column's display order as it is.
            PajarosDataGridView.Columns(0).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnacriadorx", CStr(PajarosDataGridView.Columns(0).DisplayIndex)))
            PajarosDataGridView.Columns(1).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnajaulax", CStr(PajarosDataGridView.Columns(1).DisplayIndex)))
            PajarosDataGridView.Columns(2).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnapajarox", CStr(PajarosDataGridView.Columns(2).DisplayIndex)))
            PajarosDataGridView.Columns(3).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnaanillax", CStr(PajarosDataGridView.Columns(3).DisplayIndex)))
            PajarosDataGridView.Columns(4).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnaañox", CStr(PajarosDataGridView.Columns(4).DisplayIndex)))
            PajarosDataGridView.Columns(5).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnasexox", CStr(PajarosDataGridView.Columns(5).DisplayIndex)))
            PajarosDataGridView.Columns(6).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnavariedadx", CStr(PajarosDataGridView.Columns(6).DisplayIndex)))
            PajarosDataGridView.Columns(7).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnaestadox", CStr(PajarosDataGridView.Columns(7).DisplayIndex)))
            PajarosDataGridView.Columns(8).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnacostox", CStr(PajarosDataGridView.Columns(8).DisplayIndex)))
            PajarosDataGridView.Columns(9).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnapadresx", CStr(PajarosDataGridView.Columns(9).DisplayIndex)))
            PajarosDataGridView.Columns(10).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnamarcarx", CStr(PajarosDataGridView.Columns(10).DisplayIndex)))

            ' Widths are restored the same way, using the "ancho…" keys, and a missing key keeps
            ' the current width.
            PajarosDataGridView.Columns(0).Width = CInt(GetSetting("MyApp", "FormSettings", "anchocriadorx", CStr(PajarosDataGridView.Columns(0).Width)))
            PajarosDataGridView.Columns(1).Width = CInt(GetSetting("MyApp", "FormSettings", "anchojaulax", CStr(PajarosDataGridView.Columns(1).Width)))
            PajarosDataGridView.Columns(2).Width = CInt(GetSetting("MyApp", "FormSettings", "anchopajarox", CStr(PajarosDataGridView.Columns(2).Width)))
            PajarosDataGridView.Columns(3).Width = CInt(GetSetting("MyApp", "FormSettings", "anchoanillax", CStr(PajarosDataGridView.Columns(3).Width)))
            PajarosDataGridView.Columns(4).Width = CInt(GetSetting("MyApp", "FormSettings", "anchoañox", CStr(PajarosDataGridView.Columns(4).Width)))
            PajarosDataGridView.Columns(5).Width = CInt(GetSetting("MyApp", "FormSettings", "anchosexox", CStr(PajarosDataGridView.Columns(5).Width)))
            PajarosDataGridView.Columns(6).Width = CInt(GetSetting("MyApp", "FormSettings", "anchovariedadx", CStr(PajarosDataGridView.Columns(6).Width)))
            PajarosDataGridView.Columns(7).Width = CInt(GetSetting("MyApp", "FormSettings", "anchoestadox", CStr(PajarosDataGridView.Columns(7).Width)))
            PajarosDataGridView.Columns(8).Width = CInt(GetSetting("MyApp", "FormSettings", "anchocostox", CStr(PajarosDataGridView.Columns(8).Width)))
            PajarosDataGridView.Columns(9).Width = CInt(GetSetting("MyApp", "FormSettings", "anchopadresx", CStr(PajarosDataGridView.Columns(9).Width)))
            PajarosDataGridView.Columns(10).Width = CInt(GetSetting("MyApp", "FormSettings", "anchomarcarx", CStr(PajarosDataGridView.Columns(10).Width)))
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                End If
            End If
            Call colorporsexo()

            ' Row heights are set after colorporsexo runs. With zero rows the loop body never
            ' runs.
            For f = 0 To PajarosDataGridView.RowCount - 1
                PajarosDataGridView.Rows(f).Height = 22
            Next
            If Form1.ActivaSonido.Checked Then
                ' Error handling is switched on only just before playing the sound, so a missing
                ' guardar.wav or a failed playback does not raise an error.
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            End If
            ' Leaving here stops the default layout below from overwriting the saved layout that
            ' was just restored.
            Exit Sub
        End If
        Me.PajarosBindingSource.RemoveFilter()
        Me.PajarosBindingSource.RemoveSort()
        Me.PajarosBindingSource.Sort = "IDpajaros ASC"
        ' The default layout sets display order and width for columns 0 to 9 only. Column 10 keeps
        ' whatever position and width it already had.
        PajarosDataGridView.Columns(0).DisplayIndex = 0
        PajarosDataGridView.Columns(1).DisplayIndex = 1
        PajarosDataGridView.Columns(2).DisplayIndex = 2
        PajarosDataGridView.Columns(3).DisplayIndex = 3
        PajarosDataGridView.Columns(4).DisplayIndex = 4
        PajarosDataGridView.Columns(5).DisplayIndex = 5
        PajarosDataGridView.Columns(6).DisplayIndex = 6
        PajarosDataGridView.Columns(7).DisplayIndex = 7
        PajarosDataGridView.Columns(8).DisplayIndex = 8
        PajarosDataGridView.Columns(9).DisplayIndex = 9
        PajarosDataGridView.RowHeadersWidth = 30
        ' Widths are fractions of the form width. For example, with Me.Width = 1160: column 0 gets
        ' CInt(1160/5.8)=200, columns 1, 2 and 5 get 58 each, columns 3 and 4 get 89 each, column
        ' 6 gets 219, column 7 gets 97, column 8 gets 73 and column 9 gets 105. Together these
        ' fill about 90% of the form, plus the 30-pixel row header.
        PajarosDataGridView.Columns(0).Width = CInt(Me.Width / 5.8)
        PajarosDataGridView.Columns(1).Width = CInt(Me.Width / 20)
        PajarosDataGridView.Columns(2).Width = CInt(Me.Width / 20)
        PajarosDataGridView.Columns(3).Width = CInt(Me.Width / 13)
        PajarosDataGridView.Columns(4).Width = CInt(Me.Width / 13)
        PajarosDataGridView.Columns(5).Width = CInt(Me.Width / 20)
        PajarosDataGridView.Columns(6).Width = CInt(Me.Width / 5.3)
        PajarosDataGridView.Columns(7).Width = CInt(Me.Width / 12)
        PajarosDataGridView.Columns(8).Width = CInt(Me.Width / 16)
        PajarosDataGridView.Columns(9).Width = CInt(Me.Width / 11)

        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()

        For f = 0 To PajarosDataGridView.RowCount - 1
            PajarosDataGridView.Rows(f).Height = 22
        Next
        If Form1.ActivaSonido.Checked Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Gives the same default layout as the ToolStripButton3 path without saved settings. It
    ''' removes the sort but sets no new one, and it changes no row heights and plays no sound.
    ''' </summary>
    Private Sub ActualizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizarToolStripMenuItem.Click
        Me.PajarosBindingSource.RemoveFilter()
        Me.PajarosBindingSource.RemoveSort()
        PajarosDataGridView.Columns(0).DisplayIndex = 0
        PajarosDataGridView.Columns(1).DisplayIndex = 1
        PajarosDataGridView.Columns(2).DisplayIndex = 2
        PajarosDataGridView.Columns(3).DisplayIndex = 3
        PajarosDataGridView.Columns(4).DisplayIndex = 4
        PajarosDataGridView.Columns(5).DisplayIndex = 5
        PajarosDataGridView.Columns(6).DisplayIndex = 6
        PajarosDataGridView.Columns(7).DisplayIndex = 7
        PajarosDataGridView.Columns(8).DisplayIndex = 8
        PajarosDataGridView.Columns(9).DisplayIndex = 9
        PajarosDataGridView.RowHeadersWidth = 30
        PajarosDataGridView.Columns(0).Width = CInt(Me.Width / 5.8)
        PajarosDataGridView.Columns(1).Width = CInt(Me.Width / 20)
        PajarosDataGridView.Columns(2).Width = CInt(Me.Width / 20)
        PajarosDataGridView.Columns(3).Width = CInt(Me.Width / 13)
        PajarosDataGridView.Columns(4).Width = CInt(Me.Width / 13)
        PajarosDataGridView.Columns(5).Width = CInt(Me.Width / 20)
        PajarosDataGridView.Columns(6).Width = CInt(Me.Width / 5.3)
        PajarosDataGridView.Columns(7).Width = CInt(Me.Width / 12)
        PajarosDataGridView.Columns(8).Width = CInt(Me.Width / 16)
        PajarosDataGridView.Columns(9).Width = CInt(Me.Width / 11)

        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    ''' <summary>
    ''' Filters on Criador values that begin with the typed text; quotes are doubled just as in the
    ''' cage filter. It also shows how many grid rows are left next to the search text.
    ''' </summary>
    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        On Error Resume Next
        Dim st As String
        st = "Criador LIKE '" & ToolStripTextBox3.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem2.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox3.Text
        ' An empty box still leaves the filter Criador LIKE '%'; only the count label is blanked.
        If ToolStripTextBox3.Text = "" Then
            ToolStripMenuItem2.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        On Error Resume Next
        Dim st As String
        st = "Pajaro LIKE '" & ToolStripTextBox4.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem3.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox4.Text
        If ToolStripTextBox4.Text = "" Then
            ToolStripMenuItem3.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.TextChanged
        On Error Resume Next
        Dim st As String
        st = "Anilla LIKE '" & ToolStripTextBox5.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem4.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox5.Text
        If ToolStripTextBox5.Text = "" Then
            ToolStripMenuItem4.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    ''' <summary>
    ''' The key is dropped when soloNumeros returns True for its character code.
    ''' </summary>
    Private Sub ToolStripTextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox6.KeyPress
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        ' Once the box already holds more than three characters, the typed key is turned into a
        ' backspace (char 8). For example, with "2023" in the box, pressing 5 deletes the 3
        ' instead of adding a digit.
        If ToolStripTextBox6.TextLength > 3 Then
            e.KeyChar = Convert.ToChar(8)
        End If
    End Sub

    Private Sub ToolStripTextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox6.TextChanged
        On Error Resume Next
        Dim st As String
        ' The year text goes into the expression without doubling quotes. Typing 20, for example,
        ' gives Año LIKE '20%'.
        st = "Año LIKE '" & ToolStripTextBox6.Text & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem5.Text = CStr(PajarosDataGridView.RowCount) & " Registros del año: " & ToolStripTextBox6.Text
        If ToolStripTextBox6.Text = "" Then
            ToolStripMenuItem5.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox7.TextChanged
        On Error Resume Next
        Dim st As String
        st = "Variedad LIKE '" & ToolStripTextBox7.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem6.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox7.Text
        If ToolStripTextBox7.Text = "" Then
            ToolStripMenuItem6.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox8.TextChanged
        On Error Resume Next
        Dim st As String
        st = "Estado LIKE '" & ToolStripTextBox8.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem7.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox8.Text
        If ToolStripTextBox8.Text = "" Then
            ToolStripMenuItem7.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox9.KeyPress
        ' A typed period (46) is changed to a comma (44) and goes through without the soloNumeros
        ' check. Every other key is passed to soloNumeros.
        If e.KeyChar = Convert.ToChar(46) Then
            e.KeyChar = Convert.ToChar(44)
        Else
            e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        End If

    End Sub
    Private Sub ToolStripTextBox9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox9.TextChanged
        On Error Resume Next
        Dim st As String
        ' The price filter needs an exact match on the quoted text instead of a prefix. For
        ' example, 12,5 gives PrecioCompra = '12,5'. If the text cannot be compared with the
        ' column, the error is skipped by On Error Resume Next.
        st = "PrecioCompra =  '" & ToolStripTextBox9.Text & "'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem8.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox9.Text
        If ToolStripTextBox9.Text = "" Then
            ToolStripMenuItem8.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox10.TextChanged
        On Error Resume Next
        Dim st As String
        st = "Padres LIKE '" & ToolStripTextBox10.Text.Replace("'", "''") & "%'"
        Me.PajarosBindingSource.Filter = st
        ToolStripMenuItem9.Text = CStr(PajarosDataGridView.RowCount) & " Registros por: " & ToolStripTextBox10.Text
        If ToolStripTextBox10.Text = "" Then
            ToolStripMenuItem9.Text = ""
        End If
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        Call colorporsexo()
    End Sub

    Private Sub ToolStripTextBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox6.Click
    End Sub

    ''' <summary>
    ''' Closes this form.
    ''' </summary>
    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub ActualizarToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizarToolStripMenuItem2.Click
        On Error Resume Next
        ' Opens the Windows Printers folder through rundll32. If the process fails to start, the
        ' error is skipped.
        Call Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder", AppWinStyle.MinimizedFocus)
    End Sub
    ''' <summary>
    ''' Clears the filter and sort before handing over to ToolStripButton4_Click, so that handler
    ''' sees every record in storage order.
    ''' </summary>
    Private Sub ImprimirTodoElRegistroDAvesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirTodoElRegistroDAvesToolStripMenuItem.Click
        Me.PajarosBindingSource.RemoveFilter()
        Me.PajarosBindingSource.RemoveSort()
        Call ToolStripButton4_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Calls the same handler but keeps the current filter and sort.
    ''' </summary>
    Private Sub ImrimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImrimToolStripMenuItem.Click
        Call ToolStripButton4_Click(sender, e)
    End Sub

    Private Sub ToolStripTextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows only rows whose Sexo is 'M' and drops any text filter. Here colorporsexo runs before
    ''' the photo refresh.
    ''' </summary>
    Private Sub VerMachosxdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerMachosxdf.Click
        Me.PajarosBindingSource.Filter = "Sexo='M'"
        Call colorporsexo()
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shows only rows whose Sexo is 'H' and replaces any other filter.
    ''' </summary>
    Private Sub VerHembrasfsdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerHembrasfsdf.Click
        Me.PajarosBindingSource.Filter = "Sexo='H'"
        Call colorporsexo()
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows only rows whose Sexo is 'X' and replaces any other filter.
    ''' </summary>
    Private Sub VerIndetermxdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerIndetermxdf.Click
        Me.PajarosBindingSource.Filter = "Sexo='X'"
        Call colorporsexo()
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the filter but keeps the current sort order.
    ''' </summary>
    Private Sub VerTodfxdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerTodfxdf.Click
        Me.PajarosBindingSource.RemoveFilter()
        Call colorporsexo()
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the filter and resets the sort to IDpajaros ascending, without changing the column
    ''' layout.
    ''' </summary>
    Private Sub Actualxdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualxdf.Click
        Me.PajarosBindingSource.RemoveFilter()
        Me.PajarosBindingSource.RemoveSort()
        Me.PajarosBindingSource.Sort = "IDpajaros ASC"
        Call colorporsexo()
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the time from dInicio to dFin as years, months and days, and also writes it into
    ''' ToolStripTextBox12. Example: from 15 Mar 2020 to 10 Feb 2023, days start at 10-15=-5, months
    ''' at 2-3=-1 and years at 3. Borrowing from March's 31 days gives 26 days and -2 months, and
    ''' borrowing a year then gives 10 months and 2 years. The result is "02-a 10-m 26-d".
    ''' </summary>
    Public Function NuevaEdad(ByVal dInicio As Date, ByVal dFin As Date) As String
        Dim intDias As Integer
        Dim intMeses As Integer
        Dim intAños As Integer
        Dim intDias_Mes_Anterior As Integer
        intDias = DateAndTime.Day(dFin) - DateAndTime.Day(dInicio)
        intMeses = DatePart("m", dFin) - DatePart("m", dInicio)
        ' DateDiff with "yyyy" counts the calendar-year boundaries crossed, not complete years.
        ' That is why a negative month count below takes one year off.
        intAños = CInt(DateDiff("yyyy", dInicio, dFin))
        If intDias < 0 Then
            ' Day 0 of the following month is the last day of dInicio's month; for December, month
            ' 13 rolls over into January. The days borrowed are the length of the start month, not
            ' of the month before dFin.
            intDias_Mes_Anterior = DateAndTime.Day(DateSerial(Year(dInicio), Month(dInicio) + 1, 0))
            intDias = intDias_Mes_Anterior - DateAndTime.Day(dInicio) + DateAndTime.Day(dFin)
            intMeses = intMeses - 1
        End If
        If intMeses < 0 Then
            ' Borrows a year when the month of dFin comes before the adjusted month of dInicio.
            ' For example, -2 becomes 10.
            intMeses = 12 + intMeses
            intAños = intAños - 1
        End If

        ' Each part is padded to two digits, with "-a ", "-m " and "-d" copied in as literal text.
        Dim nedad As String = Format(intAños, "00-a ") & "" & Format(intMeses, "00-m ") & "" & Format(intDias, "00-d")

        ' This is a side effect every caller triggers: the shown age box is overwritten as well as
        ' the string being returned.
        ToolStripTextBox12.Text = nedad
        Return nedad

    End Function


End Class
