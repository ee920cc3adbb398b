Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' The pairs window (parejas) and the windows it opens, worked from the program's start as a user does: Form1's
' "Ver > Parejas, camadas y crías" opens it, then its menus, buttons and boxes are clicked and typed, and the
' result read back from the database, the grids or the pages printed.
Public Class ParejasTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so
    ''' Support.Reset runs after every test and the next one starts from whatever Support restores,
    ''' not from the rows, windows or messages this one left.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Support.Reset()
    End Sub

    ''' <summary>Starts the program (after seeding, if given) and opens the pairs window from Form1's menu.</summary>
    Private Shared Function Abrir(Optional seed As Action = Nothing) As parejas
        ' The seed is handed to Support.Start so that its rows are written before the program
        ' starts and are already there when the windows fill their grids.
        Dim main = Support.Start(seed)
        Dim p As parejas = Nothing
        ' The menu click and the read of the pairs window both happen inside Support.OnUi; p is
        ' assigned by the lambda and is only returned once OnUi has come back.
        Support.OnUi(Sub()
                         main.ToolStripMenuItem48.PerformClick()
                         ' The window is read after the click, so this is the default instance
                         ' that the menu item has just opened, not a new one.
                         p = CuniCriav1.My.MyProject.Forms.parejas
                     End Sub)
        Return p
    End Function

    ''' <summary>Opens the pairs window with a season and the given number of pairs made by "Nueva pareja".</summary>
    Private Shared Function ConParejas(n As Integer, Optional seed As Action = Nothing) As parejas
        Dim p = Abrir(seed)
        Support.OnUi(Sub()
                         ' The season is made first because "Nueva pareja" is refused when there
                         ' is no season (see APairNeedsASeason). With n = 0 the window gets a
                         ' season and no pairs.
                         p.NuevaTempora.PerformClick()
                         For i = 1 To n : p.ToolStripButton3.PerformClick() : Next
                     End Sub)
        Return p
    End Function

    ''' <summary>
    ''' Reads a table back from the database instead of from the window: a new T is made, its
    ''' TableName picks the matching table adapter, and Fill loads it. For example, Tabla(Of
    ''' ParejasDataTable) gets "Parejas" and fills through ParejasTableAdapter. A table type with no
    ''' case here, such as Concursos, comes back empty, so those tests fill it themselves.
    ''' </summary>
    Private Shared Function Tabla(Of T As {DataTable, New})() As T
        Dim datos As New T()
        Select Case datos.TableName
            ' The cast goes through Object because T is a type parameter and is not converted
            ' straight to a concrete table type; with the case keyed on TableName the cast always
            ' matches.
            Case "temporada" : Call New temporadaTableAdapter().Fill(CType(CObj(datos), AviCDatosDataSet.temporadaDataTable))
            Case "Parejas" : Call New ParejasTableAdapter().Fill(CType(CObj(datos), AviCDatosDataSet.ParejasDataTable))
            Case "Puestas" : Call New PuestasTableAdapter().Fill(CType(CObj(datos), AviCDatosDataSet.PuestasDataTable))
            Case "Crias" : Call New CriasTableAdapter().Fill(CType(CObj(datos), AviCDatosDataSet.CriasDataTable))
            Case "Pajaros" : Call New PajarosTableAdapter().Fill(CType(CObj(datos), AviCDatosDataSet.PajarosDataTable))
            Case "Nodrizas" : Call New NodrizasTableAdapter().Fill(CType(CObj(datos), AviCDatosDataSet.NodrizasDataTable))
        End Select
        Return datos
    End Function

    ''' <summary>Writes birds "name/sex/cage" into the register before the program starts.</summary>
    Private Shared Sub Aves(ParamArray birds() As String)
        ' Each string is split on "/" into name, sex and cage, so "Rayo/M/4" gives Pajaro "Rayo",
        ' Sexo "M" and Jaula "4". A string with fewer than two slashes throws when it is indexed.
        Dim t As New AviCDatosDataSet.PajarosDataTable()
        For Each b In birds
            Dim r = t.NewPajarosRow()
            r.Pajaro = b.Split("/"c)(0) : r.Sexo = b.Split("/"c)(1) : r.Jaula = b.Split("/"c)(2)
            t.AddPajarosRow(r)
        Next
        ' A single Update inserts all the added rows. It runs inside a seed, before Support.Start,
        ' so the register already holds them when the program loads.
        Call New PajarosTableAdapter().Update(t)
    End Sub

    ''' <summary>Double-clicks a day in a month view (the stand-in of the MonthView control) as a user does.</summary>
    Friend Shared Sub DobleClic(vista As AxMSComCtl2.AxMonthView, dia As Date)
        ' The first child of the month view is taken to be its MonthCalendar. Setting Value first
        ' brings the month that holds dia into view; without that the scan below could find no
        ' cell for it.
        Dim cal = CType(vista.Controls(0), MonthCalendar)
        vista.Value = dia
        ' The calendar is scanned top to bottom in 3-pixel steps, and the first point whose hit
        ' test reports the wanted day is used.
        For y = 0 To cal.Height - 1 Step 3
            For x = 0 To cal.Width - 1 Step 3
                Dim hit = cal.HitTest(x, y)
                ' Only HitArea.Date counts, so greyed days of the previous or next month, which
                ' report other hit areas, never match. dia is compared as given against a date
                ' with no time part, so a dia that carries a time never matches and the call
                ' throws.
                If hit.HitArea = MonthCalendar.HitArea.Date AndAlso hit.Time.Date = dia Then
                    Dim up As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
                    ' The click reaches the calendar as two MouseUp events at one point, which are
                    ' the ups of a double click.
                    Support.Raise(cal, "MouseUp", up)
                    Support.Raise(cal, "MouseUp", up)
                    Return
                End If
            Next
        Next
        ' This is reached when no scanned point hits the day, for example when the calendar is too
        ' small to show it.
        Throw New InvalidOperationException("The month view does not show " & dia)
    End Sub

    ''' <summary>Types text key by key into a box: each key goes through the box's KeyPress handlers first.</summary>
    Private Shared Sub Teclear(caja As TextBox, texto As String)
        ' Each character is sent through KeyPress before the box gets it. A handler that sets
        ' Handled drops the character, and a handler that changes KeyChar gets its replacement
        ' appended: "2a8" ends as "28" in J65_DefaultDayCountsAreDigitsAndKept, and "1.5" is
        ' stored as "1,5" in J67_KitWeights. AppendText always writes at the end, whatever the
        ' caret position.
        For Each c In texto
            Dim tecla As New KeyPressEventArgs(c)
            Support.Raise(caja, "KeyPress", tecla)
            If Not tecla.Handled Then caja.AppendText(tecla.KeyChar)
        Next
    End Sub

    <Fact>
    Public Sub J60_NewSeason()
        Dim p = Abrir()
        Support.OnUi(Sub() p.NuevaTempora.PerformClick())
        ' One click makes exactly one temporada row and shows no message.
        Assert.Equal(1, Tabla(Of AviCDatosDataSet.temporadaDataTable)().Count)
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub ASecondSeasonIsRefusedInTrialMode()
        Dim p = Abrir()
        ' The reply No is set before the clicks because the question comes up while the second
        ' click runs. The first season is accepted and the second is refused with one message, and
        ' the Licencia window is shown.
        Support.Answer(DialogResult.No)
        Support.OnUi(Sub()
                         p.NuevaTempora.PerformClick()
                         p.NuevaTempora.PerformClick()
                     End Sub)
        Assert.StartsWith("El programa esta funcionando en modo de prueba", Support.Messages.Single())
        Assert.Equal(1, Tabla(Of AviCDatosDataSet.temporadaDataTable)().Count)
        Support.OnUi(Sub() Assert.True(CuniCriav1.My.MyProject.Forms.Licencia.Visible))
    End Sub

    <Fact>
    Public Sub J61_NewPairWithItsFirstLitter()
        ' The breeder code is put in the settings store under MyApp/FormSettings before starting,
        ' and each new pair is expected to carry it as Criador.
        SaveSetting("MyApp", "FormSettings", "avinumerocrix", "ES-77")
        Dim p = ConParejas(2)
        Dim pairs = Tabla(Of AviCDatosDataSet.ParejasDataTable)()
        ' numeropareja is text, and pairs are numbered in the order they were made.
        Assert.Equal({"1", "2"}, pairs.Select(Function(r) r.numeropareja))
        Assert.All(pairs, Sub(r)
                              Assert.Equal("ES-77", r.Criador)
                              Assert.Equal(Today, r.FechaEmparjamiento)
                          End Sub)
        ' Each pair gets one litter whose EnlacePuesta is the pair's IDparejas, in the same order
        ' as the pairs, which is the first litter in the test's name.
        Assert.Equal(pairs.Select(Function(r) r.IDparejas), Tabla(Of AviCDatosDataSet.PuestasDataTable)().Select(Function(r) r.EnlacePuesta))
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub APairNeedsASeason()
        Dim p = Abrir()
        ' No season was made here, so the pair button must refuse and write nothing.
        Support.OnUi(Sub() p.ToolStripButton3.PerformClick())
        Assert.StartsWith("Imposible, no hay ninguna temporada para agregar una pareja", Support.Messages.Single())
        Assert.Empty(Tabla(Of AviCDatosDataSet.ParejasDataTable)())
    End Sub

    <Fact>
    Public Sub ASixthPairIsRefusedInTrialMode()
        Dim p = ConParejas(5)
        Support.Answer(DialogResult.No)
        ' Five pairs are accepted in trial mode; this menu item tries a sixth, which is refused
        ' with the trial message, and the count stays at 5.
        Support.OnUi(Sub() p.ToolStripMenuItem7.PerformClick())
        Assert.StartsWith("El programa esta funcionando en modo de prueba", Support.Messages.Single())
        Assert.Equal(5, Tabla(Of AviCDatosDataSet.ParejasDataTable)().Count)
    End Sub
    <Fact>
    Public Sub J31_BuckAndDoeFromTheRegister()
        ' The register holds Rayo (M) and Luna (H). Button10 opens the Aaviairo chooser for the
        ' buck, where row 0 is taken with OK. Button13 opens it again for the doe, with row 1 made
        ' current before Cancel_Button is clicked. The assertions expect Rayo as N_padre and Luna
        ' as N_madre.
        Dim p = ConParejas(1, Sub() Aves("Rayo/M/4", "Luna/H/5"))
        Support.OnUi(Sub()
                         p.Button10.PerformClick()
                         Dim a = CuniCriav1.My.MyProject.Forms.Aaviairo
                         a.PajarosDataGridView.CurrentCell = a.PajarosDataGridView.Rows(0).Cells(1)
                         a.OK_Button.PerformClick()
                         p.Button13.PerformClick()
                         a.PajarosDataGridView.CurrentCell = a.PajarosDataGridView.Rows(1).Cells(1)
                         a.Cancel_Button.PerformClick()
                     End Sub)
        Dim pair = Tabla(Of AviCDatosDataSet.ParejasDataTable)().Single()
        Assert.Equal("Rayo", pair.N_padre)
        Assert.Equal("Luna", pair.N_madre)
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub ADoeChosenAsBuckIsAskedAbout()
        ' Only a doe is registered, so choosing it as buck raises the sex question. The reply No
        ' leaves N_padre null.
        Dim p = ConParejas(1, Sub() Aves("Luna/H/5"))
        Support.Answer(DialogResult.No)
        Support.OnUi(Sub()
                         p.Button10.PerformClick()
                         CuniCriav1.My.MyProject.Forms.Aaviairo.OK_Button.PerformClick()
                     End Sub)
        Assert.StartsWith("Parece que el sexo elegido para esta pareja no corresponde a un Macho", Support.Messages.Single())
        Assert.True(Tabla(Of AviCDatosDataSet.ParejasDataTable)().Single().IsN_padreNull())
    End Sub

    <Fact>
    Public Sub J62_ClearARowAndRenumberThePairs()
        Dim p = ConParejas(3)
        Support.OnUi(Sub()
                         ' The second pair (row 1) is made current, ToolStripMenuItem12 clears its
                         ' row and ToolStripMenuItem9 renumbers. The numbers still read 1, 2, 3,
                         ' the cleared row has lost its pairing date and row 0 keeps its own.
                         p.ParejasDataGridView.CurrentCell = p.ParejasDataGridView.Rows(1).Cells(2)
                         p.ToolStripMenuItem12.PerformClick()
                         p.ToolStripMenuItem9.PerformClick()
                     End Sub)
        Dim pairs = Tabla(Of AviCDatosDataSet.ParejasDataTable)()
        Assert.Equal({"1", "2", "3"}, pairs.Select(Function(r) r.numeropareja))
        Assert.True(pairs(1).IsFechaEmparjamientoNull())
        Assert.False(pairs(0).IsFechaEmparjamientoNull())
    End Sub

    <Fact>
    Public Sub J62_ThePairListPrints()
        Dim p = ConParejas(2)
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         ' The reply is set inside OnUi just before the click that opens the
                         ' preview. Vista renders the preview's pages into the list and closes it,
                         ' so the list can be counted once OnUi returns; two pairs print on one
                         ' page.
                         Support.Answer(DialogResult.OK, Vista(pages))
                         p.ToolStripMenuItem18.PerformClick()
                     End Sub)
        Assert.Single(pages)
    End Sub

    <Fact>
    Public Sub J63_PairsCagesGoToTheRegister()
        Dim p = ConParejas(1, Sub() Aves("Rayo/M/4", "Luna/H/5"))
        Support.OnUi(Sub()
                         Dim row = p.ParejasDataGridView.Rows(0)
                         ' Column 1 is taken as the cage and columns 5 and 6 as the buck's and
                         ' doe's names. After the correction both register birds are expected in
                         ' cage 9, and the message counts 2 cages.
                         row.Cells(1).Value = "9" : row.Cells(5).Value = "Rayo" : row.Cells(6).Value = "Luna"
                         p.CorregirTodasLasJaulasToolStripMenuItem.PerformClick()
                     End Sub)
        Assert.Equal({"9", "9"}, Tabla(Of AviCDatosDataSet.PajarosDataTable)().Select(Function(r) r.Jaula))
        Assert.StartsWith("Se ha asignado en el registro del criadero la misma jaula en la que esta la pareja. 2 jaula/s", Support.Messages.Single())
    End Sub

    <Fact>
    Public Sub J64_NewLitterWithGestationDates()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         ' The day counts are 31 and 10. The new litter is born today, ringed at
                         ' Today + 31 and out at Today + 41, so the second count is added on top
                         ' of the first. The table then holds the pair's first litter plus this
                         ' one, and Last() is the new one.
                         p.TextBox2.Text = "31" : p.TextBox3.Text = "10"
                         p.ToolStripMenuItem8.PerformClick()
                     End Sub)
        Dim litter = Tabla(Of AviCDatosDataSet.PuestasDataTable)().Last()
        Assert.Equal(Today, litter.FechaNacer)
        Assert.Equal(Today.AddDays(31), litter.FechaAnillar)
        Assert.Equal(Today.AddDays(41), litter.FechaSalir)
        Assert.Equal(2, Tabla(Of AviCDatosDataSet.PuestasDataTable)().Count)
    End Sub

    <Fact>
    Public Sub J66_NewKitsOfALitter()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         ' Button24 and the NuevaCría menu item each add one kit, numbered 1 and
                         ' 2, both born today. After Button8 the litter's Huevos reads "2".
                         p.RadioButton10.Checked = True
                         p.Button24.PerformClick()
                         p.NuevaCríaToolStripMenuItem.PerformClick()
                         p.Button24.PerformClick()
                         p.Button8.PerformClick()
                     End Sub)
        Dim kits = Tabla(Of AviCDatosDataSet.CriasDataTable)()
        Assert.Equal({"1", "2"}, kits.Select(Function(r) r.NumeroHuevo))
        Assert.All(kits, Sub(k) Assert.Equal(Today, k.FechaNacer))
        Assert.Equal("2", Tabla(Of AviCDatosDataSet.PuestasDataTable)().Single().Huevos)
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub AKitNeedsALitter()
        Dim p = Abrir()
        ' With no pair there is no litter, so adding a kit is refused and no Crias row is written.
        Support.OnUi(Sub() p.Button24.PerformClick())
        Assert.StartsWith("Imposible, no hay registros de camadas para <Nueva cría>", Support.Messages.Single())
        Assert.Empty(Tabla(Of AviCDatosDataSet.CriasDataTable)())
    End Sub
    <Fact>
    Public Sub J39_CopyARegisteredPairIntoTheCurrentOne()
        ' Pair 1 (row 0) gets Rayo as buck from the chooser. Pair 2 (row 1) is then made current,
        ' ToolStripMenuItem76 opens DialogoParejas, and pair 1 is picked there with Button1. This
        ' copies its buck into pair 2, so both rows end with Rayo.
        Dim p = ConParejas(2, Sub() Aves("Rayo/M/4"))
        Support.OnUi(Sub()
                         p.ParejasDataGridView.CurrentCell = p.ParejasDataGridView.Rows(0).Cells(2)
                         p.Button10.PerformClick()
                         CuniCriav1.My.MyProject.Forms.Aaviairo.OK_Button.PerformClick()
                         p.ParejasDataGridView.CurrentCell = p.ParejasDataGridView.Rows(1).Cells(2)
                         p.ToolStripMenuItem76.PerformClick()
                         Dim d = CuniCriav1.My.MyProject.Forms.DialogoParejas
                         d.ParejasDataGridView.CurrentCell = d.ParejasDataGridView.Rows(0).Cells(2)
                         d.Button1.PerformClick()
                     End Sub)
        Assert.Equal({"Rayo", "Rayo"}, Tabla(Of AviCDatosDataSet.ParejasDataTable)().Select(Function(r) r.N_padre))
    End Sub

    <Fact>
    Public Sub J39_ARegisteredPairAsABirdsParents()
        Dim p = ConParejas(1, Sub() Aves("Rayo/M/4", "Chispa/H/2"))
        Support.OnUi(Sub()
                         ' Once pair 1 has Rayo as buck, Form1 is activated and its register moved
                         ' to position 1, the second seeded bird (Chispa). Clicking PadresTextBox
                         ' and then Button7 opens DialogoParejas, where Button1 takes the pair.
                         ' The asserts stay inside OnUi because they read Form1's controls, and
                         ' the status text shows the change is not yet saved.
                         Dim main = CuniCriav1.My.MyProject.Forms.Form1
                         p.Button10.PerformClick()
                         CuniCriav1.My.MyProject.Forms.Aaviairo.OK_Button.PerformClick()
                         main.Activate()
                         main.PajarosBindingSource.Position = 1
                         Support.Raise(main.PadresTextBox, "Click")
                         main.Button7.PerformClick()
                         CuniCriav1.My.MyProject.Forms.DialogoParejas.Button1.PerformClick()
                         Assert.Equal("Pareja: 1 - " & Today.Year, main.PadresTextBox.Text)
                         Assert.Equal("Rayo", main.FPadreTextBox.Text)
                         Assert.Equal("Hay cambios sin guardar", main.ToolStripStatusLabel5.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub J68_RegisterAKitAsAnAdult()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         p.RadioButton10.Checked = True
                         p.Button24.PerformClick()
                         ' As the test uses them, kit columns are 1 the register flag, 2 the cage,
                         ' 7 the name and 8 the sex; column 2 of the pair row holds the pair's
                         ' name. ToolStripButton1 saves before Button1 registers the kit. The new
                         ' bird takes "Rayo x Luna - " plus the year as Padres and Propio as
                         ' Estado, the kit's nodrizamarcar is set, and one "Finalizado" message is
                         ' shown.
                         Dim kit = p.CriasDataGridView.Rows(0)
                         kit.Cells(1).Value = True : kit.Cells(2).Value = "3" : kit.Cells(7).Value = "Chispa" : kit.Cells(8).Value = "H"
                         p.ParejasDataGridView.Rows(0).Cells(2).Value = "Rayo x Luna"
                         p.ToolStripButton1.PerformClick()
                         p.Button1.PerformClick()
                     End Sub)
        Dim bird = Tabla(Of AviCDatosDataSet.PajarosDataTable)().Single()
        Assert.Equal({"Chispa", "3", "H", "Propio"}, {bird.Pajaro, bird.Jaula, bird.Sexo, bird.Estado})
        Assert.Equal(Today, bird.FechaNacimiento)
        Assert.Equal("Rayo x Luna - " & Today.Year, bird.Padres)
        Assert.True(Tabla(Of AviCDatosDataSet.CriasDataTable)().Single().nodrizamarcar)
        Assert.StartsWith("Finalizado", Support.Messages.Single())
    End Sub

    <Fact>
    Public Sub KitsAreRegisteredOnlyWhenSaved()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         ' Three steps, one message each, in the exact order asserted: Button1
                         ' with no kits is refused; a kit is added and a KeyPress in
                         ' CriadorTextBox leaves an unsaved change; Button1 is then refused again.
                         ' No bird reaches the register.
                         p.Button1.PerformClick()
                         p.Button24.PerformClick()
                         Support.Raise(p.CriadorTextBox, "KeyPress", New KeyPressEventArgs("x"c))
                         p.Button1.PerformClick()
                     End Sub)
        Assert.Equal({"Imposible, no hay registros . . ", "Antes de registrar conejos como adultos debes guardar los cambios"}, Support.Messages)
        Assert.Empty(Tabla(Of AviCDatosDataSet.PajarosDataTable)())
    End Sub
    <Fact>
    Public Sub J65_GestationDatesFromTheCalendar()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         ' The day counts are 30 and 40. After Button6 the single litter has all
                         ' three dates null. Clicking FechaNacerTextBox and picking Today - 3 in
                         ' the embedded month view, then Button5, gives birth Today - 3, ringing
                         ' -3 + 30 = Today + 27 and leaving 27 + 40 = Today + 67.
                         p.TextBox2.Text = "30" : p.TextBox3.Text = "40"
                         p.TabControl2.SelectedTab = p.TabPage5
                         p.Button6.PerformClick()
                         Dim vacia = Tabla(Of AviCDatosDataSet.PuestasDataTable)().Single()
                         Assert.True(vacia.IsFechaNacerNull() And vacia.IsFechaAnillarNull() And vacia.IsFechaSalirNull())
                         Support.Raise(p.FechaNacerTextBox, "Click")
                         DobleClic(p.AxMonthView1, Today.AddDays(-3))
                         p.Button5.PerformClick()
                     End Sub)
        Dim litter = Tabla(Of AviCDatosDataSet.PuestasDataTable)().Single()
        Assert.Equal({Today.AddDays(-3), Today.AddDays(27), Today.AddDays(67)}, {litter.FechaNacer, litter.FechaAnillar, litter.FechaSalir})
    End Sub

    <Fact>
    Public Sub J65_DefaultDayCountsAreDigitsAndKept()
        Dim p = Abrir()
        Support.OnUi(Sub()
                         ' The options tab is shown before typing. "2a8" reaches the box as "28"
                         ' because the letter is dropped by its KeyPress handling, and Button9
                         ' stores it under guardagestacion.
                         p.TabControl1.SelectedTab = p.TabPage15
                         p.TextBox2.Clear()
                         Teclear(p.TextBox2, "2a8")
                         p.Button9.PerformClick()
                     End Sub)
        Assert.Equal("28", GetSetting("MyApp", "FormSettings", "guardagestacion"))
    End Sub

    <Fact>
    Public Sub J67_KitWeights()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         p.Button24.PerformClick()
                         p.TabControl2.SelectedTab = p.TabPage6
                         ' The typed weight is stored as "1,5", so the period reaches the box as a
                         ' comma. The Ovoscopio date is picked in the Calendario window after the
                         ' save click, and the test still expects it in the database.
                         Teclear(p.NodrizanumeroTextBox, "1.5")
                         p.ToolStripButton1.PerformClick()
                         Support.Raise(p.OvoscopioTextBox, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
                         DobleClic(CuniCriav1.My.MyProject.Forms.Calendario.AxMonthView1, Today.AddDays(-1))
                     End Sub)
        Dim kit = Tabla(Of AviCDatosDataSet.CriasDataTable)().Single()
        Assert.Equal("1,5", kit.nodrizanumero)
        Assert.Equal(Today.AddDays(-1), kit.Ovoscopio)
    End Sub

    <Fact>
    Public Sub J69_DeRegisterAKit()
        Dim p = ConParejas(1)
        ' The reply Yes answers the caution question. Two kits are added, the cause is set through
        ' the Muerte menu item and CheckBox13 is ticked, and only kit 2 (row 1) is selected. The
        ' baja writes one Nodrizas row with cause "Muerte" dated today and leaves only kit 1.
        Support.Answer(DialogResult.Yes)
        Support.OnUi(Sub()
                         p.Button24.PerformClick()
                         p.Button24.PerformClick()
                         p.TabControl2.SelectedTab = p.TabPage2
                         p.MueteToolStripMenuItem.PerformClick()
                         p.CheckBox13.Checked = True
                         p.CriasDataGridView.ClearSelection()
                         p.CriasDataGridView.Rows(1).Selected = True
                         p.Button18.PerformClick()
                     End Sub)
        Dim baja = Tabla(Of AviCDatosDataSet.NodrizasDataTable)().Single()
        Assert.Equal("Muerte", baja.datos3100)
        Assert.Equal(Today, baja.fecha1)
        Assert.Equal({"1"}, Tabla(Of AviCDatosDataSet.CriasDataTable)().Select(Function(k) k.NumeroHuevo))
        Assert.StartsWith(" PRECAUCIÓN, Se van a dar de baja los gazapos seleccionados", Support.Messages.Single())
    End Sub

    <Fact>
    Public Sub ABajaNeedsSelectedSavedKits()
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         ' Button18 is refused three times, in order: with no kits, with a kit but
                         ' none selected, and with an unsaved change made by a KeyPress in the
                         ' note box. No Nodrizas row is written.
                         p.TabControl2.SelectedTab = p.TabPage2
                         p.Button18.PerformClick()
                         p.Button24.PerformClick()
                         p.CriasDataGridView.ClearSelection()
                         p.Button18.PerformClick()
                         Support.Raise(p.NodrizanotaTextBox, "KeyPress", New KeyPressEventArgs("x"c))
                         p.Button18.PerformClick()
                     End Sub)
        Assert.Equal({"No hay registros para ejecutar el comando", "No hay gazapos seleccionados para ejecutar la baja",
                      "Guardar o cancelar los cambios realizados antes de ejecutar este comando"}, Support.Messages)
        Assert.Empty(Tabla(Of AviCDatosDataSet.NodrizasDataTable)())
    End Sub
    ''' <summary>Works a print preview: renders the pages of the document it shows, then closes it.</summary>
    Private Shared Function Vista(pages As List(Of Image)) As Action(Of Form)
        ' The form given to the action is cast to PrintPreviewDialog, so any other form makes the
        ' cast throw. The pages go into the caller's list, which the tests count after OnUi.
        Return Sub(f As Form)
                   pages.AddRange(Support.PrintPages(CType(f, PrintPreviewDialog).Document))
                   f.Close()
               End Sub
    End Function

    ''' <summary>Lets the window's pending work run for a moment (a picture loading).</summary>
    Private Shared Sub Esperar()
        ' Ten rounds of DoEvents, each followed by a 30 ms sleep, about 300 ms in all, so queued
        ' window messages are handled before the next step.
        For k = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(30) : Next
    End Sub

    <Fact>
    Public Sub J70_ThePairsPhotosKeptInAFolder()
        ' A 60×40 PNG is written to the user profile folder, and the Using disposes the bitmap
        ' once it is saved. Two PickFile replies are set because Button20 and Button23 each ask
        ' for a file.
        Dim foto = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "parejastests-foto.png")
        Using bmp As New Bitmap(60, 40) : bmp.Save(foto, Imaging.ImageFormat.Png) : End Using
        Dim p = ConParejas(1)
        Support.OnUi(Sub()
                         p.TabControl2.SelectedTab = p.TabPage4
                         Support.Answer(Support.PickFile(foto), Support.PickFile(foto))
                         p.Button20.PerformClick()
                         p.Button23.PerformClick()
                         Support.Raise(p.PictureBox16, "Click")
                     End Sub)
        ' tratamiento1 holds one path per line. CrLf is listed before Lf, so a CRLF break splits
        ' once instead of leaving a stray carriage return; only the first two lines are compared.
        Assert.Equal({foto, foto}, Tabla(Of AviCDatosDataSet.ParejasDataTable)().Single().tratamiento1.Split({vbCrLf, vbLf}, StringSplitOptions.None).Take(2))
        Support.OnUi(Sub()
                         ' After Button19 the first line is empty while the second still holds the
                         ' path, so only the first photo is removed.
                         p.Button19.PerformClick()
                         Support.Raise(p.PictureBox16, "Click")
                     End Sub)
        Assert.Equal({"", foto}, Tabla(Of AviCDatosDataSet.ParejasDataTable)().Single().tratamiento1.Split({vbCrLf, vbLf}, StringSplitOptions.None).Take(2))
    End Sub

    <Fact>
    Public Sub J71_TreatmentNote()
        Dim p = Abrir()
        Support.OnUi(Sub()
                         p.TabControl2.SelectedTab = p.TabPage9
                         p.Button57.PerformClick()
                         ' "7x" keeps only the 7, and the label reads Vigente while the treatment
                         ' runs.
                         Teclear(p.TextBox18, "Vitaminas")
                         Teclear(p.TextBox20, "7x")
                         Assert.Equal("Vigente", p.Label40.Text)
                         p.Button56.PerformClick()
                         p.TabControl2.SelectedIndex = 0 ' the window reopens on the tab it closed on (and so do the next tests')
                         p.Close()
                         CuniCriav1.My.MyProject.Forms.Form1.ToolStripMenuItem48.PerformClick()
                         ' The closed instance is disposed, so p is taken again from My.Forms
                         ' after the menu click, which gives the reopened window.
                         p = CuniCriav1.My.MyProject.Forms.parejas
                         p.TabControl2.SelectedTab = p.TabPage9
                         Assert.Equal("Vitaminas", p.TextBox18.Text)
                     End Sub)
        ' Seven days starting today end at Today + 6, with the start day counted as day one; dates
        ' are compared as CStr text because that is how the settings store them.
        Assert.Equal({"Vitaminas", "7", CStr(Today), CStr(Today.AddDays(6))},
                     {"tratamientonota", "tratamientodias", "tratamientoinicio", "tratamientofinal"}.Select(Function(k) GetSetting("MyApp", "FormSettings", k)))
    End Sub

    <Fact>
    Public Sub J72_LitterReportAndItsPrint()
        Dim p = ConParejas(2)
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         p.RadioButton10.Checked = True
                         p.Button24.PerformClick()
                         p.CriasDataGridView.Rows(0).Cells(8).Value = "M"
                         p.ToolStripButton1.PerformClick()
                         p.TabControl1.SelectedTab = p.TabPage7
                         p.Button53.PerformClick()
                         ' Two pairs, each with its first litter, and one kit marked M give the
                         ' four counts "2", "2", "1", "1". Row 1 of the report names the pair and
                         ' row 2 starts the litter.
                         Assert.Equal({"2", "2", "1", "1"}, {p.TextBox8.Text, p.TextBox9.Text, p.TextBox10.Text, p.TextBox14.Text})
                         Assert.Equal({"Pareja: 1", "Camada: "}, {p.DataGridView3.Rows(1).Cells(0).Value, p.DataGridView3.Rows(2).Cells(0).Value})
                         Support.Answer(DialogResult.OK, Vista(pages))
                         ' The report prints on one page, and after Button83 row 2 still reads
                         ' "Camada: ".
                         p.Button52.PerformClick()
                         p.Button83.PerformClick()
                         Assert.Equal("Camada: ", p.DataGridView3.Rows(2).Cells(0).Value)
                     End Sub)
        Assert.Single(pages)
    End Sub

    <Fact>
    Public Sub AnEmptyReportIsNotPrinted()
        Dim p = Abrir()
        Support.OnUi(Sub()
                         p.TabControl1.SelectedTab = p.TabPage7
                         ' No report was built, so the print button refuses with a message.
                         p.Button52.PerformClick()
                     End Sub)
        Assert.StartsWith("Imposible visualizar imprimir, no hay registros para ello", Support.Messages.Single())
    End Sub

    <Fact>
    Public Sub J32_TheLitterReportInItsWindow()
        Dim p = ConParejas(1)
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         p.TabControl1.SelectedTab = p.TabPage7
                         p.Button53.PerformClick()
                         ' Button60 opens the report in the Apliainforme window, which must list a
                         ' "T.Parejas :" row. Button52 there prints it, and the PictureBox2 click
                         ' writes provicional.csv in Support.Dir, with the pair total as the
                         ' second semicolon-separated field.
                         p.Button60.PerformClick()
                         Dim a = CuniCriav1.My.MyProject.Forms.Apliainforme
                         Assert.Contains("T.Parejas :", a.DataGridinforme.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
                         Support.Answer(DialogResult.OK, Vista(pages))
                         a.Button52.PerformClick()
                         Support.Raise(a.PictureBox2, "Click")
                     End Sub)
        Assert.Single(pages)
        Assert.Contains("T.Parejas :;1;;;;;", File.ReadAllLines(Path.Combine(Support.Dir, "provicional.csv")))
    End Sub

    <Fact>
    Public Sub J73_OptionsAreKept()
        Dim p = Abrir()
        Support.OnUi(Sub()
                         p.ActivarNu.PerformClick()
                         p.ToolStripMenuItem2.PerformClick()
                     End Sub)
        ' Both options are switched off and stored as "False".
        Assert.Equal({"False", "False"}, {GetSetting("MyApp", "FormSettings", "numeroauto"), GetSetting("MyApp", "FormSettings", "ponedatogestacion")})
        Support.OnUi(Sub()
                         p.NuevaTempora.PerformClick()
                         p.ToolStripButton3.PerformClick()
                     End Sub)
        ' The results are saved in locals and both options are switched back on before asserting,
        ' so a failed assert cannot leave them off. A pair made with the options off has no
        ' number, and its litter has no birth date.
        Dim sinNumero = Tabla(Of AviCDatosDataSet.ParejasDataTable)().Single().IsnumeroparejaNull()
        Dim sinFechas = Tabla(Of AviCDatosDataSet.PuestasDataTable)().Single().IsFechaNacerNull()
        Support.OnUi(Sub()
                         p.ActivarNu.PerformClick()
                         p.ToolStripMenuItem2.PerformClick()
                     End Sub)
        Assert.True(sinNumero)
        Assert.True(sinFechas)
    End Sub
    ''' <summary>Double-clicks a day in the calendar window the program opened.</summary>
    Private Shared Sub Dia(d As Date)
        Dim c = CuniCriav1.My.MyProject.Forms.Calendario
        ' The calendar must be open before the pick and closed after it, so every call here also
        ' checks that picking a day closes the window.
        Assert.True(c.Visible)
        DobleClic(c.AxMonthView1, d)
        Assert.False(c.Visible)
    End Sub

    ''' <summary>
    ''' A left-button event with a click count of 2 at (1,1), shared by every double-click these
    ''' tests raise.
    ''' </summary>
    Private Shared ReadOnly dos As New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)

    <Fact>
    Public Sub J35_DatesIntoThePairsWindow()
        Dim p = ConParejas(1)
        ' With d = Today - 10 and a 30-day count, the pairing date d set from column 3 of the pair
        ' grid also moves the litter's ringing date to d + 30 = Today + 20.
        Dim d = Today.AddDays(-10)
        Support.OnUi(Sub()
                         p.TextBox2.Text = "30" : p.TextBox3.Text = "40"
                         p.Button24.PerformClick()
                         p.ParejasDataGridView.CurrentCell = p.ParejasDataGridView.Rows(0).Cells(3)
                         Support.Raise(p.ParejasDataGridView, "MouseDoubleClick", dos)
                         Dia(d)
                         ' This field is stored as text, so it is compared with CStr of d - 300.
                         Support.Raise(p._1nuevoPar200TextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(-300))
                         ' The litter's date comes from its grid row through the menu item (d +
                         ' 1). On the kits tab, FechaAnillarTextBox sets the kit's ringing date (d
                         ' + 2) and column 3 of the kit grid its birth date (d + 4). TextBox41
                         ' only shows the picked day (d + 3).
                         p.PuestasDataGridView.CurrentCell = p.PuestasDataGridView.Rows(0).Cells(1)
                         p.FechaDeLaCamadaToolStripMenuItem.PerformClick()
                         Dia(d.AddDays(1))
                         p.TabControl2.SelectedTab = p.TabPage6
                         Support.Raise(p.FechaAnillarTextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(2))
                         p.CriasDataGridView.CurrentCell = p.CriasDataGridView.Rows(0).Cells(3)
                         Support.Raise(p.CriasDataGridView, "MouseDoubleClick", dos)
                         Dia(d.AddDays(4))
                         p.TabControl2.SelectedTab = p.TabPage2
                         Support.Raise(p.TextBox41, "MouseDoubleClick", dos)
                         Dia(d.AddDays(3))
                         Assert.Equal(CStr(d.AddDays(3)), p.TextBox41.Text)
                     End Sub)
        Dim pair = Tabla(Of AviCDatosDataSet.ParejasDataTable)().Single()
        Assert.Equal({d, d.AddDays(30)}, {pair.FechaEmparjamiento, Tabla(Of AviCDatosDataSet.PuestasDataTable)().Single().FechaAnillar})
        Assert.Equal(CStr(d.AddDays(-300)), pair._1nuevoPar200)
        Assert.Equal(d.AddDays(1), Tabla(Of AviCDatosDataSet.PuestasDataTable)().Single().FechaPuesta)
        Dim kit = Tabla(Of AviCDatosDataSet.CriasDataTable)().Single()
        Assert.Equal({d.AddDays(4), d.AddDays(2)}, {kit.FechaNacer, kit.FechaAnillar})
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub J35_DatesIntoTheOtherWindows()
        Dim d = Today.AddDays(-20)
        ' One blank Concursos, Nodrizas and Ventas row is seeded so that the facturas and Bajas
        ' windows have a row to put a date in.
        Dim main = Support.Start(Sub()
                                     Aves("Ana/H/1")
                                     Dim ds As New AviCDatosDataSet()
                                     ds.Concursos.AddConcursosRow(ds.Concursos.NewConcursosRow())
                                     ds.Nodrizas.AddNodrizasRow(ds.Nodrizas.NewNodrizasRow())
                                     ds.Ventas.AddVentasRow(ds.Ventas.NewVentasRow())
                                     Call New ConcursosTableAdapter().Update(ds.Concursos)
                                     Call New NodrizasTableAdapter().Update(ds.Nodrizas)
                                     Call New VentasTableAdapter().Update(ds.Ventas)
                                 End Sub)
        Support.OnUi(Sub()
                         ' Form1's birth date and the two parent-year fields (d + 1, d + 2) are
                         ' saved to the bird. TextBox41 and TextBox25 are only checked on screen,
                         ' and TextBox25 opens the calendar on a single click.
                         Support.Raise(main.FechaNacimientoTextBox, "MouseDoubleClick", dos)
                         Dia(d)
                         main.TabControl1.SelectedTab = main.TabPage2
                         Support.Raise(main.FPadreAñoTextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(1))
                         Support.Raise(main.FMadreAñoTextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(2))
                         main.TabControl2.SelectedTab = main.TabPage5
                         Support.Raise(main.TextBox41, "MouseDoubleClick", dos)
                         Dia(d.AddDays(3))
                         main.TabControl2.SelectedTab = main.TabPage19
                         Support.Raise(main.TextBox25, "Click")
                         Dia(d.AddDays(4))
                         Assert.Equal({CStr(d.AddDays(3)), CStr(d.AddDays(4))}, {main.TextBox41.Text, main.TextBox25.Text})
                         main.ToolStripButton17.PerformClick()
                         Dim f = CuniCriav1.My.MyProject.Forms.facturas
                         ' The date picked in the facturas window is expected in the Concursos
                         ' row, which is read back below.
                         Support.Raise(f.FechaTextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(5))
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = CuniCriav1.My.MyProject.Forms.Bajas
                         b.NodrizasDataGridView.CurrentCell = b.NodrizasDataGridView.Rows(0).Cells(1)
                         ' In Bajas, the date picked from the grid's column 1 goes to the Nodrizas
                         ' row's fecha1 (d + 6), while Fecha2 and the gastos birth date are
                         ' checked only as shown text.
                         Support.Raise(b.NodrizasDataGridView, "MouseDoubleClick", dos)
                         Dia(d.AddDays(6))
                         Support.Raise(b.Fecha2TextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(7))
                         Assert.Equal(CStr(d.AddDays(7)), b.Fecha2TextBox.Text)
                         main.GastosToolStripMenuItem.PerformClick()
                         Dim g = CuniCriav1.My.MyProject.Forms.gastos
                         Support.Raise(g.FechanacimientoTextBox, "MouseDoubleClick", dos)
                         Dia(d.AddDays(8))
                         Assert.Equal(CStr(d.AddDays(8)), g.FechanacimientoTextBox.Text)
                     End Sub)
        Dim bird = Tabla(Of AviCDatosDataSet.PajarosDataTable)().Single()
        Assert.Equal(d, bird.FechaNacimiento)
        Assert.Equal({CStr(d.AddDays(1)), CStr(d.AddDays(2))}, {bird.FPadreAño, bird.FMadreAño})
        Dim invoices As New AviCDatosDataSet.ConcursosDataTable()
        ' Concursos has no case in Tabla, so it is filled here directly.
        Call New ConcursosTableAdapter().Fill(invoices)
        Assert.Equal(d.AddDays(5), invoices.Single().Fecha)
        Assert.Equal(d.AddDays(6), Tabla(Of AviCDatosDataSet.NodrizasDataTable)().Single().fecha1)
        Assert.Empty(Support.Messages)
    End Sub
    <Fact>
    Public Sub J55_AGenotypeForAKitABirdABajaAndTheSalesFilter()
        Dim p = ConParejas(1, Sub()
                                  Aves("Ana/H/1")
                                  Dim ds As New AviCDatosDataSet()
                                  ds.Nodrizas.AddNodrizasRow(ds.Nodrizas.NewNodrizasRow())
                                  ds.Ventas.AddVentasRow(ds.Ventas.NewVentasRow())
                                  Call New NodrizasTableAdapter().Update(ds.Nodrizas)
                                  Call New VentasTableAdapter().Update(ds.Ventas)
                              End Sub)
        ' Picks entry n in the genotipos window. The waits before and after the selection let the
        ' list and its picture load, a null image fails the step, and Button1 must close the
        ' window.
        Dim elegir = Sub(n As Integer)
                         Dim g = CuniCriav1.My.MyProject.Forms.genotipos
                         Esperar()
                         g.ListBox1.SelectedIndex = n
                         Esperar()
                         Assert.NotNull(g.PictureBox9.Image)
                         g.Button1.PerformClick()
                         Assert.False(g.Visible)
                     End Sub
        Dim textos As New List(Of String)
        Support.OnUi(Sub()
                         ' The same window serves four callers: the kit's genotype goes to
                         ' nodrizanombre, Form1's to PlumajeTextBox (leaving an unsaved change),
                         ' Bajas' to Nuevo300TextBox and the gastos filter to ToolStripTextBox6.
                         ' The texts are collected inside OnUi and compared once it returns.
                         p.Button24.PerformClick()
                         p.Button41.PerformClick()
                         elegir(9)
                         Dim main = CuniCriav1.My.MyProject.Forms.Form1
                         main.TabControl2.SelectedTab = main.TabPage14
                         main.Button41.PerformClick()
                         elegir(1)
                         textos.Add(main.PlumajeTextBox.Text)
                         textos.Add(main.ToolStripStatusLabel5.Text)
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = CuniCriav1.My.MyProject.Forms.Bajas
                         b.InsertarGenotipoToolStripMenuItem.PerformClick()
                         elegir(2)
                         textos.Add(b.Nuevo300TextBox.Text)
                         main.GastosToolStripMenuItem.PerformClick()
                         Dim v = CuniCriav1.My.MyProject.Forms.gastos
                         v.ToolStripMenuItem30.PerformClick()
                         elegir(3)
                         textos.Add(v.ToolStripTextBox6.Text)
                     End Sub)
        Assert.Equal("Blue aa B_ C_ dd E_ (Azul)", Tabla(Of AviCDatosDataSet.CriasDataTable)().Single().nodrizanombre)
        Assert.Equal({"Bew __ __ __ __ __ vv (Blanco de Ojos Azules)", "Hay cambios sin guardar", "Black Otter at_ B_ C_ D_ E_ (Negro Fuego)",
                      "Black Silver aa B_ C_ D_ E_ si si (Negro Plata)"}, textos)
    End Sub
End Class
