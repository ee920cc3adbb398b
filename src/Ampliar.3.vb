' Handles the toolbar, menu and mouse events of a form that lists bird records in
' PajarosDataGridView through PajarosBindingSource, with a movable GroupBox1 that shows the
' current record's photo. Filter and sort handlers change PajarosBindingSource and then call
' colorporsexo. They refresh the photo either through an ImagenEnlace binding to the Foto field or
' from the path in CantoTextBox, as Form1.Lgenecarpeta selects. Printing can hide columns
' according to Form1's menu check marks, then previews PrintDocument1, whose PrintPage handler
' asks MyDataGridViewPrinter to draw each page, and restores the columns afterwards. Column order
' and widths are read from saved settings when the form is shown, and the three GroupBox1 mouse
' handlers share Moviendose, PrimeraMovida and the cursor fields to drag the box and save its
' place.
Partial Public Class Ampliar
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripTextBox12 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FechaNacimientoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PajarosDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Timer3 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Used on every PrintPage event; it must hold a printer object before PrintDocument1 starts
    ''' rendering, or the DrawDataGridView call runs on Nothing.
    ''' </summary>
    Private MyDataGridViewPrinter As DataGridViewPrinter
    ''' <summary>
    ''' True from a mouse press on GroupBox1 until its release; while it is True, every MouseMove
    ''' over the box moves it.
    ''' </summary>
    Dim Moviendose As Boolean
    ''' <summary>
    ''' Marks that the press point of the current drag has already been captured; MouseUp resets it
    ''' so the next drag takes a fresh point.
    ''' </summary>
    Dim PrimeraMovida As Boolean
    ''' <summary>
    ''' Declared without a type, so both are Object; they hold the e.X and e.Y of a drag's first
    ''' move, and the Location arithmetic on them is late bound.
    ''' </summary>
    Dim posicionInicialCursorX, posicionInicialCursorY

    ''' <summary>
    ''' Fires when the navigator's position text changes, so the birth date and age boxes are
    ''' refilled from FechaNacimientoTextBox as the shown record changes.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged

        ' An empty birth date skips the age calculation and shows placeholder texts. Text that
        ' cannot be read as a date also skips the age calculation.
        If FechaNacimientoTextBox.Text = "" Then
            ToolStripTextBox12.Text = "Edad ?"
            ToolStripTextBox13.Text = "Sin fecha"
        Else
            ToolStripTextBox13.Text = FechaNacimientoTextBox.Text 'obtiene los datos exactos de la fecha de nacimiento txt
            'la mira y busca en la base de datos los pajaros, compara con la fecha del ordenador, si la hora de nuestra fecha
            'es mayor a la fecha de maquina muestra Edad: sumelo un a la edad en pantalla que obtiene desde la base de datos
            'sino asi se queda la edad en pantalla obtenida desde la base de datos
            If IsDate(FechaNacimientoTextBox.Text) Then
                ' NuevaEdad gets the parsed birth date and the current moment; CDate follows the
                ' current culture, so 05/03/2020 reads as 5 March with day-first settings and as 3
                ' May with month-first ones.
                NuevaEdad(CDate(FechaNacimientoTextBox.Text), Now)
            Else
                ToolStripTextBox12.Text = "Edad ?"
            End If
        End If


    End Sub

    Private Sub MenuStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseMove
        MenuStrip1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Focuses the box and selects its whole text so typing replaces it; for empty text Len gives 0
    ''' and nothing is selected.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ToolStripTextBox13.Focus()                      ' puesto el foco en la  ventana Anillaen el menu anillas
        ToolStripTextBox13.SelectionStart = 0          'posicionar en el primer caracter
        ToolStripTextBox13.SelectionLength = Len(ToolStripTextBox13.Text) 'seleccionar todo
    End Sub

    ''' <summary>
    ''' Same focus-and-select steps as ToolStripMenuItem11, applied to the age box.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ToolStripTextBox12.Focus()                      ' puesto el foco en la  ventana Anillaen el menu anillas
        ToolStripTextBox12.SelectionStart = 0          'posicionar en el primer caracter
        ToolStripTextBox12.SelectionLength = Len(ToolStripTextBox12.Text) 'seleccionar todo
    End Sub

    ''' <summary>
    ''' Prints the grid through a preview. Each of columns 0 to 9 is hidden when its Form1 menu item
    ''' is unchecked. The alternating row colour turns white unless colour printing is checked.
    ''' After the preview, every one of those ten columns is shown again.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Kept before any change so the Finally block can put the alternating colour back.
        Dim coloraintercambiar As Color
        coloraintercambiar = PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        ' Columns(n) indexes the collection, not the display order, so each Form1 item always
        ' hides the same field even after the user drags columns around.
        If Form1.CriadorToolStripMenuItem.Checked = False Then
            PajarosDataGridView.Columns(0).Visible = False
        End If
        If Form1.JaulaToolStripMenuItem.Checked = False Then
            PajarosDataGridView.Columns(1).Visible = False
        End If
        If Form1.PájaroToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(2).Visible = False
        End If
        If Form1.AnillaToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(3).Visible = False
        End If
        If Form1.AñoToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(4).Visible = False
        End If
        If Form1.SexoToolStripMenuItem.Checked = False Then
            PajarosDataGridView.Columns(5).Visible = False
        End If
        If Form1.VariedadToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(6).Visible = False
        End If
        If Form1.EstadoToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(7).Visible = False
        End If
        If Form1.CostoToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(8).Visible = False
        End If
        If Form1.PadresToolStripMenuItem1.Checked = False Then
            PajarosDataGridView.Columns(9).Visible = False
        End If

        If Form1.ActivaImprimirColormenu.Checked = False Then
            PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        End If

        ' The preview opens only when SetupThePrinting returns True. The column and colour restore
        ' below runs either way, also when the preview throws.
        Try
        If SetupThePrinting() Then
            Dim MyPrintPreviewDialog As New PrintPreviewDialog
            MyPrintPreviewDialog.Document = PrintDocument1
            PrintDocument1.PrintController = New Printing.StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
            MyPrintPreviewDialog.WindowState = FormWindowState.Maximized
            MyPrintPreviewDialog.Icon = parejas.Icon
            MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"
            ' Zoom 1 shows the page at full size instead of fitting it into the window.
            MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1
            ' ShowDialog blocks until the preview closes, so Dispose and the Finally restore run
            ' only after the user prints or closes it.
            MyPrintPreviewDialog.ShowDialog()
            MyPrintPreviewDialog.Dispose()

        End If
        Finally
        ' Makes columns 0 to 9 visible whatever they were before the click, so a column hidden
        ' beforehand also ends up visible.
        PajarosDataGridView.Columns(0).Visible = True
        PajarosDataGridView.Columns(1).Visible = True
        PajarosDataGridView.Columns(2).Visible = True
        PajarosDataGridView.Columns(3).Visible = True
        PajarosDataGridView.Columns(4).Visible = True
        PajarosDataGridView.Columns(5).Visible = True
        PajarosDataGridView.Columns(6).Visible = True
        PajarosDataGridView.Columns(7).Visible = True
        PajarosDataGridView.Columns(8).Visible = True
        PajarosDataGridView.Columns(9).Visible = True
        ' The saved colour is put back only while Form1.ToolStripMenuItem27 is unchecked; when it
        ' is checked, a white set above stays.
        If Not Form1.ToolStripMenuItem27.Checked Then
            PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = coloraintercambiar

        End If
        End Try

        ' segun lo que digan en el menu opciones sonido lanza tal y cual sonido
        If Form1.ActivaSonido.Checked = True Then
            ' A playback error, such as a missing wav file, is skipped.
            Try
            ' The path is built from the startup folder, so the wav must sit in a Resource
            ' subfolder beside the executable; Background returns at once while the sound plays.
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav",
                  AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Opens the Windows Printers folder through RunDll32; On Error Resume Next lets the handler go
    ''' on to the sound when Shell fails.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        On Error Resume Next
        Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder")
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav",
                  AudioPlayMode.Background)
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Runs the same toggle as ToolStripButton6, which shows or hides the photo box.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ToolStripButton6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts a drag; the reference point is not taken here but on the first MouseMove that
    ''' follows.
    ''' </summary>
    Private Sub GroupBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseDown
        Moviendose = True
        GroupBox1.Cursor = Cursors.NoMove2D
    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to the box, which moves with the cursor, so each move shifts the
    ''' box by the cursor's offset from the first point. A box at X 100 grabbed at e.X 40 and then
    ''' seen at e.X 55 moves to 155 - 40 = 115, where the cursor is again at e.X 40.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If Moviendose Then
            If Not PrimeraMovida Then
                PrimeraMovida = True
                posicionInicialCursorX = e.X
                posicionInicialCursorY = e.Y
            End If
            GroupBox1.Location = New Point(e.X + GroupBox1.Location.X - posicionInicialCursorX, e.Y + GroupBox1.Location.Y - posicionInicialCursorY)
        End If
    End Sub

    ''' <summary>
    ''' Ends the drag and stores the box's position and visibility in the FormSettings section.
    ''' </summary>
    Private Sub GroupBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseUp
        Moviendose = False
        PrimeraMovida = False
        GroupBox1.Cursor = Cursors.SizeAll
        'guardar posicion grubox foto
        SaveSetting("MyApp", "FormSettings", String.Concat("posisionimagex"), GroupBox1.Top.ToString)
        ' Top is stored under posisionimagex and Left under posimagegx, so code reading these keys
        ' back must pair them the same way.
        SaveSetting("MyApp", "FormSettings", String.Concat("posimagegx"), GroupBox1.Left.ToString)
        'guardar el estado de visibilidad del grubox imagen
        SaveSetting("MyApp", "FormSettings", String.Concat("visblimagegx"), GroupBox1.Visible.ToString)
    End Sub

    ''' <summary>
    ''' Toggles GroupBox1. Showing it connects PictureBox1 either to the current record's Foto field
    ''' through ImagenEnlace or, when Form1.Lgenecarpeta is checked, to the path in CantoTextBox.
    ''' Hiding it drops the binding. Each change of visibility is saved under visblimagegx.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If GroupBox1.Visible = False Then
            GroupBox1.Visible = True
            If Form1.Lgenecarpeta.Checked = False Then
                ' Clearing first keeps a repeated show from adding a second binding for the same
                ' property, which DataBindings rejects with an exception.
                PictureBox1.DataBindings.Clear()
                PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
            End If
            If Form1.Lgenecarpeta.Checked Then
                ' In file mode the picture comes from the path text instead of from the database
                ' field.
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If

            SaveSetting("MyApp", "FormSettings", String.Concat("visblimagegx"), GroupBox1.Visible.ToString)
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav",
                      AudioPlayMode.Background)
            End If
        Else
            If GroupBox1.Visible = True Then
                GroupBox1.Visible = False
                ' Without the binding, moving to other records no longer pushes their Foto value
                ' into the hidden picture box.
                PictureBox1.DataBindings.Clear()
                'guardar el estado de visibilidad del grubox imagen
                SaveSetting("MyApp", "FormSettings", String.Concat("visblimagegx"), GroupBox1.Visible.ToString)
                If Form1.ActivaSonido.Checked = True Then
                    On Error Resume Next
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav",
                          AudioPlayMode.Background)
                End If
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the jump box to its prompt text, selects it for typing and removes any filter so all
    ''' records are listed again.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        ToolStripTextBox1.Text = "Ir a la jaula"
        ToolStripTextBox1.Focus()
        ToolStripTextBox1.SelectionStart = 0
        ToolStripTextBox1.SelectionLength = Len(ToolStripTextBox1.Text)
        PajarosBindingSource.RemoveFilter()
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav",
                  AudioPlayMode.Background)
        End If
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each sex filter follows one pattern: set the filter expression, reload the file-based photo
    ''' of the new current record when the box is visible, then call colorporsexo because the listed
    ''' rows have changed.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' The expression uses DataColumn expression syntax; only rows whose Sexo equals M stay in
        ' the list.
        PajarosBindingSource.Filter = "Sexo='M'"
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked = True Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        colorporsexo()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        PajarosBindingSource.Filter = "Sexo='H'"
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked = True Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        colorporsexo()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        PajarosBindingSource.Filter = "Sexo='X'"
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked = True Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        colorporsexo()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        ' Removes only the filter; the current sort order stays.
        PajarosBindingSource.RemoveFilter()
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked = True Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        colorporsexo()
    End Sub

    ''' <summary>
    ''' Returns the grid to a default layout: no filter, ascending IDpajaros order, columns 0 to 9
    ''' in collection order, widths taken as fractions of the form width, and rows 22 pixels high.
    ''' </summary>
    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        PajarosBindingSource.RemoveFilter()
        PajarosBindingSource.RemoveSort()
        PajarosBindingSource.Sort = "IDpajaros ASC"
        colorporsexo()
        ' Other columns are shifted by these assignments as needed but are not placed explicitly.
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

        'ancho de columnas y alto de filas
        PajarosDataGridView.RowHeadersWidth = 30
        ' Each Double quotient is rounded to an Integer, halves to even. A 1000-pixel form gives
        ' 200, 50, 50, 67, 77, 50, 250, 83 and 62 (62.5 rounds down), and column 9 keeps its
        ' width.
        PajarosDataGridView.Columns(0).Width = Me.Width / 5
        PajarosDataGridView.Columns(1).Width = Me.Width / 20
        PajarosDataGridView.Columns(2).Width = Me.Width / 20
        PajarosDataGridView.Columns(3).Width = Me.Width / 15
        PajarosDataGridView.Columns(4).Width = Me.Width / 13
        PajarosDataGridView.Columns(5).Width = Me.Width / 20
        PajarosDataGridView.Columns(6).Width = Me.Width / 4
        PajarosDataGridView.Columns(7).Width = Me.Width / 12
        PajarosDataGridView.Columns(8).Width = Me.Width / 16
        Dim value As Integer

        ' With RowCount 0 the loop is skipped, and rows added later are not resized by this
        ' handler.
        For value = 0 To PajarosDataGridView.RowCount() - 1
            PajarosDataGridView.Rows(value).Height = 22
        Next value
    End Sub


    Private Sub DPajarosBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DPajarosBindingNavigator.RefreshItems

    End Sub

    ''' <summary>
    ''' Same photo-box toggle as ToolStripButton6.
    ''' </summary>
    Private Sub BoorarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoorarToolStripMenuItem1.Click
        ToolStripButton6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens the Printers folder like ToolStripButton5, without the sound.
    ''' </summary>
    Private Sub BorrarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripMenuItem1.Click
        On Error Resume Next
        Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder")
    End Sub

    ''' <summary>
    ''' Runs the same print preview as ToolStripButton4.
    ''' </summary>
    Private Sub BorrarLosTresColoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarLosTresColoresToolStripMenuItem.Click
        ToolStripButton4_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Called once per page while PrintDocument1 renders. DrawDataGridView returns True while rows
    ''' remain, and setting HasMorePages makes the print system raise this event again. On False,
    ''' HasMorePages keeps its default False and the job ends.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Cont_NPagePaint As Boolean = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)
        If Cont_NPagePaint = True Then e.HasMorePages = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Sends the shown image to the Visor form. Its bindings are cleared first so a data source
    ''' cannot overwrite the assigned Image. cargarposicionfoto is set to the string 2 before Show.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        If PictureBox1.Image Is Nothing Then
            MsgBox("No existe imagen", MsgBoxStyle.Information)
        Else
            Visor.FotoPictureBox.DataBindings.Clear()
            Visor.cargarposicionfoto = "2"
            Visor.FotoPictureBox.Image = PictureBox1.Image
            ' Show on the default instance reuses the open window when it already exists, and
            ' BringToFront raises it above this form.
            Visor.Show()
            Visor.BringToFront()
        End If
    End Sub

    Private Sub Ampliar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll

    End Sub


    ''' <summary>
    ''' Lays out the grid when the form is first displayed. With Form1.ConserPosición checked, order
    ''' and widths of columns 0 to 10 come from saved settings. Otherwise columns 0 to 9 get widths
    ''' from fixed fractions of the form width. Both branches then attach the photo source and call
    ''' colorporsexo.
    ''' </summary>
    Private Sub Ampliar_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Form1.ConserPosición.Checked = True Then

            ' GetSetting returns the column's current value as text when the key is missing, so
            ' the column stays put. A stored non-numeric string fails the implicit Integer
            ' conversion, and an index outside the column range raises an exception from the grid.
            PajarosDataGridView.Columns(0).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnacriadorx"), PajarosDataGridView.Columns(0).DisplayIndex.ToString)

            PajarosDataGridView.Columns(1).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnajaulax"), PajarosDataGridView.Columns(1).DisplayIndex.ToString)


            PajarosDataGridView.Columns(2).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnapajarox"), PajarosDataGridView.Columns(2).DisplayIndex.ToString)


            PajarosDataGridView.Columns(3).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnaanillax"), PajarosDataGridView.Columns(3).DisplayIndex.ToString)


            PajarosDataGridView.Columns(4).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnaañox"), PajarosDataGridView.Columns(4).DisplayIndex.ToString)


            PajarosDataGridView.Columns(5).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnasexox"), PajarosDataGridView.Columns(5).DisplayIndex.ToString)


            PajarosDataGridView.Columns(6).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnavariedadx"), PajarosDataGridView.Columns(6).DisplayIndex.ToString)


            PajarosDataGridView.Columns(7).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnaestadox"), PajarosDataGridView.Columns(7).DisplayIndex.ToString)


            PajarosDataGridView.Columns(8).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnacostox"), PajarosDataGridView.Columns(8).DisplayIndex.ToString)


            PajarosDataGridView.Columns(9).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnapadresx"), PajarosDataGridView.Columns(9).DisplayIndex.ToString)


            ' Column 10 is restored here, although the print and reset handlers touch only columns
            ' 0 to 9.
            PajarosDataGridView.Columns(10).DisplayIndex = GetSetting("MyApp", "FormSettings", String.Concat("colnamarcarx"), PajarosDataGridView.Columns(10).DisplayIndex.ToString)

            '---ancho __________
            PajarosDataGridView.Columns(0).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchocriadorx"), PajarosDataGridView.Columns(0).Width.ToString)


            PajarosDataGridView.Columns(1).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchojaulax"), PajarosDataGridView.Columns(1).Width.ToString)


            PajarosDataGridView.Columns(2).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchopajarox"), PajarosDataGridView.Columns(2).Width.ToString)


            PajarosDataGridView.Columns(3).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchoanillax"), PajarosDataGridView.Columns(3).Width.ToString)


            PajarosDataGridView.Columns(4).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchoañox"), PajarosDataGridView.Columns(4).Width.ToString)


            PajarosDataGridView.Columns(5).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchosexox"), PajarosDataGridView.Columns(5).Width.ToString)


            PajarosDataGridView.Columns(6).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchovariedadx"), PajarosDataGridView.Columns(6).Width.ToString)


            PajarosDataGridView.Columns(7).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchoestadox"), PajarosDataGridView.Columns(7).Width.ToString)


            PajarosDataGridView.Columns(8).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchocostox"), PajarosDataGridView.Columns(8).Width.ToString)


            PajarosDataGridView.Columns(9).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchopadresx"), PajarosDataGridView.Columns(9).Width.ToString)


            PajarosDataGridView.Columns(10).Width = GetSetting("MyApp", "FormSettings", String.Concat("anchomarcarx"), PajarosDataGridView.Columns(10).Width.ToString)
            ' Add runs here without a prior Clear, so this path expects PictureBox1 to have no
            ' Image binding yet when the form is shown.
            If Me.GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = False Then
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                Else
                    PictureBox1.DataBindings.Clear()
                End If

            End If
            ' In file mode the binding is cleared again and the picture is loaded from the path;
            ' the two If blocks split the data-bound and file cases.
            If Me.GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked Then
                    PictureBox1.DataBindings.Clear()
                    PictureBox1.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()

        Else
            ' Without saved layout, a 1160-pixel form gives column 0 a width of 1160 / 5.8 = 200
            ' and column 6 a width of 219 (1160 / 5.3 = 218.87), while column 10 keeps its
            ' designer width.
            PajarosDataGridView.Columns(0).Width = Me.Width / 5.8

            PajarosDataGridView.Columns(1).Width = Me.Width / 20
            PajarosDataGridView.Columns(2).Width = Me.Width / 20

            PajarosDataGridView.Columns(3).Width = Me.Width / 13
            PajarosDataGridView.Columns(4).Width = Me.Width / 13
            PajarosDataGridView.Columns(5).Width = Me.Width / 20
            PajarosDataGridView.Columns(6).Width = Me.Width / 5.3
            PajarosDataGridView.Columns(7).Width = Me.Width / 12
            PajarosDataGridView.Columns(8).Width = Me.Width / 16
            PajarosDataGridView.Columns(9).Width = Me.Width / 11
            If Me.GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = False Then
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                Else
                    PictureBox1.DataBindings.Clear()
                End If

            End If
            If Me.GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked Then
                    PictureBox1.DataBindings.Clear()
                    PictureBox1.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()

            colorporsexo()

        End If
    End Sub

    ''' <summary>
    ''' Toolbar version of the male filter: the same steps as ToolStripMenuItem22 plus a click
    ''' sound, whose playback error is cleared and ignored.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        PajarosBindingSource.Filter = "Sexo='M'"
        If Me.GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If

        colorporsexo()
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toolbar version of the female filter, with the same sound handling as ToolStripButton8.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        PajarosBindingSource.Filter = "Sexo='H'"
        If Me.GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If
        colorporsexo()
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click

    End Sub

    ''' <summary>
    ''' Clears the filter like ToolStripMenuItem25, but plays guardar.wav when sound is on.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        PajarosBindingSource.RemoveFilter()

        If Me.GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked Then
                PictureBox1.ImageLocation = CantoTextBox.Text
            End If
        End If


        colorporsexo()
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A header click can re-sort the rows, and colorporsexo is called on every such click.
    ''' </summary>
    Private Sub PajarosDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PajarosDataGridView.ColumnHeaderMouseClick
        colorporsexo()
    End Sub

    Private Sub PajarosDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PajarosDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' A downward wheel turn (negative Delta) moves to the next record and an upward one to the
    ''' previous record; Delta 0 does nothing. At either end of the list the move leaves the
    ''' position unchanged, yet Timer3 is still started while the photo box is visible.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseWheel
        If e.Delta < 0 Then
            If Form1.Lgenecarpeta.Checked Then
                PajarosBindingSource.MoveNext()
                If Me.GroupBox1.Visible Then
                    Me.Timer3.Enabled = True
                End If
            Else
                If Me.GroupBox1.Visible = True Then
                    ' With database photos the binding is removed before moving, so the record
                    ' change does not push a Foto value into PictureBox1 through it.
                    PictureBox1.DataBindings.Clear()
                End If
                PajarosBindingSource.MoveNext()
                If Me.GroupBox1.Visible = True Then
                    Me.Timer3.Enabled = True
                End If
            End If
        End If
        If e.Delta > 0 Then
            If Form1.Lgenecarpeta.Checked Then
                PajarosBindingSource.MovePrevious()
                If Me.GroupBox1.Visible = True Then
                    Me.Timer3.Enabled = True
                End If
            Else
                If Me.GroupBox1.Visible = True Then
                    PictureBox1.DataBindings.Clear()
                End If
                PajarosBindingSource.MovePrevious()
                If Me.GroupBox1.Visible = True Then
                    Me.Timer3.Enabled = True
                End If
            End If
        End If

    End Sub
End Class
