' Drives the bird list screen of the main form: switching tabs, filtering and resetting the grid,
' and wiring grid editing events. A tab change refills that tab's boxes from settings stored under
' "MyApp"/"FormSettings", binds or loads the current record's picture, and rewrites the slider
' caption labels. The toolbar boxes and buttons replace PajarosBindingSource.Filter. They then
' reload the picture of the visible tab from CantoTextBox, call colorporsexo and clear the shared
' jaulaordenada flag, and some also play a sound from the Resource folder. The grid events set
' jaulaordenada only after a click on the header of column 1, overwrite cells that fail to
' convert, and attach validar_Keypress to the cell editor.
Imports System.Data.SqlServerCe
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If tests the new tab index independently, so several blocks can run in one call. The
    ''' string literals such as "7" are converted to numbers for the comparison. GetSetting uses the
    ''' box's current text as its default, so a key never saved leaves that box unchanged.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        If TabControl2.SelectedIndex = "7" Then
            TextBox41.Text = GetSetting("MyApp", "FormSettings", "fechabajaentex", TextBox41.Text)
            TextBox42.Text = GetSetting("MyApp", "FormSettings", "causabajaalorx", TextBox42.Text)
        End If
        If TabControl2.SelectedIndex = "4" Then
            TextBox31.Text = GetSetting("MyApp", "FormSettings", "dotoclientex", TextBox31.Text)
            TextBox32.Text = GetSetting("MyApp", "FormSettings", "dotodireccionx", TextBox32.Text)
            TextBox34.Text = GetSetting("MyApp", "FormSettings", "dotominicipiox", TextBox34.Text)
            TextBox35.Text = GetSetting("MyApp", "FormSettings", "dotolocalidadx", TextBox35.Text)
            TextBox37.Text = GetSetting("MyApp", "FormSettings", "dototelefonox", TextBox37.Text)
            TextBox38.Text = GetSetting("MyApp", "FormSettings", "dotonifx", TextBox38.Text)
            TextBox39.Text = GetSetting("MyApp", "FormSettings", "correoclix", TextBox39.Text)
            TextBox40.Text = GetSetting("MyApp", "FormSettings", "webclientex", TextBox40.Text)
            ' Once this runs, On Error Resume Next stays in force for the rest of the handler. Any
            ' later failing statement in the same call, such as a binding add, is skipped silently
            ' and execution continues.
            On Error Resume Next
            ' The picture is loaded from the path held in CantoTextBox. An empty path clears the
            ' image instead of leaving the previous record's picture on screen.
            PictureBox6.ImageLocation = CantoTextBox.Text
            If CantoTextBox.Text.ToString = "" Then
                On Error Resume Next
                PictureBox6.Image = Nothing
            End If
        End If
        ' The index is saved on every tab change, so the setting always holds the most recently
        ' selected tab.
        If ToolStripestaña.Checked = True Then
            SaveSetting("MyApp", "FormSettings", "pestañapartesx", TabControl2.SelectedIndex)
        End If
        ' Leaving tab 3 disables the paste item. Nothing in this handler enables it again on tab
        ' 3.
        If TabControl2.SelectedIndex <> "3" Then
            PegarToolStripMenuItem.Enabled = False

        End If
        ' The Image property is bound to the Foto column with formatting enabled. Every other tab
        ' clears PictureBox3's bindings, and this event fires only when the index changes, so each
        ' visit to tab 6 adds a single binding.
        If TabControl2.SelectedIndex = "6" Then
            If Laágenesdatos.Checked = True Then
                PictureBox3.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", PajarosBindingSource, "Foto", True))
                tamañodeimagen()
            End If
        Else
            PictureBox3.DataBindings.Clear()
        End If

        ' Without database images the binding is removed and the picture comes from the path in
        ' CantoTextBox instead. An empty path clears both picture boxes before tamañodeimagen
        ' runs.
        If TabControl2.SelectedIndex = "6" Then
            If Laágenesdatos.Checked = False Then
                PictureBox3.DataBindings.Clear()
                PictureBox3.ImageLocation = CantoTextBox.Text
                If CantoTextBox.Text.ToString = "" Then
                    PictureBox3.Image = Nothing
                    fotoAve.Image = Nothing
                End If
                tamañodeimagen()
            End If
        End If

        If TabControl2.SelectedIndex = "5" Then
            Label51.Text = GetSetting("MyApp", "FormSettings", "impuestoventax", Label51.Text)
            TextBox26.Text = GetSetting("MyApp", "FormSettings", "ventaclientex", TextBox26.Text)
            TextBox24.Text = GetSetting("MyApp", "FormSettings", "ventavalorx", TextBox24.Text)
            TextBox23.Text = GetSetting("MyApp", "FormSettings", "ventaimpuestox", TextBox23.Text)
            TextBox27.Text = GetSetting("MyApp", "FormSettings", "concetprecibox", TextBox27.Text)

        End If
        If TabControl2.SelectedIndex = "2" Then
            TextBox3.Text = GetSetting("MyApp", "FormSettings", "tratamientofina2lx", TextBox3.Text)
            TextBox4.Text = GetSetting("MyApp", "FormSettings", "tratamientoinicio2x", TextBox4.Text)
            TextBox5.Text = GetSetting("MyApp", "FormSettings", "tratamientodias2x", TextBox5.Text)
            TextBox6.Text = GetSetting("MyApp", "FormSettings", "tratamientonota2x", TextBox6.Text)
            ' Only the empty case is handled here. When TextBox3 has text, Label40 keeps whatever
            ' text and colour it had before.
            If TextBox3.Text.ToString = "" Then
                Label40.Text = "Sin Fecha"
                Label40.ForeColor = Color.Blue
            End If
        End If

        ' On tab 0, fotoAve either binds to Foto or loads from the path, depending on
        ' Laágenesdatos, and only when ToolStripMenuItem2 is checked. Any other tab clears
        ' fotoAve's bindings in the Else branch, so re-entering tab 0 adds one binding.
        If TabControl2.SelectedIndex = "0" Then

            If Laágenesdatos.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    On Error Resume Next
                    fotoAve.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", PajarosBindingSource, "Foto", True))
                    tamañodeimagen()

                End If
            End If


            If Laágenesdatos.Checked = False Then
                If ToolStripMenuItem2.Checked = True Then
                    On Error Resume Next
                    fotoAve.ImageLocation = CantoTextBox.Text
                    If CantoTextBox.Text.ToString = "" Then
                        PictureBox3.Image = Nothing
                        fotoAve.Image = Nothing
                    End If
                    tamañodeimagen()
                End If
            End If


            ' A value of 0 reads as original compression, and any other value is shown as a
            ' percentage. For example, 35 gives "Compresión: 35%".
            If TrackBar1ave.Value = "0" Then
                Label37.Text = "Compresión original "
            Else
                Label37.Text = "Compresión: " & TrackBar1ave.Value & "%"
            End If

            ' Values 0 to 5 each map to a fixed resolution caption. A value outside that range
            ' leaves Label38 unchanged.
            If TrackBar2ave.Value = "0" Then
                Label38.Text = "Resolución original"
            End If
            If TrackBar2ave.Value = "1" Then
                Label38.Text = "Resolución 1024 x 768"
            End If
            If TrackBar2ave.Value = "2" Then
                Label38.Text = "Resolución 800 x 600"
            End If
            If TrackBar2ave.Value = "3" Then
                Label38.Text = "Resolución 640 x 480"
            End If
            If TrackBar2ave.Value = "4" Then
                Label38.Text = "Resolución 460 x 340"
            End If
            If TrackBar2ave.Value = "5" Then
                Label38.Text = "Resolución 320 x 240"
            End If

            ' The caption is ten times the slider value, so value 3 shows "Reducir: 30%". Only
            ' values 0 to 8 are handled, and any other value leaves Label35 as it was.
            If TrackBar3ave.Value = "0" Then
                Label35.Text = "Reducir: 0%"
            End If
            If TrackBar3ave.Value = "1" Then
                Label35.Text = "Reducir: 10%"
            End If
            If TrackBar3ave.Value = "2" Then
                Label35.Text = "Reducir: 20%"
            End If
            If TrackBar3ave.Value = "3" Then
                Label35.Text = "Reducir: 30%"
            End If
            If TrackBar3ave.Value = "4" Then
                Label35.Text = "Reducir: 40%"
            End If
            If TrackBar3ave.Value = "5" Then
                Label35.Text = "Reducir: 50%"
            End If
            If TrackBar3ave.Value = "6" Then
                Label35.Text = "Reducir: 60%"
            End If
            If TrackBar3ave.Value = "7" Then
                Label35.Text = "Reducir: 70%"
            End If
            If TrackBar3ave.Value = "8" Then
                Label35.Text = "Reducir: 80%"
            End If


        Else
            fotoAve.DataBindings.Clear()
        End If
        ' Tab 1 reloads the breeder fields on every visit, so values saved elsewhere appear
        ' without restarting.
        If TabControl2.SelectedIndex = "1" Then
            LeerDatosDelCriador()
        End If
    End Sub

    ''' <summary>
    ''' Loads the saved breeder data into the breeder boxes; a key never saved leaves its box as it is.
    ''' </summary>
    Private Sub LeerDatosDelCriador()
        TextBox22.Text = GetSetting("MyApp", "FormSettings", "avinumerocrix", TextBox22.Text)
        TextBox13.Text = GetSetting("MyApp", "FormSettings", "avinombrex", TextBox13.Text)
        TextBox14.Text = GetSetting("MyApp", "FormSettings", "avidireccionx", TextBox14.Text)
        TextBox15.Text = GetSetting("MyApp", "FormSettings", "avilocalidadx", TextBox15.Text)
        TextBox16.Text = GetSetting("MyApp", "FormSettings", "aviprovinciax", TextBox16.Text)
        TextBox17.Text = GetSetting("MyApp", "FormSettings", "avipaisx", TextBox17.Text)
        TextBox18.Text = GetSetting("MyApp", "FormSettings", "avicodpostalx", TextBox18.Text)
        TextBox19.Text = GetSetting("MyApp", "FormSettings", "avinifx", TextBox19.Text)
        TextBox20.Text = GetSetting("MyApp", "FormSettings", "avitelefonox", TextBox20.Text)
        TextBox21.Text = GetSetting("MyApp", "FormSettings", "avifaxx", TextBox21.Text)
        Label33.Text = GetSetting("MyApp", "FormSettings", "NombreAviariox", Label33.Text)
    End Sub

    ''' <summary>
    ''' Hovering shows a hint in the ayudas label. It is not cleared here when the pointer leaves.
    ''' </summary>
    Private Sub ToolStripTextBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox3.MouseMove
        ayudas.Text = "Ir a una jaula o criadero"
    End Sub

    ''' <summary>
    ''' Each keystroke rebuilds the filter. The trailing % matches rows whose Jaula starts with the
    ''' typed text, and this filter replaces any earlier one rather than combining with it.
    ''' </summary>
    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        Try
            PajarosBindingSource.Filter = "Jaula LIKE '" & EscaparLike(ToolStripTextBox3.Text) & "%'"
            ' Changing the filter can move the current row. The picture on the visible tab is
            ' therefore reloaded from the path now in CantoTextBox, and only when images come from
            ' a folder and ToolStripMenuItem2 is checked.
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            ' Any new filter invalidates the ordering that a click on the cage column header
            ' marked, so the flag is reset.
            jaulaordenada = False
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub ToolStripTextBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox4.MouseMove
        ayudas.Text = "Ver o buscar por raza"
    End Sub

    ''' <summary>
    ''' This works the same way as the cage box, but the prefix match applies to Variedad. It also
    ''' replaces any cage or sex filter already in place.
    ''' </summary>
    Private Sub ToolStripTextBox4_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        Try
            PajarosBindingSource.Filter = "Variedad LIKE '" & EscaparLike(ToolStripTextBox4.Text) & "%'"
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            jaulaordenada = False
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Clears filter and sort, then orders by IDpajaros ascending. When ConserPosición is checked,
    ''' it restores the saved column layout and returns early, skipping the picture reload below.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            If ConserPosición.Checked = True Then
                PajarosBindingSource.RemoveFilter()
                PajarosBindingSource.RemoveSort()
                PajarosBindingSource.Sort = "IDpajaros ASC"
                ' GetSetting returns text, which is converted to an Integer on assignment. The
                ' current DisplayIndex is the default, so a column with no saved value stays where
                ' it is.
                PajarosDataGridView.Columns(0).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacriadorx", PajarosDataGridView.Columns(0).DisplayIndex)
                PajarosDataGridView.Columns(1).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnajaulax", PajarosDataGridView.Columns(1).DisplayIndex)
                PajarosDataGridView.Columns(2).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapajarox", PajarosDataGridView.Columns(2).DisplayIndex)
                PajarosDataGridView.Columns(3).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaanillax", PajarosDataGridView.Columns(3).DisplayIndex)
                PajarosDataGridView.Columns(4).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaañox", PajarosDataGridView.Columns(4).DisplayIndex)
                PajarosDataGridView.Columns(5).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnasexox", PajarosDataGridView.Columns(5).DisplayIndex)
                PajarosDataGridView.Columns(6).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnavariedadx", PajarosDataGridView.Columns(6).DisplayIndex)
                PajarosDataGridView.Columns(7).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaestadox", PajarosDataGridView.Columns(7).DisplayIndex)
                PajarosDataGridView.Columns(8).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacostox", PajarosDataGridView.Columns(8).DisplayIndex)
                PajarosDataGridView.Columns(9).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapadresx", PajarosDataGridView.Columns(9).DisplayIndex)
                PajarosDataGridView.Columns(10).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnamarcarx", PajarosDataGridView.Columns(10).DisplayIndex)

                ' Widths for columns 0 to 10 are restored in the same way, each falling back to
                ' the column's current width.
                PajarosDataGridView.Columns(0).Width = GetSetting("MyApp", "FormSettings", "anchocriadorx", PajarosDataGridView.Columns(0).Width)
                PajarosDataGridView.Columns(1).Width = GetSetting("MyApp", "FormSettings", "anchojaulax", PajarosDataGridView.Columns(1).Width)
                PajarosDataGridView.Columns(2).Width = GetSetting("MyApp", "FormSettings", "anchopajarox", PajarosDataGridView.Columns(2).Width)
                PajarosDataGridView.Columns(3).Width = GetSetting("MyApp", "FormSettings", "anchoanillax", PajarosDataGridView.Columns(3).Width)
                PajarosDataGridView.Columns(4).Width = GetSetting("MyApp", "FormSettings", "anchoañox", PajarosDataGridView.Columns(4).Width)
                PajarosDataGridView.Columns(5).Width = GetSetting("MyApp", "FormSettings", "anchosexox", PajarosDataGridView.Columns(5).Width)
                PajarosDataGridView.Columns(6).Width = GetSetting("MyApp", "FormSettings", "anchovariedadx", PajarosDataGridView.Columns(6).Width)
                PajarosDataGridView.Columns(7).Width = GetSetting("MyApp", "FormSettings", "anchoestadox", PajarosDataGridView.Columns(7).Width)
                PajarosDataGridView.Columns(8).Width = GetSetting("MyApp", "FormSettings", "anchocostox", PajarosDataGridView.Columns(8).Width)
                PajarosDataGridView.Columns(9).Width = GetSetting("MyApp", "FormSettings", "anchopadresx", PajarosDataGridView.Columns(9).Width)
                PajarosDataGridView.Columns(10).Width = GetSetting("MyApp", "FormSettings", "anchomarcarx", PajarosDataGridView.Columns(10).Width)

                colorporsexo()
                jaulaordenada = False
                If ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                End If
                ' Leaving here means the folder picture is not reloaded in this mode, even though
                ' the sort changed the current row.
                Exit Sub
            End If

            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()
            PajarosBindingSource.Sort = "IDpajaros ASC"

            ' The default layout puts columns 0 to 9 back in their natural order. Column 10 keeps
            ' its display position and width in this path.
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

            ' Widths are fractions of the form width, and the Double result is rounded to an
            ' Integer on assignment. With a form 1400 wide, column 0 gets 200, column 1 gets 70,
            ' column 3 gets 140, and column 7 gets 1400/12 = 116.67, rounded to 117.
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

            ' This reloads the picture for the new current row, as the filter handlers do.
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If

            colorporsexo()
            jaulaordenada = False
            ' The sound plays in the background, so the click returns without waiting. The file is
            ' looked up under Resource in the application's startup folder.
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Only the filter is removed. The current sort, and jaulaordenada's reset below, are
    ''' independent of it.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try

            PajarosBindingSource.RemoveFilter()
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            jaulaordenada = False
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Try
            ' The filter shows only rows whose Sexo is exactly 'M', and it replaces any cage,
            ' variety or other filter.
            PajarosBindingSource.Filter = "Sexo='M'"
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            jaulaordenada = False
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Try
            ' This is the same flow as the previous button, but it keeps rows with Sexo 'H'.
            PajarosBindingSource.Filter = "Sexo='H'"
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            jaulaordenada = False
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Try
            ' This keeps only rows whose Estado equals 'Muerto', replacing the current filter.
            PajarosBindingSource.Filter = "Estado='Muerto'"
            If Lgenecarpeta.Checked = True Then
                If ToolStripMenuItem2.Checked = True Then
                    If TabControl2.SelectedIndex = "0" Then
                        fotoAve.ImageLocation = CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            jaulaordenada = False
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' colorporsexo runs on every header click. The flag becomes true only for column index 1, and
    ''' clicking any other header clears it again.
    ''' </summary>
    Private Sub PajarosDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PajarosDataGridView.ColumnHeaderMouseClick
        colorporsexo()

        If e.ColumnIndex = 1 Then
            jaulaordenada = True
        Else
            jaulaordenada = False
        End If
    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid from showing its own error dialog. The bad value is
    ''' replaced with "0,00", which uses a comma as the decimal separator. On Error covers the case
    ''' where the failing cell cannot be written.
    ''' </summary>
    Private Sub PajarosDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PajarosDataGridView.DataError
        On Error Resume Next
        PajarosDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0,00"
    End Sub

    Private Sub PajarosDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles PajarosDataGridView.EditingControlShowing
        ' The grid reuses the same editing control between edits. Removing the handler before
        ' adding it keeps exactly one subscription; otherwise validar_Keypress would run once more
        ' per key for each edit already started. The CType call expects the editing control to be
        ' a TextBox.
        Dim valor As TextBox = CType(e.Control, TextBox)
        RemoveHandler valor.KeyPress, AddressOf validar_Keypress
        AddHandler valor.KeyPress, AddressOf validar_Keypress
    End Sub


End Class
