Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Opciones"

    ' The checkable options save their state under the key that Form1_Load reads back, and reopen
    ' the options menu so several can be changed in a row, as ToolStripMenuItem60 does.
    Private Sub ActivaSonido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivaSonido.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "activarsonidox", ActivaSonido.Checked)
    End Sub

    Private Sub AlIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlIniciar.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "aliniciarultimox", AlIniciar.Checked)
    End Sub

    Private Sub InformeCentrado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformeCentrado.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "informecentradox", InformeCentrado.Checked)
    End Sub

    Private Sub geraimpriclolr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles geraimpriclolr.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "gereraimprimex", geraimpriclolr.Checked)
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "ponerfecha2x", ToolStripMenuItem40.Checked)
    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "numerpage2x", ToolStripMenuItem41.Checked)
    End Sub

    Private Sub OrientaciónVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrientaciónVerticalToolStripMenuItem.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "orientasionx", OrientaciónVerticalToolStripMenuItem.Checked)
    End Sub

    Private Sub ToolStripestaña_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripestaña.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "pestañpajarosx", ToolStripestaña.Checked)
    End Sub

    Private Sub MostAvesC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostAvesC.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "totalcompradasx", MostAvesC.Checked)
        ToolStripTextBox1.Visible = MostAvesC.Checked
    End Sub

    ''' <summary>
    ''' Shows or hides the photos with the same switches as Form1_Load. Turned on, the photo of the
    ''' current record is loaded again as selecting the first tab does; turned off, it is taken away.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ToolStripMenuItem20.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "imagenactivadax", ToolStripMenuItem2.Checked)
        PictureBox5.Visible = ToolStripMenuItem2.Checked
        PictureBox16.Visible = ToolStripMenuItem2.Checked
        Button20.Enabled = ToolStripMenuItem2.Checked
        Button14.Enabled = ToolStripMenuItem2.Checked
        Button33.Enabled = ToolStripMenuItem2.Checked
        Button31.Enabled = ToolStripMenuItem2.Checked
        Button37.Enabled = ToolStripMenuItem2.Checked
        TrackBar1ave.Enabled = ToolStripMenuItem2.Checked
        TrackBar2ave.Enabled = ToolStripMenuItem2.Checked
        TrackBar3ave.Enabled = ToolStripMenuItem2.Checked
        If ToolStripMenuItem2.Checked Then
            fotoAve.Enabled = True
            If TabControl2.SelectedIndex = 0 Then TabControl2_SelectedIndexChanged(sender, e)
        Else
            fotoAve.DataBindings.Clear()
            fotoAve.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The alternate row colour is kept in TextBox1 as its ARGB number, the form Form1_Load reads
    ''' back from "alternaelcolox".
    ''' </summary>
    Private Sub AlternarCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlternarCol.Click
        Try
            ColorAlternar.Color = PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
            ColorAlternar.FullOpen = True
            If ColorAlternar.ShowDialog() = DialogResult.OK Then
                PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = ColorAlternar.Color
                AlternarCol.BackColor = ColorAlternar.Color
                TextBox1.Text = ColorAlternar.Color.ToArgb
                SaveSetting("MyApp", "FormSettings", "alternaelcolox", TextBox1.Text)
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ActivaSonido_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ActivaSonido.MouseMove, AlIniciar.MouseMove, InformeCentrado.MouseMove, geraimpriclolr.MouseMove, ToolStripMenuItem40.MouseMove, ToolStripMenuItem41.MouseMove, OrientaciónVerticalToolStripMenuItem.MouseMove, ToolStripestaña.MouseMove, MostAvesC.MouseMove, EuroToolStripMenuItem.MouseMove, DolarToolStripMenuItem.MouseMove, Guasimmoneda.MouseMove
        Cursor = Cursors.Hand
    End Sub

    ' Parent items open their drop-down by themselves; the hand cursor is set on it, as
    ' WebToolStripMenuItem does.
    Private Sub OpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesToolStripMenuItem.Click
        OpcionesToolStripMenuItem.DropDown.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        ToolStripMenuItem20.DropDown.Cursor = Cursors.Hand
    End Sub

    Private Sub SkinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkinToolStripMenuItem.Click
        SkinToolStripMenuItem.DropDown.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripTextBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox7.Click

    End Sub

#End Region

#Region "Moneda"

    ''' <summary>
    ''' The register's price column and the price box show the money format with the symbol of
    ''' TextBox12 while UsuarFmoneda is checked, as Form1_Load sets them at start.
    ''' </summary>
    Private Sub formatomoneda()
        On Error Resume Next
        If UsuarFmoneda.Checked = True Then
            PajarosDataGridView.Columns(8).DefaultCellStyle.Format = "#,#0.00 " & TextBox12.Text
        Else
            PajarosDataGridView.Columns(8).DefaultCellStyle.Format = "#,#0.00"
        End If
        ' The bound boxes are filled again from the record, so PrecioCompraTextBox_TextChanged
        ' formats the price with the new symbol.
        PajarosBindingSource.ResetCurrentItem()
    End Sub

    ''' <summary>
    ''' The item has a submenu, on which Mono does not apply CheckOnClick, so the click checks it here.
    ''' </summary>
    Private Sub UsuarFmoneda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuarFmoneda.Click
        UsuarFmoneda.Checked = Not UsuarFmoneda.Checked
        OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "useformmoney2x", UsuarFmoneda.Checked)
        UsuarFmoneda_MouseMove(sender, Nothing)
        formatomoneda()
    End Sub

    Private Sub EuroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EuroToolStripMenuItem.Click
        TextBox12.Text = "€"
        Guasimmoneda_Click(sender, e)
    End Sub

    Private Sub DolarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DolarToolStripMenuItem.Click
        TextBox12.Text = "$"
        Guasimmoneda_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the symbol typed in TextBox12 (or set by the Euro and Dollar items) under
    ''' "SimboloMoneda2x", which Form1_Load reads back.
    ''' </summary>
    Private Sub Guasimmoneda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Guasimmoneda.Click
        SaveSetting("MyApp", "FormSettings", "SimboloMoneda2x", TextBox12.Text)
        formatomoneda()
    End Sub

#End Region

#Region "Skin"

    ''' <summary>
    ''' Only the chosen skin item stays checked. Its index in the menu is saved under "sinskingx",
    ''' and the Style is the one Form1_Load gives that index at the next start. MacOSXBrushed has
    ''' its own handler.
    ''' </summary>
    Private Sub SinSkinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinSkinToolStripMenuItem.Click, XPAzulToolStripMenuItem.Click, XPToolStripMenuItem.Click, XPOlivaToolStripMenuItem.Click, XPROYALEToolStripMenuItem.Click, OfficeAzulToolStripMenuItem.Click, OfficeNegroToolStripMenuItem.Click, OfficeSilverToolStripMenuItem.Click, VistaAzulToolStripMenuItem.Click, VistaNegroToolStripMenuItem.Click, VistaSilverToolStripMenuItem.Click, AeroAzulToolStripMenuItem.Click, AeroNegroToolStripMenuItem.Click, AeroSilverToolStripMenuItem.Click, MacOSXLeopardToolStripMenuItem.Click, MacOSXiTunesToolStripMenuItem.Click
        Try
            Dim skins() As ToolStripMenuItem = {SinSkinToolStripMenuItem, XPAzulToolStripMenuItem, XPToolStripMenuItem, XPOlivaToolStripMenuItem, XPROYALEToolStripMenuItem, OfficeAzulToolStripMenuItem, OfficeNegroToolStripMenuItem, OfficeSilverToolStripMenuItem, VistaAzulToolStripMenuItem, VistaNegroToolStripMenuItem, VistaSilverToolStripMenuItem, AeroAzulToolStripMenuItem, AeroNegroToolStripMenuItem, AeroSilverToolStripMenuItem, MacOSXLeopardToolStripMenuItem, MacOSXiTunesToolStripMenuItem, MacOSXBrushedToolStripMenuItem}
            Dim estilos() As Integer = {0, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 11, 12, 13, 17, 18, 20}
            Dim n As Integer = Array.IndexOf(skins, sender)
            For Each skin As ToolStripMenuItem In skins
                skin.Checked = skin Is sender
            Next
            If n = 0 Then
                OsSkin1.TargetControls = 0
            Else
                OsSkin1.TargetControls = SkinSoft.OSSkin.TargetControls.All
                OsSkin1.Style = estilos(n)
            End If
            controlaskin.Text = n
            Call SaveSetting("MyApp", "FormSettings", "sinskingx", controlaskin.Text)
            SkinToolStripMenuItem.ShowDropDown()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

#End Region

#Region "Criador y logo"

    ''' <summary>
    ''' The breeder button opens the breeder menu (LogoCriador) under itself.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        LogoCriador.Show(Button23, 0, Button23.Height)
    End Sub

    Private Sub Button23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button23.MouseMove
        ayudas.Text = "Menú del criador: nombre del criadero, logo, guardar, deshacer o borrar sus datos"
    End Sub

    Private Sub LogoCriador_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles LogoCriador.Opening
        LogoCriador.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Saves the breeder boxes under the keys that the breeder tab and the prints read.
    ''' </summary>
    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        SaveSetting("MyApp", "FormSettings", "avinumerocrix", TextBox22.Text)
        SaveSetting("MyApp", "FormSettings", "avinombrex", TextBox13.Text)
        SaveSetting("MyApp", "FormSettings", "avidireccionx", TextBox14.Text)
        SaveSetting("MyApp", "FormSettings", "avilocalidadx", TextBox15.Text)
        SaveSetting("MyApp", "FormSettings", "aviprovinciax", TextBox16.Text)
        SaveSetting("MyApp", "FormSettings", "avipaisx", TextBox17.Text)
        SaveSetting("MyApp", "FormSettings", "avicodpostalx", TextBox18.Text)
        SaveSetting("MyApp", "FormSettings", "avinifx", TextBox19.Text)
        SaveSetting("MyApp", "FormSettings", "avitelefonox", TextBox20.Text)
        SaveSetting("MyApp", "FormSettings", "avifaxx", TextBox21.Text)
        If ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reloads the saved breeder data.
    ''' </summary>
    Private Sub DeshacerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeshacerToolStripMenuItem.Click
        LeerDatosDelCriador()
    End Sub

    ''' <summary>
    ''' Clears only the boxes; the saved data stays until Guardar, and Deshacer brings it back.
    ''' </summary>
    Private Sub BorrarDatosDelCriadorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarDatosDelCriadorToolStripMenuItem.Click
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
        TextBox19.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
    End Sub

    ''' <summary>
    ''' Cancel also returns an empty string, so cancelling leaves the name as it was.
    ''' </summary>
    Private Sub NombreDelAviarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreDelAviarioToolStripMenuItem.Click
        Dim nombre As String = InputBox("Nombre del criadero", " CuniCria 1.0", Label33.Text)
        If nombre = "" Then Exit Sub
        Label33.Text = nombre
        SaveSetting("MyApp", "FormSettings", "NombreAviariox", Label33.Text)
    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        NombreDelAviarioToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Label33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label33.MouseMove
        ayudas.Text = "Nombre del criadero, click para cambiarlo"
    End Sub

    ''' <summary>
    ''' The logo is the one row of the logotipo table, shown by ImageLogoPictureBox and printed by
    ''' Button48. The file's bytes are stored as they are; a new logo replaces the old one.
    ''' </summary>
    Private Sub InsertarLogoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertarLogoToolStripMenuItem.Click
        OpenFileDialog1.Title = "Insertar logo del criadero"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub
        Try
            borralogo()
            Dim logo As AviCDatosDataSet.logotipoRow = AviCDatosDataSet.logotipo.NewlogotipoRow()
            logo.ImageLogo = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
            AviCDatosDataSet.logotipo.AddlogotipoRow(logo)
            LogotipoTableAdapter.Update(AviCDatosDataSet.logotipo)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub BorrarLogoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarLogoToolStripMenuItem.Click
        Try
            borralogo()
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The logotipo table has no key, so its adapter can only insert: the stored logo is removed
    ''' with one DELETE, then the table is emptied in the dataset too.
    ''' </summary>
    Private Sub borralogo()
        Dim borra As New SqlCeCommand
        borra.CommandText = "DELETE FROM [logotipo]"
        borra.Connection = LogotipoTableAdapter.Connection
        borra.Connection.Open()
        Try
            borra.ExecuteNonQuery()
        Finally
            borra.Connection.Close()
        End Try
        AviCDatosDataSet.logotipo.Clear()
        ImageLogoPictureBox.Image = Nothing
    End Sub

    ' Typing in the breeder boxes needs nothing: Guardar and Deshacer of LogoCriador are always available.
    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress, TextBox14.KeyPress, TextBox15.KeyPress, TextBox16.KeyPress, TextBox17.KeyPress, TextBox18.KeyPress, TextBox19.KeyPress, TextBox20.KeyPress, TextBox21.KeyPress, TextBox22.KeyPress

    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged

    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        LogoCriador.Close()
    End Sub

#End Region

#Region "Genética"

    ''' <summary>
    ''' The genetics box pressed last is the one the genetics menu acts on, as contrPedrigri does for
    ''' the pedigree menu.
    ''' </summary>
    Private etiquetagenetica As TextBox

    Private Sub PlumajeTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlumajeTextBox.MouseDown, FisicoTextBox.MouseDown, HabitoTextBox.MouseDown, AlimentacionTextBox.MouseDown, TratamientoTextBox.MouseDown
        etiquetagenetica = sender
    End Sub

    Private Sub MenuGenetica_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MenuGenetica.Opening
        MenuGenetica.Cursor = Cursors.Hand
    End Sub

    Private Sub BorrarLaEtiquetaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarLaEtiquetaToolStripMenuItem.Click
        Try
            etiquetagenetica.Text = ""
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub BorrarTodasLasEtiquetasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarTodasLasEtiquetasToolStripMenuItem.Click
        PlumajeTextBox.Text = ""
        FisicoTextBox.Text = ""
        HabitoTextBox.Text = ""
        AlimentacionTextBox.Text = ""
        TratamientoTextBox.Text = ""
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Copies into a form field, not the system clipboard, as the pedigree menu does; paste becomes
    ''' available once something has been copied.
    ''' </summary>
    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        Try
            portapapelesgenetica = etiquetagenetica.Text
            PegarToolStripMenuItem.Enabled = True
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub PegarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem.Click
        Try
            etiquetagenetica.Text = portapapelesgenetica
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ' Typing in a field of the current record marks it as changed, as the other record fields do.
    Private Sub VariedadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VariedadTextBox.KeyPress, PrecioCompraTextBox.KeyPress, PlumajeTextBox.KeyPress, FisicoTextBox.KeyPress, HabitoTextBox.KeyPress, AlimentacionTextBox.KeyPress, TratamientoTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub PlumajeTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlumajeTextBox.MouseMove
        ayudas.Text = "Genotipo del conejo, el botón <Genotipos> abre la lista de genotipos"
    End Sub

    Private Sub TabPage14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage14.MouseMove
        ayudas.Text = "Genética del conejo"
    End Sub

    Private Sub TabPage14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage14.Click

    End Sub

    Private Sub PlumajeTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlumajeTextBox.Click

    End Sub

    Private Sub PlumajeTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlumajeTextBox.MouseClick

    End Sub

    ' The bound fields also change on every move between records; what writes into them (genotipos,
    ' Variedades, the genetics menu, typing) marks the unsaved changes itself.
    Private Sub PlumajeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlumajeTextBox.TextChanged, FisicoTextBox.TextChanged, HabitoTextBox.TextChanged, AlimentacionTextBox.TextChanged, TratamientoTextBox.TextChanged, VariedadTextBox.TextChanged

    End Sub

#End Region

#Region "Tratamiento"

    ' The treatment page works as the one of parejas: TextBox4 start, TextBox3 end, TextBox5 days
    ' and TextBox6 note, kept in the registry by Guardar (Button56) and read back by Deshacer
    ' (Button58) and by selecting the page.
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        SaveSetting("MyApp", "FormSettings", "tratamientonota2x", TextBox6.Text)
        SaveSetting("MyApp", "FormSettings", "tratamientodias2x", TextBox5.Text)
        SaveSetting("MyApp", "FormSettings", "tratamientoinicio2x", TextBox4.Text)
        SaveSetting("MyApp", "FormSettings", "tratamientofina2lx", TextBox3.Text)
        Button56.Enabled = False
        Button58.Enabled = False
        If ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Setting the days recomputes the end from the old start, so start and end are loaded after
    ''' it and the saved end wins.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Try
            TextBox6.Text = GetSetting("MyApp", "FormSettings", "tratamientonota2x", TextBox6.Text)
            TextBox5.Text = GetSetting("MyApp", "FormSettings", "tratamientodias2x", TextBox5.Text)
            TextBox4.Text = GetSetting("MyApp", "FormSettings", "tratamientoinicio2x", TextBox4.Text)
            TextBox3.Text = GetSetting("MyApp", "FormSettings", "tratamientofina2lx", TextBox3.Text)
            Button56.Enabled = False
            Button58.Enabled = False
            TextBox3.BackColor = Color.WhiteSmoke
            TextBox4.BackColor = Color.WhiteSmoke
            TextBox5.BackColor = Color.WhiteSmoke
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        TextBox6.Text = ""
        Button61_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Clears days, start and end; Guardar and Deshacer become available.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        TextBox5.Text = ""
        TextBox4.Text = ""
        TextBox3.Text = ""
        Button56.Enabled = True
        Button58.Enabled = True
        If ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A double-click on the calendar writes the date into the date box marked in PaleGreen, then
    ''' counts the days with both ends included (day 1 to day 5 is 5 days).
    ''' </summary>
    Private Sub AxMonthView1_DateDblClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateDblClickEvent) Handles AxMonthView1.DateDblClick
        Try
            Button56.Enabled = True
            Button58.Enabled = True
            If TextBox4.BackColor = Color.PaleGreen Then
                TextBox4.Text = AxMonthView1.Value
                TextBox5.Text = DateDiff("d", TextBox4.Text, TextBox3.Text) + 1
            End If
            If TextBox3.BackColor = Color.PaleGreen Then
                TextBox3.Text = AxMonthView1.Value
                TextBox5.Text = DateDiff("d", TextBox4.Text, TextBox3.Text) + 1
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub AxMonthView1_MouseMoveEvent(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_MouseMoveEvent) Handles AxMonthView1.MouseMoveEvent
        Me.Cursor = Cursors.Hand
    End Sub

    ' A click on a date box marks it in PaleGreen as the one the calendar fills, and the calendar
    ' shows the treatment's days.
    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click, TextBox3.Click, TextBox5.Click
        Try
            TextBox5.BackColor = Color.WhiteSmoke
            TextBox4.BackColor = Color.WhiteSmoke
            TextBox3.BackColor = Color.WhiteSmoke
            CType(sender, TextBox).BackColor = Color.PaleGreen
            AxMonthView1.SelStart = TextBox4.Text
            AxMonthView1.SelEnd = TextBox3.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseMove
        ayudas.Text = "Fecha de comienzo, Click en esta etiqueta para seleccionar y DobleClick en el calendario para poner la fecha"
    End Sub

    Private Sub TextBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseMove
        ayudas.Text = "Fecha de final del tratamiento, Click en esta etiqueta para seleccionar y DobleClick en el calendario para poner la fecha"
    End Sub

    Private Sub TextBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseMove
        ayudas.Text = "Días que dura el tratamiento"
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            AxMonthView1.SelStart = TextBox4.Text
            AxMonthView1.SelEnd = TextBox3.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' State of the treatment against today: a later end is current, today ends today, an
    ''' earlier one is finished.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            If TextBox3.Text.ToString <> "" Then
                Dim sw As Date = TextBox3.Text.ToString
                If sw > Today Then
                    Label40.Text = "Vigente"
                    Label40.ForeColor = Color.Green
                End If
                If sw = Today Then
                    Label40.Text = "Finaliza hoy"
                    Label40.ForeColor = Color.Blue
                End If
                If sw < Today Then
                    Label40.Text = "Finalizado"
                    Label40.ForeColor = Color.Red
                End If
            End If
            If TextBox3.Text.ToString = "" Then
                Label40.Text = "Sin Fecha"
                Label40.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The end is start + (days - 1); with no dates yet the treatment starts today.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            If Val(TextBox5.Text) >= 1 Then
                Dim resta As Integer = TextBox5.Text - 1
                If TextBox4.Text = "" And TextBox3.Text.ToString = "" Then
                    TextBox4.Text = Today
                    TextBox3.Text = DateAdd(DateInterval.Day, resta, Today)
                Else
                    Dim miFecha As Date = TextBox4.Text
                    TextBox3.Text = DateAdd(DateInterval.Day, resta, miFecha)
                End If
                AxMonthView1.SelStart = TextBox4.Text
                AxMonthView1.SelEnd = TextBox3.Text
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        Button56.Enabled = True
        Button58.Enabled = True
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        Button56.Enabled = True
        Button58.Enabled = True
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub

    ' As on the treatment page of parejas, a single click on the calendar does nothing; the double click sets the date.
    Private Sub AxMonthView1_DateClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles AxMonthView1.DateClick

    End Sub

    Private Sub TabPage15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage15.Click

    End Sub

#End Region

#Region "Registro"

    ' Clicking the breed box shows or hides its "..." button (Button6), as the breeder and parents
    ' boxes do with theirs.
    Private Sub VariedadTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VariedadTextBox.Click
        If Me.Button6.Visible = False Then
            Me.Button6.Visible = True
            Me.Button7.Visible = False
            Me.Button19.Visible = False
        ElseIf Me.Button6.Visible = True Then
            Me.Button6.Visible = False
            Me.Button7.Visible = False
            Me.Button19.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Criadores mode "1" writes the chosen breeder into CriadorTextBox.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        Criadores.controlcriadores.Text = "1"
        Criadores.Show()
        Criadores.BringToFront()
    End Sub

    ''' <summary>
    ''' The parents box of the parents tab picks a registered pair as the one of the record does.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Button7_Click(sender, e)
    End Sub

    Private Sub Button6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove
        ayudas.Text = "Abre dialogo de razas para asignar la raza al conejo"
    End Sub

    Private Sub Button7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseMove, Button11.MouseMove
        ayudas.Text = "Abre dialogo de parejas registradas en el criadero para asignar los padres"
    End Sub

    Private Sub Button10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseMove
        ayudas.Text = "Borrar fecha de nacimiento"
    End Sub

    Private Sub Button12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseMove
        ayudas.Text = "Abre dialogo de razas para entrar el padre"
    End Sub

    Private Sub Button13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseMove
        ayudas.Text = "Abre dialogo de razas para entrar la madre"
    End Sub

    Private Sub Button19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button19.MouseMove
        ayudas.Text = "Abre dialogo de criadores para asignar el criador al conejo"
    End Sub

    Private Sub VariedadTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VariedadTextBox.MouseMove
        ayudas.Text = "Raza del conejo"
    End Sub

    Private Sub EstadoTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EstadoTextBox.MouseMove
        ayudas.Text = "Estado del conejo: propio, comprado, cedido, etc."
    End Sub

    Private Sub PrecioCompraTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PrecioCompraTextBox.MouseMove
        ayudas.Text = "Precio de compra del conejo"
    End Sub

    Private Sub ToolStripTextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox1.MouseMove
        ayudas.Text = "Total del precio de compra de los conejos"
    End Sub

    Private Sub ToolStripButton4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton4.MouseMove
        ayudas.Text = "Restablecer el registro: quita filtros y orden"
    End Sub

    Private Sub ToolStripButton5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton5.MouseMove
        ayudas.Text = "Ver todos los conejos"
    End Sub

    Private Sub ToolStripButton6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton6.MouseMove
        ayudas.Text = "Ver solo los machos"
    End Sub

    Private Sub ToolStripButton7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton7.MouseMove
        ayudas.Text = "Ver solo las hembras"
    End Sub

    Private Sub ToolStripButton8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton8.MouseMove
        ayudas.Text = "Ver solo los muertos"
    End Sub

    Private Sub VariedadesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VariedadesToolStripMenuItem.Click
        Variedades.TextBox1.Text = "0"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub

    ''' <summary>
    ''' Releasing the mouse on the grid is the second half of a click that may have moved the row:
    ''' the photo comes back as after a navigation button. After a right click the cell edit Mono opened
    ''' is closed and the selection it changed is put back, for the menu that opens.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseUp
        If e.Button = MouseButtons.Right Then
            PajarosDataGridView.EndEdit()
            PajarosDataGridView.ClearSelection()
            For Each fila As DataGridViewRow In filasderecha : fila.Selected = True : Next
            For Each celda As DataGridViewCell In celdasderecha : celda.Selected = True : Next
        End If
        ToolStripButton10_MouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' The wheel moves one record down (towards the user) or up, with the photo handled as for the
    ''' arrow keys. Past the first or last row the move is skipped.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseWheel
        If e.Delta = 0 Then Exit Sub
        Dim tecla As New KeyEventArgs(If(e.Delta < 0, Keys.Down, Keys.Up))
        PajarosDataGridView_KeyDown(sender, tecla)
        On Error Resume Next
        PajarosDataGridView.CurrentCell = PajarosDataGridView.Item(PajarosDataGridView.CurrentCell.ColumnIndex, PajarosDataGridView.CurrentCell.RowIndex + If(e.Delta < 0, 1, -1))
        PajarosDataGridView_KeyUp(sender, tecla)
    End Sub

    Private Sub EstadoTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EstadoTextBox.MouseDown

    End Sub

    ''' <summary>
    ''' Mono's text box opens its own Undo/Cut/Paste menu ahead of the box's ContextMenuStrip; dropping it
    ''' before the right click ends lets the box's menu open, as on Windows.
    ''' </summary>
    Private Sub SexoTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SexoTextBox.MouseDown, PlumajeTextBox.MouseDown, FisicoTextBox.MouseDown, HabitoTextBox.MouseDown, AlimentacionTextBox.MouseDown, TratamientoTextBox.MouseDown, Texmpadre.MouseDown, Texmadre.MouseDown, Campo3TextBox.MouseDown, FCriadorTextBox.MouseDown, FMadre2Otro100TextBox.MouseDown, FPadre2Otro100TextBox.MouseDown, CantoTextBox.MouseDown, TextBox42.MouseDown
        CType(sender, TextBox).ContextMenu = Nothing
    End Sub

    Private Sub Button12_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Button12.Layout

    End Sub

    Private Sub BindingNavigator1_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator1.RefreshItems

    End Sub

    Private Sub PajarosBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles PajarosBindingNavigator.RefreshItems

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click, ToolStripTextBox3.Click, ToolStripTextBox4.Click

    End Sub

#End Region

#Region "Venta"

    ''' <summary>
    ''' The sale totals are worked out again when the price changes, not only the tax.
    ''' </summary>
    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        TextBox23_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Opens the calendar at the sale date (or today); Calendario mode "20" writes the chosen date
    ''' back into TextBox25.
    ''' </summary>
    Private Sub TextBox25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.Click
        Try
            If PajarosDataGridView.RowCount = 0 Then Exit Sub
            If TextBox25.Text.ToString = "" Then
                Calendario.AxMonthView1.Value = Today
            Else
                Calendario.AxMonthView1.Value = CDate(TextBox25.Text)
            End If
            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X - Calendario.Width
            Calendario.Show()
            Calendario.BringToFront()
            Calendario.controlfechacalendario.Text = "20"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ' Typing in the sale values needs nothing: Button3 saves them at any time.
    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress, TextBox24.KeyPress

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

#End Region

End Class
