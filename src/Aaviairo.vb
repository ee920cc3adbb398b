' Shows the birds of the Pajaros table in a grid, narrows the list by sex, cage, year, name or
' mark, and copies the selected row into the parejas form as the male or female of a pair, then
' saves that form's Parejas table. After each filter, sort or navigation step, colorporsexo
' recolors the sex column. When Form1.Lgenecarpeta is checked and activarfoto is False,
' PictureBox1 is also reloaded from the file path in CantoTextBox. All handlers share activarfoto
' and miimage: Shown fills miimage, and Button40 uses the flag to switch PictureBox1 between the
' row's photo and that saved image.
Imports System.Windows.Forms.DataGridView
Public Class Aaviairo
    ''' <summary>
    ''' False while PictureBox1 shows the current row's photo, either from the path in CantoTextBox
    ''' or bound to the Foto column. True while it shows the image saved in miimage. Load sets it to
    ''' True, and only Button40 flips it. The refresh handlers reload the path image only while it
    ''' is False.
    ''' </summary>
    Dim activarfoto As Boolean
    ''' <summary>
    ''' A PictureBox that is never placed on the form. It only holds the image PictureBox1 had when
    ''' the form was shown, so Button40 can put that image back after the photo view is turned off.
    ''' </summary>
    Dim miimage As New PictureBox
    Private Sub PajarosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate comes first so an edit still pending in a bound control reaches its row.
        ' EndEdit then commits the current row, and only then does UpdateAll write the dataset's
        ' changes. Reversing these steps would leave the last edit out of the save.
        Me.Validate()
        Me.PajarosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

    End Sub
    ''' <summary>
    ''' Colors column 4 by its code: "M" green, "H" peru, "X" medium orchid. Any other value keeps
    ''' its current color. It always returns 0. Callers run it after each filter or sort change so
    ''' the rows now shown get their colors.
    ''' </summary>
    Public Function colorporsexo() As Integer
        ' If any row throws, for example a cell whose Value is Nothing so that ToString fails, the
        ' loop stops there. The Catch swallows the error, so rows after that one keep their
        ' previous colors.
        Try
            For Each row As DataGridViewRow In PajarosDataGridView.Rows
                If row.Cells(4).Value.ToString = "M" Then
                    row.Cells(4).Style.ForeColor = Color.Green

                End If
                If row.Cells(4).Value.ToString = "H" Then
                    row.Cells(4).Style.ForeColor = Color.Peru
                End If
                If row.Cells(4).Value.ToString = "X" Then
                    row.Cells(4).Style.ForeColor = Color.MediumOrchid
                End If
            Next

        Catch ex As Exception
            Err.Clear()
        End Try

        Return 0
    End Function
    ''' <summary>
    ''' Returns the age between two dates as years, months and days, and writes the same text to
    ''' ToolStripStatusLabel4. Example: start 20 March 2020, end 5 January 2024 gives days 5-20=-15,
    ''' months 1-3=-2, years 4. Days are negative, so the month length of March (31) is used: days
    ''' 31-20+5=16 and months -3. Months are negative, so months become 9 and years 3. The result is
    ''' "03-a 09-m 16-d".
    ''' </summary>
    Public Function TuEdad(ByVal dInicio As Date, ByVal dFin As Date) As String
        Dim dCad As String
        Dim lD, lM, lA, lDiasMes As Int32

        lD = Microsoft.VisualBasic.Day(dFin) - Microsoft.VisualBasic.Day(dInicio)
        lM = DatePart("m", dFin) - DatePart("m", dInicio)
        ' DateDiff with "yyyy" counts calendar year boundaries crossed, not whole years lived. The
        ' two corrections below take off the year or month that has not yet been completed.
        lA = DateDiff("yyyy", dInicio, dFin)

        If lD < 0 Then
            ' DateSerial with day 0 of the following month gives the last day of the start month,
            ' so lDiasMes is that month's length, for example 28 or 29 for February. The borrowed
            ' days come from the start date's month, not from the month before the end date.
            lDiasMes = DateAndTime.Day(DateSerial(Year(dInicio), Month(dInicio) + 1, 0))
            lD = lDiasMes - Microsoft.VisualBasic.Day(dInicio) + Microsoft.VisualBasic.Day(dFin)
            lM = lM - 1
        End If
        If lM < 0 Then
            lM = 12 + lM
            lA = lA - 1
        End If

        ' Each part is padded to two digits with "00". A value of 100 or more simply shows more
        ' digits.
        dCad = Microsoft.VisualBasic.Format(lA, "00-a ") & Microsoft.VisualBasic.Format(lM, "00-m ") & Microsoft.VisualBasic.Format(lD, "00-d")
        ToolStripStatusLabel4.Text = dCad
        Return dCad

    End Function
    ''' <summary>
    ''' Returns True for any key code that is not a digit or backspace, so a KeyPress handler can
    ''' put the result straight into e.Handled to block the key. Character codes match the Keys
    ''' values: '0'..'9' are 48..57, equal to Keys.D0..Keys.D9, and backspace is 8, equal to
    ''' Keys.Back. Example: '7' (55) returns False and is let through; 'a' (97) returns True and is
    ''' blocked.
    ''' </summary>
    Private Function soloNumeros(ByVal KCode As Int16) As Boolean
        ' Teclas permitidas: dígitos y VK_BACK ("borrar")
        If (KCode >= Keys.D0) And (KCode <= Keys.D9) Or KCode = Keys.Back Then
            ' Si es presionado alguna de esas teclas retorna false 
            Return False

            ' en cualquier otro caso retorna true
        Else
            Return True

        End If
    End Function

    Private Sub Aaviario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table must be filled before the column widths and colors below, because those steps
        ' index the grid's columns and rows.
        Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
        ' Widths are fractions of the form width. Columns 0, 1 and 4 take 1/13, columns 2 and 3
        ' take 1/6, and column 5 takes 1/4.5. For a form 1300 wide that gives 100, 100, about 217,
        ' about 217, 100 and about 289. The Double result is converted to the Integer Width.
        PajarosDataGridView.Columns.Item(0).Width = Me.Width / 13
        PajarosDataGridView.Columns.Item(1).Width = Me.Width / 13
        PajarosDataGridView.Columns.Item(2).Width = Me.Width / 6
        PajarosDataGridView.Columns.Item(3).Width = Me.Width / 6
        PajarosDataGridView.Columns.Item(4).Width = Me.Width / 13
        PajarosDataGridView.Columns.Item(5).Width = Me.Width / 4.5
        ' Reads the saved "incluirfotox" value written by CheckBox11_Click. The box's current
        ' state is the default when nothing has been saved. Only this value decides whether
        ' OK_Button and Cancel_Button also copy the photo.
        Me.CheckBox11.Checked = CBool(GetSetting("MyApp", "FormSettings", "incluirfotox", Me.CheckBox11.Checked))

        ' The same coloring as colorporsexo, but outside any Try. An exception here, such as a
        ' Nothing cell value, leaves Load before On Error below takes effect.
        For Each row As DataGridViewRow In PajarosDataGridView.Rows
            If row.Cells(4).Value.ToString = "M" Then
                row.Cells(4).Style.ForeColor = Color.Green

            End If
            If row.Cells(4).Value.ToString = "H" Then
                row.Cells(4).Style.ForeColor = Color.Peru
            End If
            If row.Cells(4).Value.ToString = "X" Then
                row.Cells(4).Style.ForeColor = Color.MediumOrchid
            End If
        Next

        ' From here to the end of Load, errors are ignored. If the cursor file is missing,
        ' PictureBox1 keeps its default cursor and activarfoto is still set.
        On Error Resume Next
        PictureBox1.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
        activarfoto = True

    End Sub

    Private Sub PajarosBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosBindingNavigator.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PajarosBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles PajarosBindingNavigator.RefreshItems

    End Sub

    ''' <summary>
    ''' Resets the view: it drops the filter and sort, puts the six columns back in their data
    ''' order, restores the widths set in Load, recolors, and reloads the path image when the photo
    ''' view is on. A sound plays if Form1.ActivaSonido is checked.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Me.PajarosBindingSource.RemoveFilter()
        Me.PajarosBindingSource.RemoveSort()

        ' DisplayIndex only changes where a column is drawn. Resetting indexes 0..5 undoes any
        ' reordering the user did by dragging columns.
        PajarosDataGridView.Columns.Item(0).DisplayIndex = 0
        PajarosDataGridView.Columns.Item(1).DisplayIndex = 1
        PajarosDataGridView.Columns.Item(2).DisplayIndex = 2
        PajarosDataGridView.Columns.Item(3).DisplayIndex = 3
        PajarosDataGridView.Columns.Item(4).DisplayIndex = 4
        PajarosDataGridView.Columns.Item(5).DisplayIndex = 5

        PajarosDataGridView.Columns.Item(0).Width = Me.Width / 13
        PajarosDataGridView.Columns.Item(1).Width = Me.Width / 13
        PajarosDataGridView.Columns.Item(2).Width = Me.Width / 6
        PajarosDataGridView.Columns.Item(3).Width = Me.Width / 6
        PajarosDataGridView.Columns.Item(4).Width = Me.Width / 13
        PajarosDataGridView.Columns.Item(5).Width = Me.Width / 4.5

        colorporsexo()

        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                ' On Error Resume Next stays in force for the rest of this handler, so a failed
                ' image path and a missing or unplayable sound file are both ignored.
                On Error Resume Next

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If

        End If
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next

            My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub PajarosDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Toggles what PictureBox1 shows, based on Form1.Lgenecarpeta and activarfoto. In path mode it
    ''' switches between the file named in CantoTextBox (flag False) and the saved miimage (flag
    ''' True). In bound mode it switches between a binding to the Foto column (flag False) and
    ''' miimage (flag True). Exit Sub after each branch matters: each branch flips activarfoto, so
    ''' without it a later test would see the new value and run a second branch in the same click.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        If Form1.Lgenecarpeta.Checked = True And activarfoto = True Then
            activarfoto = False
            ' Clearing the bindings first stops the Foto binding from overwriting the image set
            ' from the path.
            PictureBox1.DataBindings.Clear()
            Try
                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
            Exit Sub
        End If
        If Form1.Lgenecarpeta.Checked = True And activarfoto = False Then
            activarfoto = True
            PictureBox1.DataBindings.Clear()
            PictureBox1.BorderStyle = BorderStyle.FixedSingle
            Try
                ' Restores the image saved in Shown. If Shown saw no image, miimage.Image is
                ' Nothing and the box is left empty.
                PictureBox1.Image = miimage.Image

            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
            Exit Sub
        End If
        If Form1.Lgenecarpeta.Checked = False Then
            If activarfoto = True Then
                PictureBox1.DataBindings.Clear()
                ' The binding's formatting flag is True so the stored Foto value can be converted
                ' to an image. From then on, each row change updates the picture without the path
                ' refresh used in the other mode.
                PictureBox1.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                activarfoto = False
                PictureBox1.BorderStyle = BorderStyle.Fixed3D
                Exit Sub
            End If
            If activarfoto = False Then
                PictureBox1.DataBindings.Clear()
                activarfoto = True
                PictureBox1.BorderStyle = BorderStyle.FixedSingle
                Try

                    PictureBox1.Image = miimage.Image

                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()
                End Try
                Exit Sub
            End If

        End If

    End Sub

    Private Sub PajarosDataGridView_CellContentClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PajarosDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' A header click sorts the grid, so the colors are applied again to the reordered rows.
    ''' </summary>
    Private Sub PajarosDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PajarosDataGridView.ColumnHeaderMouseClick
        colorporsexo()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' A DataView filter expression: only rows whose Sexo is exactly 'M' stay in view.
        ' ToolStripButton7 does the same with 'H'.
        Me.PajarosBindingSource.Filter = "Sexo='M'"
        colorporsexo()
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                On Error Resume Next

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If
        End If
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next

            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Me.PajarosBindingSource.Filter = "Sexo='H'"
        colorporsexo()
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                On Error Resume Next

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If
        End If
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next

            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Enables the male and female copy buttons before clearing the filter. Those buttons are
    ''' otherwise left as the designer set them.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        OK_Button.Enabled = True
        Cancel_Button.Enabled = True
        Me.PajarosBindingSource.RemoveFilter()
        colorporsexo()
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                On Error Resume Next

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If
        End If
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next

            My.Computer.Audio.Play(Application.StartupPath + "\Resource\retroceso.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub BindingNavigatorPositionItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Click

    End Sub

    ''' <summary>
    ''' The position box changes text when the current record changes, so this is where the status
    ''' bar age is refreshed. An empty birth date shows "Edad ?" and TuEdad is not called. Otherwise
    ''' the text is converted to a Date as the first argument and compared with the current time.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        If FechaNacimientoTextBox.Text.ToString = "" Then
            ToolStripStatusLabel4.Text = "Edad ?"
            Exit Sub
        End If
        TuEdad(FechaNacimientoTextBox.Text, Now())

    End Sub

    Private Sub FechaNacimientoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaNacimientoTextBox.TextChanged
        On Error Resume Next
        ' Copies the birth date text into the first status label on every change, including while
        ' the user types.
        ToolStripStatusLabel1.Text = FechaNacimientoTextBox.Text

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Prefix match on Jaula: "12" also matches "120" and "12B". An empty box gives LIKE
            ' '%', which keeps every row with a non-null Jaula.
            Me.PajarosBindingSource.Filter = "Jaula LIKE '" & TextBox1.Text.Replace("'", "''") & "%'"
        Catch ex As Exception
            ' If the filter expression is rejected, the previous filter stays in place and the
            ' handler goes on to recolor and refresh the image.
            Err.Clear()
        End Try
        colorporsexo()
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then

                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lets through only digits and backspace. Once the box holds more than three characters, the
    ''' pressed key is turned into a backspace. Example: with "2023" typed, pressing '4' deletes the
    ''' '3' instead of adding a digit, so typing cannot go past four characters.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        e.Handled = soloNumeros(Asc(e.KeyChar))
        If TextBox2.TextLength > 3 Then
            e.KeyChar = Convert.ToChar(Keys.Back)
        End If


    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            ' Prefix filter on Año: "20" keeps years starting with 20. An empty box gives LIKE
            ' '%'.
            Me.PajarosBindingSource.Filter = "Año LIKE '" & TextBox2.Text & "%'"

        Catch ex As Exception
            Err.Clear()
        End Try
        colorporsexo()
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()

                End Try

            End If
        End If
    End Sub

    Private Sub PajarosDataGridView_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PajarosDataGridView.KeyUp
    End Sub

    ''' <summary>
    ''' Releasing the mouse on the grid may have selected another row, so the path image is reloaded
    ''' for the current record when the photo view is on.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns the wheel into a one-row move of the current cell in column 0: a negative Delta moves
    ''' down, a positive Delta moves up. At the first or last row the new index is out of range. On
    ''' Error Resume Next skips that assignment, so the selection stays where it is.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseWheel
        If (e.Delta < 0) Then
            On Error Resume Next

            PajarosDataGridView.CurrentCell = PajarosDataGridView.Item(0, PajarosDataGridView.CurrentCell.RowIndex + 1)
        End If
        If (e.Delta > 0) Then
            On Error Resume Next

            PajarosDataGridView.CurrentCell = PajarosDataGridView.Item(0, PajarosDataGridView.CurrentCell.RowIndex - 1)
        End If
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                On Error Resume Next

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If
        End If
    End Sub


    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            ' Quotes in the typed name are doubled, so a name with an apostrophe still forms a
            ' valid LIKE string. The match is a prefix match, like the cage filter.
            Me.PajarosBindingSource.Filter = "Pajaro LIKE '" & TextBox3.Text.Replace("'", "''") & "%'"

        Catch ex As Exception
            ' A rejected filter also clears the picture, then the handler continues to recolor and
            ' refresh.
            PictureBox1.Image = Nothing
            Err.Clear()

        End Try
        colorporsexo()

        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected bird into the parejas form as the father and saves parejas' Parejas
    ''' table. It does nothing without a current row. A row marked "X", or one whose sex is not "M",
    ''' asks for confirmation, and No cancels. A null sex cell skips both prompts. Grid columns
    ''' used: 1, 2, 3, 5 and 6 for the main fields, 8 for the extra field, 10..15 for the
    ''' grandparent data.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim N_padre, AnillaPadre, Padre, AñoPadre, NotaPadre, e1 As String
        Dim i As Integer
        Dim Trata1PAR, Trata2PAR, Trata3PAR, Trata1PC, Trata1MC, Trata2MC, Trata3MC As String
        If PajarosDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The row's value is compared to "X" as an Object. The DBNull test comes first, and
        ' AndAlso stops there, so a null cell never reaches the comparison.
        If PajarosDataGridView.CurrentRow.Cells(4).Value IsNot DBNull.Value AndAlso PajarosDataGridView.CurrentRow.Cells(4).Value = "X" Then
            If MsgBox("El conejo seleccionado figura como muerto, quieres de todas formas ingresar este conejo como macho ", vbInformation + vbYesNo, "CuniCria error al seleccionar el conejo") = vbNo Then
                Exit Sub
            End If
        End If
        If PajarosDataGridView.CurrentRow.Cells(4).Value IsNot DBNull.Value AndAlso Not PajarosDataGridView.CurrentRow.Cells(4).Value = "M" Then
            If MsgBox("Parece que el sexo elegido para esta pareja no corresponde a un Macho, quieres de todas formas ingresar este conejo como macho ", vbInformation + vbYesNo, "CuniCria error con el sexo del conejo") = vbNo Then
                Exit Sub
            End If
        End If

        Try
            N_padre = ""
            AnillaPadre = ""
            AñoPadre = ""
            Padre = ""
            NotaPadre = ""
            e1 = ""
            Trata1PC = ""
            Trata1PAR = ""
            Trata2PAR = ""
            Trata3PAR = ""
            Trata1MC = ""
            Trata2MC = ""
            Trata3MC = ""

            N_padre = PajarosDataGridView.CurrentRow.Cells(1).Value.ToString
            AnillaPadre = PajarosDataGridView.CurrentRow.Cells(2).Value.ToString
            AñoPadre = PajarosDataGridView.CurrentRow.Cells(3).Value.ToString
            Padre = PajarosDataGridView.CurrentRow.Cells(5).Value.ToString
            NotaPadre = PajarosDataGridView.CurrentRow.Cells(6).Value.ToString
            e1 = Me.FechaNacimientoTextBox.Text
            ' Column 8 and columns 10..15 are read with Value.ToString. A Nothing value throws,
            ' and the Catch at the end reports it and clears Tratamiento2TextBox.
            Trata1PC = PajarosDataGridView.CurrentRow.Cells(8).Value.ToString
            TextBox4.Text = PajarosDataGridView.CurrentRow.Cells(10).Value.ToString 'FPadre
            TextBox5.Text = PajarosDataGridView.CurrentRow.Cells(11).Value.ToString 'FPadreAnilla
            TextBox6.Text = PajarosDataGridView.CurrentRow.Cells(12).Value.ToString 'FPadreVariedad
            TextBox7.Text = PajarosDataGridView.CurrentRow.Cells(13).Value.ToString 'FMadre
            TextBox8.Text = PajarosDataGridView.CurrentRow.Cells(14).Value.ToString 'FMadreAnilla
            TextBox9.Text = PajarosDataGridView.CurrentRow.Cells(15).Value.ToString 'FMadreVariedad

            ' Trims each text box to 100 characters. The For end value is read once, so for a
            ' length L over 100 the passes i = 101..L each delete the last character. Example:
            ' length 105 gives five passes and leaves 100 characters. At 100 or fewer nothing is
            ' removed. The same loop is repeated for TextBox5..TextBox9.
            For i = 0 To TextBox4.TextLength
                If i > 100 Then
                    TextBox4.SelectionStart = TextBox4.TextLength - 1
                    TextBox4.SelectionLength = TextBox4.TextLength
                    TextBox4.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox5.TextLength
                If i > 100 Then
                    TextBox5.SelectionStart = TextBox5.TextLength - 1
                    TextBox5.SelectionLength = TextBox5.TextLength
                    TextBox5.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox6.TextLength
                If i > 100 Then
                    TextBox6.SelectionStart = TextBox6.TextLength - 1
                    TextBox6.SelectionLength = TextBox6.TextLength
                    TextBox6.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox7.TextLength
                If i > 100 Then
                    TextBox7.SelectionStart = TextBox7.TextLength - 1
                    TextBox7.SelectionLength = TextBox7.TextLength
                    TextBox7.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox8.TextLength
                If i > 100 Then
                    TextBox8.SelectionStart = TextBox8.TextLength - 1
                    TextBox8.SelectionLength = TextBox8.TextLength
                    TextBox8.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox9.TextLength
                If i > 100 Then
                    TextBox9.SelectionStart = TextBox9.TextLength - 1
                    TextBox9.SelectionLength = TextBox9.TextLength
                    TextBox9.SelectedText = ""
                End If
            Next

            Trata1PAR = TextBox4.Text
            Trata2PAR = TextBox5.Text
            Trata3PAR = TextBox6.Text
            Trata1MC = TextBox7.Text
            Trata2MC = TextBox8.Text
            Trata3MC = TextBox9.Text

            If Me.CheckBox11.Checked = True Then
                If Form1.Lgenecarpeta.Checked = False Then
                    PictureBox1.DataBindings.Clear()
                    PictureBox1.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))

                    parejas.fotodelpadre.DataBindings.Clear()
                    parejas.fotodelpadre.DataBindings.Add(New Binding("IMAGE", parejas.ParejasBindingSource, "FotoPadre", True))
                    parejas.fotodelpadre.Image = PictureBox1.Image
                End If
                If Form1.Lgenecarpeta.Checked = True Then
                    parejas.fotodelpadre.DataBindings.Clear()
                    Dim Dato() As String = parejas.Tratamiento1TextBox.Lines
                    ' ReDim Preserve makes the array exactly three elements long. Missing lines
                    ' become Nothing and are joined as empty lines. Any lines after the third are
                    ' dropped. Example: lines {"x.jpg"} become {"x.jpg", "", ""} before Dato(0) is
                    ' replaced with the father's path. Cancel_Button writes the mother's path to
                    ' Dato(1) of the same text.
                    ReDim Preserve Dato(2)
                    Dato(0) = Me.CantoTextBox.Text
                    parejas.fotodelpadre.ImageLocation = Dato(0)
                    parejas.Tratamiento1TextBox.Text = Join(Dato, vbNewLine)
                End If

            End If

            parejas.N_padreTextBox1.Text = N_padre
            parejas.AnillaPadreTextBox1.Text = AnillaPadre
            parejas.AñoPadreTextBox1.Text = AñoPadre
            parejas.PadreTextBox1.Text = Padre
            parejas.NotaPadreTextBox1.Text = NotaPadre
            parejas.OtrodatopadreTextBox.Text = Trata1PC
            parejas._1nuevoPar200TextBox.Text = e1

            ' Rebuilds Tratamiento2TextBox from scratch as six lines, each ending in a newline:
            ' father, his ring and variety, then mother, her ring and variety, all from grid
            ' columns 10..15. Cancel_Button fills Tratamiento3TextBox the same way.
            parejas.Tratamiento2TextBox.Text = ""
            parejas.Tratamiento2TextBox.Text = parejas.Tratamiento2TextBox.Text & Trata1PAR & vbNewLine
            parejas.Tratamiento2TextBox.Text = parejas.Tratamiento2TextBox.Text & Trata2PAR & vbNewLine
            parejas.Tratamiento2TextBox.Text = parejas.Tratamiento2TextBox.Text & Trata3PAR & vbNewLine
            parejas.Tratamiento2TextBox.Text = parejas.Tratamiento2TextBox.Text & Trata1MC & vbNewLine
            parejas.Tratamiento2TextBox.Text = parejas.Tratamiento2TextBox.Text & Trata2MC & vbNewLine
            parejas.Tratamiento2TextBox.Text = parejas.Tratamiento2TextBox.Text & Trata3MC & vbNewLine

            ' Same order as a save on this form: validate parejas' controls, end the current edit,
            ' then write its Parejas table through its table adapter.
            parejas.Validate()
            parejas.ParejasBindingSource.EndEdit()
            parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)
            ' Marks the Parejas rows of this form's own dataset as unchanged. Cancel_Button has no
            ' matching step.
            Me.AviCDatosDataSet.Tables("Parejas").AcceptChanges()
            If Me.CheckBox11.Checked = True Then
                ' Once the save is done, fotodelpadre is unbound so a later row change in parejas
                ' does not keep the copied image tied to FotoPadre.
                parejas.fotodelpadre.DataBindings.Clear()
            End If
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            ' On any error, the half-built text is removed and the error text and number are shown
            ' together in one message.
            parejas.Tratamiento2TextBox.Text = ""
            MsgBox(Err.Description & Err.Number, vbInformation, "CuniCria Error . . .")
            Err.Clear()

        End Try

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Dim N_madre, AnillaMadre, Madre, AñoMadre, NotaMadre, e2 As String
        Dim i As Integer
        Dim Trata1PAR, Trata2PAR, Trata3PAR, Trata1PC, Trata1MC, Trata2MC, Trata3MC As String

        If PajarosDataGridView.CurrentRow Is Nothing Then Exit Sub
        If PajarosDataGridView.CurrentRow.Cells(4).Value IsNot DBNull.Value AndAlso PajarosDataGridView.CurrentRow.Cells(4).Value = "X" Then
            If MsgBox("El conejo seleccionado figura como muerto, quieres de todas formas ingresar este conejo como hembra ", vbInformation + vbYesNo, "CuniCria error al seleccionar el conejo") = vbNo Then
                Exit Sub
            End If
        End If
        If PajarosDataGridView.CurrentRow.Cells(4).Value IsNot DBNull.Value AndAlso Not (PajarosDataGridView.CurrentRow.Cells(4).Value = "H") Then
            If MsgBox("Parece que el sexo elegido para esta pareja no corresponde a una Hembra, quieres de todas formas ingresar este conejo como hembra ", vbInformation + vbYesNo, "CuniCria error con el sexo del conejo") = vbNo Then
                Exit Sub
            End If
        End If

        Try
            N_madre = ""
            AnillaMadre = ""
            AñoMadre = ""
            Madre = ""
            NotaMadre = ""
            e2 = ""
            Trata1PC = ""
            Trata1PAR = ""
            Trata2PAR = ""
            Trata3PAR = ""
            Trata1MC = ""
            Trata2MC = ""
            Trata3MC = ""

            N_madre = PajarosDataGridView.CurrentRow.Cells(1).Value.ToString
            AnillaMadre = PajarosDataGridView.CurrentRow.Cells(2).Value.ToString
            AñoMadre = PajarosDataGridView.CurrentRow.Cells(3).Value.ToString
            Madre = PajarosDataGridView.CurrentRow.Cells(5).Value.ToString
            NotaMadre = PajarosDataGridView.CurrentRow.Cells(6).Value.ToString
            e2 = Me.FechaNacimientoTextBox.Text
            Trata1PC = PajarosDataGridView.CurrentRow.Cells(8).Value.ToString
            TextBox4.Text = PajarosDataGridView.CurrentRow.Cells(10).Value.ToString 'FPadre
            TextBox5.Text = PajarosDataGridView.CurrentRow.Cells(11).Value.ToString 'FPadreAnilla
            TextBox6.Text = PajarosDataGridView.CurrentRow.Cells(12).Value.ToString 'FPadreVariedad
            TextBox7.Text = PajarosDataGridView.CurrentRow.Cells(13).Value.ToString 'FMadre
            TextBox8.Text = PajarosDataGridView.CurrentRow.Cells(14).Value.ToString 'FMadreAnilla
            TextBox9.Text = PajarosDataGridView.CurrentRow.Cells(15).Value.ToString 'FMadreVariedad

            For i = 0 To TextBox4.TextLength
                If i > 100 Then
                    TextBox4.SelectionStart = TextBox4.TextLength - 1
                    TextBox4.SelectionLength = TextBox4.TextLength
                    TextBox4.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox5.TextLength
                If i > 100 Then
                    TextBox5.SelectionStart = TextBox5.TextLength - 1
                    TextBox5.SelectionLength = TextBox5.TextLength
                    TextBox5.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox6.TextLength
                If i > 100 Then
                    TextBox6.SelectionStart = TextBox6.TextLength - 1
                    TextBox6.SelectionLength = TextBox6.TextLength
                    TextBox6.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox7.TextLength
                If i > 100 Then
                    TextBox7.SelectionStart = TextBox7.TextLength - 1
                    TextBox7.SelectionLength = TextBox7.TextLength
                    TextBox7.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox8.TextLength
                If i > 100 Then
                    TextBox8.SelectionStart = TextBox8.TextLength - 1
                    TextBox8.SelectionLength = TextBox8.TextLength
                    TextBox8.SelectedText = ""
                End If
            Next
            For i = 0 To TextBox9.TextLength
                If i > 100 Then
                    TextBox9.SelectionStart = TextBox9.TextLength - 1
                    TextBox9.SelectionLength = TextBox9.TextLength
                    TextBox9.SelectedText = ""
                End If
            Next

            Trata1PAR = TextBox4.Text
            Trata2PAR = TextBox5.Text
            Trata3PAR = TextBox6.Text
            Trata1MC = TextBox7.Text
            Trata2MC = TextBox8.Text
            Trata3MC = TextBox9.Text

            If Me.CheckBox11.Checked = True Then
                If Form1.Lgenecarpeta.Checked = False Then
                    PictureBox1.DataBindings.Clear()
                    PictureBox1.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))

                    parejas.fotodelamadre.DataBindings.Clear()
                    parejas.fotodelamadre.DataBindings.Add(New Binding("IMAGE", parejas.ParejasBindingSource, "FotoMadre", True))
                    parejas.fotodelamadre.Image = PictureBox1.Image
                End If
                If Form1.Lgenecarpeta.Checked = True Then
                    parejas.fotodelamadre.DataBindings.Clear()
                    Dim Dato() As String = parejas.Tratamiento1TextBox.Lines
                    ReDim Preserve Dato(2)
                    Dato(1) = Me.CantoTextBox.Text
                    parejas.fotodelamadre.ImageLocation = Dato(1)
                    parejas.Tratamiento1TextBox.Text = Join(Dato, vbNewLine)
                End If

            End If

            parejas.N_madreTextBox1.Text = N_madre
            parejas.AnillaMadreTextBox1.Text = AnillaMadre
            parejas.AñoMadreTextBox1.Text = AñoMadre
            parejas.MadreTextBox1.Text = Madre
            parejas.NotaMadreTextBox1.Text = NotaMadre
            parejas.OtrodatomadreTextBox.Text = Trata1PC
            parejas._2nuevoPar200TextBox.Text = e2
            parejas.Tratamiento3TextBox.Text = ""

            parejas.Tratamiento3TextBox.Text = parejas.Tratamiento3TextBox.Text & Trata1PAR & vbNewLine
            parejas.Tratamiento3TextBox.Text = parejas.Tratamiento3TextBox.Text & Trata2PAR & vbNewLine
            parejas.Tratamiento3TextBox.Text = parejas.Tratamiento3TextBox.Text & Trata3PAR & vbNewLine
            parejas.Tratamiento3TextBox.Text = parejas.Tratamiento3TextBox.Text & Trata1MC & vbNewLine
            parejas.Tratamiento3TextBox.Text = parejas.Tratamiento3TextBox.Text & Trata2MC & vbNewLine
            parejas.Tratamiento3TextBox.Text = parejas.Tratamiento3TextBox.Text & Trata3MC & vbNewLine
            parejas.Validate()
            parejas.ParejasBindingSource.EndEdit()
            parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)

            If Me.CheckBox11.Checked = True Then
                parejas.fotodelamadre.DataBindings.Clear()
            End If
            ' Here the sound is wrapped in its own Try, so a missing file is ignored and does not
            ' trigger the error message in the outer Catch.
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)

                Catch ex As Exception
                    Err.Clear()

                End Try

            End If

        Catch ex As Exception
            parejas.Tratamiento3TextBox.Text = ""
            MsgBox(Err.Description & Err.Number, vbInformation, "CuniCria Error . . .")
            Err.Clear()

        End Try

    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged

    End Sub

    Private Sub CheckBox11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        ' Saves the state as "True" or "False" text under the same key that Load reads with CBool.
        SaveSetting("MyApp", "FormSettings", "incluirfotox", CStr(CheckBox11.Checked))
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        Try
            ' Nothing is opened when there is no image, or when the box shows its ErrorImage after
            ' a failed ImageLocation load. That keeps a placeholder out of the viewer.
            If PictureBox1.Image Is Nothing OrElse PictureBox1.Image Is PictureBox1.ErrorImage Then Exit Sub
            ' The viewer gets the same Image object, not a copy. Its title shows that image's
            ' pixel width and height.
            visorsolo.PictureBox1.Image = PictureBox1.Image
            visorsolo.Show()
            visorsolo.BringToFront()

            visorsolo.Text = "CuniCria      Imagen Ancho: " + visorsolo.PictureBox1.Image.Width.ToString + "  -  Alto: " + visorsolo.PictureBox1.Image.Height.ToString

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        On Error Resume Next
        ' Shows only rows whose Marcar1 column is true. On Error Resume Next means a rejected
        ' expression leaves the previous filter, and the handler continues.
        Me.PajarosBindingSource.Filter = "Marcar1 = true"
        colorporsexo()

        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                On Error Resume Next

                PictureBox1.ImageLocation = Me.CantoTextBox.Text
            End If
        End If
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click

    End Sub

    ''' <summary>
    ''' After the navigator moves to the first record, the path image is reloaded when the photo
    ''' view is on. A path that cannot be loaded clears the picture. The previous, next and last
    ''' buttons below do the same.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()

                End Try

            End If
        End If

    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click

    End Sub

    Private Sub BindingNavigatorMovePreviousItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()

                End Try

            End If
        End If
    End Sub


    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click

    End Sub

    Private Sub BindingNavigatorMoveNextItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveNextItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()

                End Try

            End If
        End If
    End Sub


    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click

    End Sub

    Private Sub BindingNavigatorMoveLastItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveLastItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If activarfoto = False Then
                Try
                    PictureBox1.ImageLocation = Me.CantoTextBox.Text
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after Load, once PictureBox1 has whatever image it starts with. That image is saved in
    ''' miimage for Button40 to restore. In path mode the Foto binding is removed so the bound
    ''' column does not replace images loaded from paths.
    ''' </summary>
    Private Sub Aaviairo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        miimage.Image = PictureBox1.Image
        If Form1.Lgenecarpeta.Checked = True Then
            PictureBox1.DataBindings.Clear()
        End If
    End Sub
End Class
