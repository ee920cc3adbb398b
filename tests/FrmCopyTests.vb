Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' frmCopy, "Guardar o abrir datos del criadero": back up, restore, compact, check/repair and renew the database file
' beside the program. Copies run on a thread and end with a refresh of the main register (Timer1); the tests pump
' the UI until that refresh has run. The file dialogs are Mono's own windows, answered by typing the file name and
' pressing their accept button.
Public Class FrmCopyTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance makes its own temp folder, named with a new GUID in "N" format (32 hex
    ''' digits, no dashes), so runs never write into each other's backups.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "CuniCriaCopias" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' This is the live database file the program works on, beside the program in Support.Dir. The
    ''' tests compare its bytes, size and rows before and after each action.
    ''' </summary>
    Private ReadOnly database As String = Path.Combine(Support.Dir, "AviCDatos.sdf")

    Public Sub New()
        ' xUnit builds a new instance for each test, so each test gets this folder created here
        ' and removed in Dispose.
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete also removes the backups and text files that a test wrote into the
        ' folder.
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseToTheNamedFile()
        ' One bird is stored before the window opens, so the backup copies a file that holds data.
        Dim w = Open(Sub() AddBird("Canela"))
        Dim target = Path.Combine(folder, "copia.sdf")
        ' Support.Answer queues the reply for the next dialog. PickFile types this full path into
        ' the save dialog that the backup button opens.
        Support.Answer(Support.PickFile(target))
        ' The copy ends on another thread. Run waits for the Timer1 refresh, so the byte
        ' comparison below cannot race with a copy still in progress.
        Run(w, Sub() w.ToolStripButton32.PerformClick())
        Assert.Equal(File.ReadAllBytes(database), File.ReadAllBytes(target))
        ' The path of the last copy is read back from the settings store under MyApp/FormSettings.
        Assert.Equal(target, GetSetting("MyApp", "FormSettings", "UltimaRutax"))
        ' The log's first row holds the path of the copy just made, in its second column.
        Support.OnUi(Sub() Assert.Equal(target, w.ltvLog.Items(0).SubItems(1).Text))
    End Sub

    <Fact>
    Public Sub RestoreReplacesTheDatabaseAndKeepsThePreviousAsCopia()
        Dim backup = Path.Combine(folder, "copia.sdf")
        ' The backup is taken between the two inserts, so it holds only the first bird while the
        ' live file holds both.
        Dim w = Open(Sub()
                         AddBird("Canela")
                         File.Copy(database, backup)
                         AddBird("Lola")
                     End Sub)
        Assert.Equal({"Canela", "Lola"}, Shown())
        ' These bytes are captured before the restore so the test can check that the replaced
        ' database was kept as Copia.sdf.
        Dim previous = File.ReadAllBytes(database)
        Support.Answer(Support.PickFile(backup))
        Run(w, Sub() w.ToolStripButton30.PerformClick())
        ' Birds reads the file and Shown reads Form1's dataset in memory. Together they show that
        ' the file was replaced and that the main register was reloaded from it.
        Assert.Equal({"Canela"}, Birds())
        Assert.Equal({"Canela"}, Shown())
        Assert.Equal(previous, File.ReadAllBytes(Path.Combine(Support.Dir, "Copia.sdf")))
    End Sub

    <Fact>
    Public Sub LastCopyRestoresTheBackupFromItsFolder()
        Dim w = Open(Sub() AddBird("Canela"))
        ' TextBox1 holds the name the backup is proposed under, so it is read on the UI thread and
        ' joined to the test folder.
        Support.OnUi(Sub() Support.Answer(Support.PickFile(Path.Combine(folder, w.TextBox1.Text))))
        Run(w, Sub() w.ToolStripButton32.PerformClick())
        ' This bird is added after the backup, so restoring that backup must drop it again.
        AddBird("Lola")
        ' This presses the dialog's accept button without typing a name. The check below passes
        ' only if the file it proposes is the backup just made.
        Support.Answer(New Action(Of Form)(Sub(f) CType(f.AcceptButton, Button).PerformClick()))
        Run(w, Sub() w.ToolStripButton1.PerformClick())
        Assert.Equal({"Canela"}, Birds())
    End Sub

    <Fact>
    Public Sub CompactShrinksTheFileAndShowsTheNewSize()
        Dim w = Open(Sub()
                         AddBird("Canela")
                         ' A VB array bound is its upper index, so this photo is 1,048,577 bytes.
                         ' Deleting its row afterwards leaves free space that compacting can
                         ' reclaim.
                         AddBird("Grande", New Byte(1024 * 1024) {})
                         Dim ds As New AviCDatosDataSet()
                         Dim adapter As New PajarosTableAdapter()
                         adapter.Fill(ds.Pajaros)
                         ds.Pajaros.Select("Pajaro = 'Grande'")(0).Delete()
                         adapter.Update(ds.Pajaros)
                     End Sub)
        Dim before = New FileInfo(database).Length
        Support.OnUi(Sub()
                         ' Label6 shows the size in Kb, rounded by CInt. For example, 1,100,000
                         ' bytes / 1024 = 1074.2, which shows as "1074 Kb".
                         Assert.Contains(CInt(before / 1024) & " Kb", w.Label6.Text)
                         ' Compacting finishes within this click, so the new size is read in the
                         ' same UI call and no Run wait is needed.
                         w.ToolStripButton2.PerformClick()
                         Dim after = New FileInfo(database).Length
                         ' Without the deleted 1 MB photo, the file must shrink to at most a
                         ' quarter of its earlier size.
                         Assert.InRange(after, 0, before \ 4)
                         Assert.Contains(" " & CInt(after / 1024) & " Kb", w.Label6.Text)
                     End Sub)
        Assert.Equal({"Canela"}, Birds())
        ' No file named like the database plus ".tmp" may remain after compacting.
        Assert.False(File.Exists(database & ".tmp"))
    End Sub

    <Fact>
    Public Sub CompactThatFailsLeavesTheDatabaseWhole()
        Dim w = Open(Sub() AddBird("Canela"))
        ' A directory that takes the ".tmp" name beside the database makes compacting fail, which
        ' drives the error path.
        Directory.CreateDirectory(database & ".tmp")
        Try
            Support.OnUi(Sub() w.ToolStripButton2.PerformClick())
        Finally
            ' The directory is removed in Finally, so a failing click cannot leave it behind to
            ' break later tests.
            Directory.Delete(database & ".tmp")
        End Try
        Support.OnUi(Sub() Assert.Equal("Error", w.EstadoCopia.Text))
        ' Exactly one message box reports the failure, and the bird is still readable afterwards.
        Assert.Single(Support.Messages)
        Assert.Equal({"Canela"}, Birds())
    End Sub

    <Fact>
    Public Sub CheckFindsTheDamageAndRepairsIt()
        ' 400 rows of 400-character notes spread the data over many pages, so the damage in the
        ' middle of the file lands on stored rows.
        Dim w = Open(AddressOf AddExpenses)
        Support.OnUi(Sub()
                         ' The repair button is enabled only once TextBox1 holds "12345". The next
                         ' test shows that "1234" keeps it disabled.
                         Assert.False(w.ToolStripButton3.Enabled)
                         w.TextBox1.Text = "12345"
                         Assert.True(w.ToolStripButton3.Enabled)
                     End Sub)
        Damage()
        Support.OnUi(Sub() w.ComprobarLaBaseDeDatosToolStripMenuItem.PerformClick())
        ' The messages come in order: first the damage is reported, then a clean result.
        Assert.Equal({"La base de datos tiene errores", "No se han encontrado errores en la base de datos"}, Support.Messages)
        ' The damaged page may cost some rows. The count is therefore only held between 300 and
        ' 399 of the 400 added: some rows lost, most kept.
        Assert.InRange(New GastosTableAdapter().Fill(New AviCDatosDataSet().Gastos), 300, 399)
    End Sub

    <Fact>
    Public Sub DirectRepairNeedsTheCodeAndLeavesNoErrors()
        Dim w = Open(AddressOf AddExpenses)
        Support.OnUi(Sub()
                         w.TextBox1.Text = "1234"
                         Assert.False(w.ToolStripButton3.Enabled)
                         w.TextBox1.Text = "12345"
                     End Sub)
        Damage()
        Support.OnUi(Sub()
                         w.IntentarReparaDirectamenteLaBaseDeDatosToolStripMenuItem.PerformClick()
                         ' The direct repair shows no message of its own. Only the clean result of
                         ' the check that follows must appear.
                         w.ComprobarLaBaseDeDatosToolStripMenuItem.PerformClick()
                     End Sub)
        Assert.Equal({"No se han encontrado errores en la base de datos"}, Support.Messages)
    End Sub

    <Fact>
    Public Sub NewDatabaseReplacesTheDataOnceConfirmed()
        Dim w = Open(Sub() AddBird("Canela"))
        Assert.Equal({"Canela"}, Shown())
        Support.Answer(DialogResult.No)
        ' Answering No leaves the data as it was. No copy starts, so there is no Timer1 refresh to
        ' wait for.
        Support.OnUi(Sub() w.CrearUnaNuevaBaseDeDatosToolStripMenuItem.PerformClick())
        Assert.Equal({"Canela"}, Birds())
        Support.Answer(DialogResult.Yes)
        ' The Yes answer goes through to creating the new database, which ends with the refresh
        ' that Run waits for.
        Run(w, Sub() w.CrearUnaNuevaBaseDeDatosToolStripMenuItem.PerformClick())
        ' Messages(1) is the warning from the second, confirmed click. The first click's warning
        ' is Messages(0).
        Assert.StartsWith(" PRECAUCIÓN, Se va a crear una nueva base de datos", Support.Messages(1))
        Assert.Empty(Birds())
        Assert.Empty(Shown())
    End Sub

    <Fact>
    Public Sub RestoreRefusesAFileThatIsNotADatabase()
        Dim w = Open(Sub() AddBird("Canela"))
        Dim notes = Path.Combine(folder, "notas.txt")
        File.WriteAllText(notes, "x")
        Support.Answer(Support.PickFile(notes))
        Support.OnUi(Sub()
                         w.ToolStripButton30.PerformClick()
                         Assert.Equal("Error de archivo", w.EstadoCopia.Text)
                     End Sub)
        Assert.Equal({"El archivo no corresponde a datos de CuniCria  "}, Support.Messages)
        Assert.Equal({"Canela"}, Birds())
        ' Open deletes Copia.sdf first. Its absence here shows that the refused restore did not
        ' set the live database aside.
        Assert.False(File.Exists(Path.Combine(Support.Dir, "Copia.sdf")))
    End Sub

    <Fact>
    Public Sub SlashesInTheBackupNameBecomeDashes()
        Dim w = Open()
        ' The args object is kept so that the handler's change to KeyChar can be read after the
        ' event is raised.
        Dim key As New KeyPressEventArgs("/"c)
        Support.OnUi(Sub() Support.Raise(w.TextBox1, "KeyPress", key))
        Assert.Equal("-"c, key.KeyChar)
        Assert.Equal({"Los caracteres </> y <\> serán sustituidos por <-> para evitar confusiones del programa en el directorio"}, Support.Messages)
    End Sub

    ''' <summary>The program started on a fresh database that prepare fills, and frmCopy opened from Form1's menu.</summary>
    Private Shared Function Open(Optional prepare As Action = Nothing) As frmCopy
        ' The file is removed first, so each test's checks on Copia.sdf see only what that test
        ' made.
        File.Delete(Path.Combine(Support.Dir, "Copia.sdf"))
        Dim main = Support.Start(prepare)
        Dim w As frmCopy = Nothing
        Support.OnUi(Sub()
                         main.CopiaDeSeguridadToolStripMenuItem.PerformClick()
                         ' DoEvents lets the form finish loading and showing before its default
                         ' instance is read.
                         Application.DoEvents()
                         w = CuniCriav1.My.MyProject.Forms.frmCopy
                         Assert.True(w.Visible)
                     End Sub)
        Return w
    End Function

    ''' <summary>The birds in the main window's register.</summary>
    Private Shared Function Shown() As String()
        Dim names As String() = Nothing
        ' Form1's dataset is read on the UI thread, the thread its form runs on.
        Support.OnUi(Sub() names = CuniCriav1.My.MyProject.Forms.Form1.AviCDatosDataSet.Pajaros.Select(Function(r) CStr(r("Pajaro"))).ToArray())
        Return names
    End Function

    ''' <summary>Clicks on the UI thread and pumps it until the refresh that a copy ends with has run.</summary>
    Private Shared Sub Run(w As frmCopy, click As Action)
        Dim refreshed = False
        ' The 30-second deadline is fixed before the UI call, so the whole wait, including the
        ' click, counts against it.
        Dim limit = Date.Now.AddSeconds(30)
        Support.OnUi(Sub()
                         ' The handler is attached before the click, so a refresh that fires
                         ' quickly is still seen.
                         AddHandler w.Timer1.Elapsed, Sub() refreshed = True
                         click()
                         Do Until refreshed
                             If Date.Now > limit Then Throw New TimeoutException()
                             ' DoEvents keeps the UI thread processing messages while it waits for
                             ' the refresh flag. Sleep(10) keeps the loop from spinning at full
                             ' speed.
                             Application.DoEvents()
                             Threading.Thread.Sleep(10)
                         Loop
                     End Sub)
    End Sub

    Private Shared Sub AddBird(name As String, Optional photo As Byte() = Nothing)
        Dim ds As New AviCDatosDataSet()
        ' Only Pajaro is set, plus Foto when given; the other columns keep their defaults.
        Dim row = ds.Pajaros.NewRow()
        row("Pajaro") = name
        If photo IsNot Nothing Then row("Foto") = photo
        ds.Pajaros.Rows.Add(row)
        Call New PajarosTableAdapter().Update(ds.Pajaros)
    End Sub

    Private Shared Function Birds() As String()
        Dim ds As New AviCDatosDataSet()
        ' Each call fills a fresh dataset from the file, independent of what any window holds.
        Call New PajarosTableAdapter().Fill(ds.Pajaros)
        Return ds.Pajaros.Select(Function(r) CStr(r("Pajaro"))).ToArray()
    End Function

    Private Shared Sub AddExpenses()
        Dim ds As New AviCDatosDataSet()
        For i = 1 To 400
            Dim row = ds.Gastos.NewRow()
            row("Nota") = New String("x"c, 400)
            ds.Gastos.Rows.Add(row)
        Next
        Call New GastosTableAdapter().Update(ds.Gastos)
    End Sub

    ''' <summary>Overwrites part of a page in the middle of the file, as a broken disk would.</summary>
    Private Sub Damage()
        Using file As New FileStream(database, FileMode.Open)
            ' \ is integer division. For a 1,000,000-byte file: 1,000,000 \ 2 = 500,000; \ 4096 =
            ' 122; * 4096 = 499,712; + 8 = 499,720. The write starts 8 bytes into the 4096-byte
            ' block that holds the middle of the file.
            file.Position = (file.Length \ 2 \ 4096) * 4096 + 8
            ' The 2000 bytes of 0xFF start at offset 8 and end at 2008, so they stay inside that
            ' one 4096-byte block.
            file.Write(Enumerable.Repeat(CByte(&HFF), 2000).ToArray(), 0, 2000)
        End Using
    End Sub
End Class
