' Prepares the main form when it loads. It fills the typed dataset tables through their table
' adapters, creates eight print document, page setup and preview objects, and restores the user's
' options from the per-user Visual Basic settings store under the MyApp/FormSettings section. The
' restored option states then drive the rest of the load: the skin style, which image and price
' controls show or are enabled, whether the bird grid uses width-based or saved column layouts,
' and how money values are formatted. Order matters: later steps read controls that earlier
' GetSetting calls fill, and the On Error Resume Next near the end covers only the statements
' after it.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every GetSetting call passes the control's current designer value as the default, so a key
    ''' that has never been saved leaves that control exactly as designed.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Ventas and Nodrizas are loaded first; Parejas, logotipo and Pajaros are loaded after the
        ' print objects are built.
        Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
        Me.NodrizasTableAdapter.Fill(Me.AviCDatosDataSet.Nodrizas)
        'CARGA VALOR
        pDoc = New PrintDocument
        ' With pDoc above, this builds eight triples of print document, page setup dialog and
        ' preview dialog, one per suffix, stored in form-level fields; nothing here links a
        ' document to its dialogs.
        psd = New PageSetupDialog
        ppd = New PrintPreviewDialog
        pDoc2 = New PrintDocument
        psd2 = New PageSetupDialog
        ppd2 = New PrintPreviewDialog
        pDoc3 = New PrintDocument
        psd3 = New PageSetupDialog
        ppd3 = New PrintPreviewDialog
        pDoc4 = New PrintDocument
        psd4 = New PageSetupDialog
        ppd4 = New PrintPreviewDialog
        pDoc5 = New PrintDocument
        psd5 = New PageSetupDialog
        ppd5 = New PrintPreviewDialog
        pDoc6 = New PrintDocument
        psd6 = New PageSetupDialog
        ppd6 = New PrintPreviewDialog
        pDoc7 = New PrintDocument
        psd7 = New PageSetupDialog
        ppd7 = New PrintPreviewDialog
        pDoc8 = New PrintDocument
        psd8 = New PageSetupDialog
        ppd8 = New PrintPreviewDialog

        ' Pajaros must be filled before the grid styling and the row colouring further down,
        ' because those steps read PajarosDataGridView columns and rows.
        Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
        Me.LogotipoTableAdapter.Fill(Me.AviCDatosDataSet.logotipo)
        Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
        ' GetSetting always returns a string, so assigning it to Checked, Value or Text relies on
        ' implicit conversion; "True"/"False" and digit strings round-trip, but an unconvertible
        ' stored value throws, because no error handler is active yet at this point.
        NumeroLicencia.Text = GetSetting("MyApp", "FormSettings", "NumeLicCunicria", NumeroLicencia.Text)
        TextBox1.Text = GetSetting("MyApp", "FormSettings", "alternaelcolox", TextBox1.Text)
        ToolStripMenuItem40.Checked = GetSetting("MyApp", "FormSettings", "ponerfecha2x", ToolStripMenuItem40.Checked)
        ToolStripMenuItem41.Checked = GetSetting("MyApp", "FormSettings", "numerpage2x", ToolStripMenuItem41.Checked)
        InformeCentrado.Checked = GetSetting("MyApp", "FormSettings", "informecentradox", InformeCentrado.Checked)
        OrientaciónVerticalToolStripMenuItem.Checked = GetSetting("MyApp", "FormSettings", "orientasionx", OrientaciónVerticalToolStripMenuItem.Checked)
        geraimpriclolr.Checked = GetSetting("MyApp", "FormSettings", "gereraimprimex", geraimpriclolr.Checked)
        ActivaSonido.Checked = GetSetting("MyApp", "FormSettings", "activarsonidox", ActivaSonido.Checked)
        MostAvesC.Checked = GetSetting("MyApp", "FormSettings", "totalcompradasx", MostAvesC.Checked)
        ToolStripMenuItem60.Checked = GetSetting("MyApp", "FormSettings", "preciocomprax", ToolStripMenuItem60.Checked)
        AlIniciar.Checked = GetSetting("MyApp", "FormSettings", "aliniciarultimox", AlIniciar.Checked)
        TextBox12.Text = GetSetting("MyApp", "FormSettings", "SimboloMoneda2x", TextBox12.Text)
        ' CInt turns the stored text into the integer value of the grid's cell border style
        ' enumeration; non-numeric text throws here.
        PajarosDataGridView.CellBorderStyle = CInt(GetSetting("MyApp", "FormSettings", "estiloinforme2x", PajarosDataGridView.CellBorderStyle))
        ToolStripTextBox6.Text = GetSetting("MyApp", "FormSettings", "eventopersonalpajarosx", ToolStripTextBox6.Text)
        UsuarFmoneda.Checked = GetSetting("MyApp", "FormSettings", "useformmoney2x", UsuarFmoneda.Checked)
        ToolStripestaña.Checked = GetSetting("MyApp", "FormSettings", "pestañpajarosx", ToolStripestaña.Checked)
        ToolStripMenuItem2.Checked = GetSetting("MyApp", "FormSettings", "imagenactivadax", ToolStripMenuItem2.Checked)
        ConserPosición.Checked = GetSetting("MyApp", "FormSettings", "guardaposicioncolx", ConserPosición.Checked)
        ' A TrackBar rejects a Value outside its Minimum to Maximum range, so a stored number
        ' beyond that range raises an exception here and on the next two lines.
        TrackBar1ave.Value = GetSetting("MyApp", "FormSettings", "compresionimageavex", TrackBar1ave.Value)
        TrackBar2ave.Value = GetSetting("MyApp", "FormSettings", "resolucionimageavex", TrackBar2ave.Value)
        TrackBar3ave.Value = GetSetting("MyApp", "FormSettings", "reducirimageavex", TrackBar3ave.Value)
        ToolStripTextBox17.Text = GetSetting("MyApp", "FormSettings", "aumentaimage", ToolStripTextBox17.Text)
        ToolStripTextBox16.Text = GetSetting("MyApp", "FormSettings", "tituloimprimex", ToolStripTextBox16.Text)
        CriadorToolStripMenuItem.Checked = GetSetting("MyApp", "FormSettings", "opcioncriadorx", CriadorToolStripMenuItem.Checked)
        PájaroToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcioncpajarox", PájaroToolStripMenuItem1.Checked)
        JaulaToolStripMenuItem.Checked = GetSetting("MyApp", "FormSettings", "opcionjaulax", JaulaToolStripMenuItem.Checked)
        AnillaToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcionanillax", AnillaToolStripMenuItem1.Checked)
        AñoToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcionañosx", AñoToolStripMenuItem1.Checked)
        SexoToolStripMenuItem.Checked = GetSetting("MyApp", "FormSettings", "opcionsexox", SexoToolStripMenuItem.Checked)
        VariedadToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcionvariedadx", VariedadToolStripMenuItem1.Checked)
        EstadoToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcionestadox", EstadoToolStripMenuItem1.Checked)
        CostoToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcioncostox", CostoToolStripMenuItem1.Checked)
        PadresToolStripMenuItem1.Checked = GetSetting("MyApp", "FormSettings", "opcionpadresx", PadresToolStripMenuItem1.Checked)
        ' This reads the same key as the EstadoToolStripMenuItem1 line above, so both menu items
        ' load the same stored state.
        EstadoToolStripMenuItem2.Checked = GetSetting("MyApp", "FormSettings", "opcionestadox", EstadoToolStripMenuItem2.Checked)
        CheckBox2.Checked = GetSetting("MyApp", "FormSettings", "eliminavendidosx", CheckBox2.Checked)
        ToolStripMenuItem29.Checked = GetSetting("MyApp", "FormSettings", "pasaavejaulax", ToolStripMenuItem29.Checked)
        CuniCriaToolStripMenuItem.Text = GetSetting("MyApp", "FormSettings", "pestañaacce", CuniCriaToolStripMenuItem.Text)
        ' Reads the same key as the earlier ToolStripestaña line, so the item keeps the state it
        ' already loaded.
        ToolStripestaña.Checked = GetSetting("MyApp", "FormSettings", "pestañpajarosx", ToolStripestaña.Checked)
        controlaskin.Text = GetSetting("MyApp", "FormSettings", "sinskingx", controlaskin.Text)
        ' Selects tab 2, then 1, then 0, so each of these pages is made current once during load
        ' and the form ends on the first tab.
        TabControl1.SelectedIndex = 2
        TabControl1.SelectedIndex = 1
        TabControl1.SelectedIndex = 0
        ' The saved TabControl2 page is restored only when the tab-memory option is checked;
        ' otherwise the designer's selected page stays.
        If ToolStripestaña.Checked = True Then
            TabControl2.SelectedIndex = CInt(GetSetting("MyApp", "FormSettings", "pestañapartesx", TabControl2.SelectedIndex))
        End If
        ' Any skin value other than "0" unchecks the Leopard item and sets TargetControls to 3
        ' before the Select Case picks the style.
        If controlaskin.Text = "0" Then
        Else
            MacOSXLeopardToolStripMenuItem.Checked = False
            OsSkin1.TargetControls = 3
        End If
        ' The text is matched as a string and maps to Style values that are not consecutive, for
        ' example "10" gives 9, "11" gives 11 and "14" gives 17. Text outside "0" to "16" checks
        ' no item and leaves Style unchanged, although TargetControls was already set to 3 above.
        Select Case controlaskin.Text
            Case "0" : SinSkinToolStripMenuItem.Checked = True
                MacOSXLeopardToolStripMenuItem.Checked = False
                OsSkin1.TargetControls = 0
            Case "1" : XPAzulToolStripMenuItem.Checked = True : OsSkin1.Style = 0
            Case "2" : XPToolStripMenuItem.Checked = True : OsSkin1.Style = 1
            Case "3" : XPOlivaToolStripMenuItem.Checked = True : OsSkin1.Style = 2
            Case "4" : XPROYALEToolStripMenuItem.Checked = True : OsSkin1.Style = 3
            Case "5" : OfficeAzulToolStripMenuItem.Checked = True : OsSkin1.Style = 4
            Case "6" : OfficeNegroToolStripMenuItem.Checked = True : OsSkin1.Style = 5
            Case "7" : OfficeSilverToolStripMenuItem.Checked = True : OsSkin1.Style = 6
            Case "8" : VistaAzulToolStripMenuItem.Checked = True : OsSkin1.Style = 7
            Case "9" : VistaNegroToolStripMenuItem.Checked = True : OsSkin1.Style = 8
            Case "10" : VistaSilverToolStripMenuItem.Checked = True : OsSkin1.Style = 9
            Case "11" : AeroAzulToolStripMenuItem.Checked = True : OsSkin1.Style = 11
            Case "12" : AeroNegroToolStripMenuItem.Checked = True : OsSkin1.Style = 12
            Case "13" : AeroSilverToolStripMenuItem.Checked = True : OsSkin1.Style = 13
            Case "14" : MacOSXLeopardToolStripMenuItem.Checked = True : OsSkin1.Style = 17
            Case "15" : MacOSXiTunesToolStripMenuItem.Checked = True : OsSkin1.Style = 18
            Case "16" : MacOSXBrushedToolStripMenuItem.Checked = True : OsSkin1.Style = 20
        End Select
        ' Shows the bought-birds total box only while that option is checked.
        If MostAvesC.Checked = True Then
            ToolStripTextBox1.Visible = True
        Else
            ToolStripTextBox1.Visible = False
        End If
        ' The purchase price box and its label are shown or hidden together.
        If ToolStripMenuItem60.Checked = True Then
            PrecioCompraTextBox.Visible = True
            Label3.Visible = True
        Else
            PrecioCompraTextBox.Visible = False
            Label3.Visible = False
        End If
        If ConserPosición.Checked = False Then
            ' Without saved positions, widths are fractions of the form width. For a 1400-pixel
            ' form: column 0 gets 200, column 1 gets 70, column 7 gets CInt(116.67) = 117, and
            ' column 8 gets CInt(87.5) = 88 because CInt rounds halves to even. Column 10 keeps
            ' its designer width.
            PajarosDataGridView.Columns(0).Width = CInt(Me.Width / 7)
            PajarosDataGridView.Columns(1).Width = CInt(Me.Width / 20)
            PajarosDataGridView.Columns(2).Width = CInt(Me.Width / 20)
            PajarosDataGridView.Columns(3).Width = CInt(Me.Width / 10)
            PajarosDataGridView.Columns(4).Width = CInt(Me.Width / 10)
            PajarosDataGridView.Columns(5).Width = CInt(Me.Width / 20)
            PajarosDataGridView.Columns(6).Width = CInt(Me.Width / 7)
            PajarosDataGridView.Columns(7).Width = CInt(Me.Width / 12)
            PajarosDataGridView.Columns(8).Width = CInt(Me.Width / 16)
            PajarosDataGridView.Columns(9).Width = CInt(Me.Width / 11)
        Else
            '''''''''''' GUARDAR POSICIÓN DE COLUMNAS ''''''''''''
            PajarosDataGridView.Columns(0).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnacriadorx", PajarosDataGridView.Columns(0).DisplayIndex))
            ' Display indexes are applied one column at a time, and the grid shifts other columns
            ' whenever one moves, so the saved order is reproduced only when the eleven stored
            ' indexes form a consistent set.
            PajarosDataGridView.Columns(1).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnajaulax", PajarosDataGridView.Columns(1).DisplayIndex))
            PajarosDataGridView.Columns(2).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnapajarox", PajarosDataGridView.Columns(2).DisplayIndex))
            PajarosDataGridView.Columns(3).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnaanillax", PajarosDataGridView.Columns(3).DisplayIndex))
            PajarosDataGridView.Columns(4).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnaañox", PajarosDataGridView.Columns(4).DisplayIndex))
            PajarosDataGridView.Columns(5).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnasexox", PajarosDataGridView.Columns(5).DisplayIndex))
            PajarosDataGridView.Columns(6).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnavariedadx", PajarosDataGridView.Columns(6).DisplayIndex))
            PajarosDataGridView.Columns(7).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnaestadox", PajarosDataGridView.Columns(7).DisplayIndex))
            PajarosDataGridView.Columns(8).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnacostox", PajarosDataGridView.Columns(8).DisplayIndex))
            PajarosDataGridView.Columns(9).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnapadresx", PajarosDataGridView.Columns(9).DisplayIndex))
            PajarosDataGridView.Columns(10).DisplayIndex = CInt(GetSetting("MyApp", "FormSettings", "colnamarcarx", PajarosDataGridView.Columns(10).DisplayIndex))
            ''''''  GUARDAR ANCHO DE COLUMNAS ''''''''''''
            PajarosDataGridView.Columns(0).Width = CInt(GetSetting("MyApp", "FormSettings", "anchocriadorx", PajarosDataGridView.Columns(0).Width))
            ' Saved widths cover columns 0 to 10, including column 10, which the width-fraction
            ' branch leaves alone.
            PajarosDataGridView.Columns(1).Width = CInt(GetSetting("MyApp", "FormSettings", "anchojaulax", PajarosDataGridView.Columns(1).Width))
            PajarosDataGridView.Columns(2).Width = CInt(GetSetting("MyApp", "FormSettings", "anchopajarox", PajarosDataGridView.Columns(2).Width))
            PajarosDataGridView.Columns(3).Width = CInt(GetSetting("MyApp", "FormSettings", "anchoanillax", PajarosDataGridView.Columns(3).Width))
            PajarosDataGridView.Columns(4).Width = CInt(GetSetting("MyApp", "FormSettings", "anchoañox", PajarosDataGridView.Columns(4).Width))
            PajarosDataGridView.Columns(5).Width = CInt(GetSetting("MyApp", "FormSettings", "anchosexox", PajarosDataGridView.Columns(5).Width))
            PajarosDataGridView.Columns(6).Width = CInt(GetSetting("MyApp", "FormSettings", "anchovariedadx", PajarosDataGridView.Columns(6).Width))
            PajarosDataGridView.Columns(7).Width = CInt(GetSetting("MyApp", "FormSettings", "anchoestadox", PajarosDataGridView.Columns(7).Width))
            PajarosDataGridView.Columns(8).Width = CInt(GetSetting("MyApp", "FormSettings", "anchocostox", PajarosDataGridView.Columns(8).Width))
            PajarosDataGridView.Columns(9).Width = CInt(GetSetting("MyApp", "FormSettings", "anchopadresx", PajarosDataGridView.Columns(9).Width))
            PajarosDataGridView.Columns(10).Width = CInt(GetSetting("MyApp", "FormSettings", "anchomarcarx", PajarosDataGridView.Columns(10).Width))
        End If
        ' One image option toggles the two picture boxes, five buttons and three image trackbars
        ' together. fotoAve is set only in the enabled branch.
        If ToolStripMenuItem2.Checked = True Then
            PictureBox5.Visible = True
            PictureBox16.Visible = True
            Button20.Enabled = True
            Button14.Enabled = True
            Button33.Enabled = True
            Button31.Enabled = True
            Button37.Enabled = True
            TrackBar1ave.Enabled = True
            TrackBar2ave.Enabled = True
            TrackBar3ave.Enabled = True
            fotoAve.Enabled = True
        Else
            PictureBox5.Visible = False
            PictureBox16.Visible = False
            Button20.Enabled = False
            Button14.Enabled = False
            Button33.Enabled = False
            Button31.Enabled = False
            Button37.Enabled = False
            TrackBar1ave.Enabled = False
            TrackBar2ave.Enabled = False
            TrackBar3ave.Enabled = False
        End If
        If ConserPosición.Checked = True Then
            ' The save-position control is usable only while column positions are being preserved.
            Guardposi.Enabled = True
        Else
            Guardposi.Enabled = False
        End If
        ' Once executed, On Error Resume Next stays in force for the rest of this procedure, so
        ' any later failing statement is skipped and execution continues with the next one.
        On Error Resume Next
        ' TextBox1 holds a colour as its signed ARGB integer. For example, "-1" (all bits set)
        ' gives opaque white. Empty or non-numeric text makes CInt fail, so the line is skipped
        ' and the style is unchanged.
        PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CInt(TextBox1.Text))
        On Error Resume Next
        AlternarCol.BackColor = Color.FromArgb(CInt(TextBox1.Text))
        ' The currency symbol from TextBox12 is appended as literal text. With symbol "€", a cost
        ' of 1234.5 displays like "1,234.50 €", with separators that follow the current culture.
        If UsuarFmoneda.Checked = True Then
            On Error Resume Next
            PajarosDataGridView.Columns(8).DefaultCellStyle.Format = "#,#0.00 " & TextBox12.Text
            On Error Resume Next
            ' FormatNumber fails on text that is not numeric, such as a value already carrying the
            ' symbol; the statement is then skipped and the box keeps its text.
            PrecioCompraTextBox.Text = FormatNumber(PrecioCompraTextBox.Text, 2) & " " & TextBox12.Text
        Else
            On Error Resume Next
            PajarosDataGridView.Columns(8).DefaultCellStyle.Format = "#,#0.00"
            On Error Resume Next
            PrecioCompraTextBox.Text = FormatNumber(PrecioCompraTextBox.Text, 2)
        End If
        Dim row As DataGridViewRow

        ' Colours the sex column (index 5) by code: "M" green, "H" peru, "X" medium orchid. Any
        ' other value keeps the default colour. This runs once over the rows present at load.
        For Each row In PajarosDataGridView.Rows
            If (row.Cells(5).Value = "M") Then
                row.Cells(5).Style.ForeColor = Color.Green
            End If
            If (row.Cells(5).Value = "H") Then
                row.Cells(5).Style.ForeColor = Color.Peru
            End If

            If (row.Cells(5).Value = "X") Then
                row.Cells(5).Style.ForeColor = Color.MediumOrchid
            End If
        Next
        ' When the option is set, the binding source moves to the last bird record, so the form
        ' opens on it.
        If AlIniciar.Checked = True Then
            PajarosBindingSource.MoveLast()
        End If
        ' Shows today's date in the long date format of the current culture.
        ToolStripStatusLabel1.Text = Format(Today, "long Date")

        ' With the option unchecked, GroupBox6 is shown and GroupBox8 hidden, whichever
        ' TabControl2 page is selected.
        If Laágenesdatos.Checked = False Then
            GroupBox6.Visible = True
            GroupBox8.Visible = False
        End If
        ' The integer index is compared with "0" through implicit conversion. Only the first page
        ' sets up image binding and refreshes the three trackbar labels.
        If TabControl2.SelectedIndex = "0" Then
            If Laágenesdatos.Checked = True Then
                Me.GroupBox6.Visible = False
                Me.GroupBox8.Visible = True
                If ToolStripMenuItem2.Checked = True Then
                    ' Binds the picture's image to the Foto column of the current Pajaros record,
                    ' with formatting enabled so the stored data is converted to an image. The
                    ' binding is added once here, when this branch runs at load.
                    fotoAve.DataBindings.Add("IMAGE", PajarosBindingSource, "Foto", True)
                End If
            End If
            If ToolStripMenuItem2.Checked = True Then
                ' Also points the picture at the path held in CantoTextBox.
                fotoAve.ImageLocation = CantoTextBox.Text
            End If
            'COMPRIME
            If TrackBar1ave.Value = "0" Then
                ' Value 0 means no compression; any other value is shown as a percentage, so 35
                ' reads "Compresión: 35%".
                Label37.Text = "Compresión original "
            Else
                Label37.Text = "Compresión: " & TrackBar1ave.Value & "%"
            End If
            ' Values 0 to 5 each pick a fixed resolution label; any other value leaves Label38
            ' unchanged.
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
            ' Values 0 to 8 map to ten times the value as a percent, so 3 reads "Reducir: 30%"; 9
            ' or higher leaves Label35 unchanged.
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
            ' On any other page, bindings on fotoAve are removed and the picture is loaded only
            ' from the CantoTextBox path.
            If ToolStripMenuItem2.Checked = True Then
                fotoAve.DataBindings.Clear()
                fotoAve.ImageLocation = CantoTextBox.Text
            End If
        End If
        ' Both menu items open an existing context menu as their drop-down, so the same items
        ' appear in both places.
        BorratripMenuItem.DropDown = RegistroContext
        ImagenToolStripMenuItem.DropDown = fotosAve
        On Error Resume Next
        ' If lupa.cur is missing from the Resource folder under the startup path, creating the
        ' cursor fails. The active Resume Next skips the assignment, and the control keeps its
        ' current cursor; the same holds for the three lines below.
        fotoAve.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
        On Error Resume Next
        PictureBox3.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
        On Error Resume Next
        PictureBox6.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
        On Error Resume Next
        imagimprime.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
    End Sub
End Class
