''' <summary>
''' Manages backup, restore, compaction, checking and replacement of the local AviCDatos.sdf
''' database under Application.StartupPath. The backup and restore toolbar and menu handlers first
''' set the fields sourcepath, destpath and buffersize and the mode text in TextBox2, then start
''' Copy on CopyThread. Copy re-enters itself on the UI thread and streams the file in chunks,
''' updating the progress bar, the labels and the log list. While a copy runs, BindingNavigator1 is
''' disabled, and FormClosing reads that state to decide whether to warn before closing. Copy,
''' compaction and new-database creation finish by enabling Timer1, whose handler reloads Form1's
''' Pajaros table and refreshes the size label once.
''' </summary>
Public Class frmCopy
    Dim nuevosdatos As Boolean    'Variable comprobar si se va a crear una nueva base de datos

    ''' <summary>
    ''' Holds the thread started most recently by a backup or restore handler. FormClosing aborts it
    ''' if it is still in the Running state.
    ''' </summary>
    Private CopyThread As Threading.Thread 'proceso de copia
    ''' <summary>
    ''' Used as the upper bound of the byte array in Copy, so each read asks for buffersize + 1
    ''' bytes.
    ''' </summary>
    Private buffersize As Integer 'tamaño del bufffersize
    Private sourcepath As String 'servicio origen
    ''' <summary>
    ''' Copy opens this path with FileMode.CreateNew, so every caller deletes or moves away any
    ''' existing file there first.
    ''' </summary>
    Private destpath As String 'servicio destino

    ''' <summary>
    ''' Set to True only by the backup handler. Copy saves Label3's path to the settings store when
    ''' it is True and then resets it, and the error paths reset it as well.
    ''' </summary>
    Private guardadirectorio As Boolean 'comprobar si se va a guardar el directorio

    ''' <summary>
    ''' Started on CopyThread, it passes itself to the UI thread, since it sets form controls
    ''' (Mono paints them badly from another thread). Before starting the thread, the caller must set
    ''' sourcepath, destpath, buffersize and TextBox2.
    ''' </summary>
    Sub Copy()
        ' Called from CopyThread, Invoke runs Copy synchronously on the UI thread while the worker
        ' waits. Exit Sub stops the worker from running the body a second time.
        If InvokeRequired Then Invoke(New MethodInvoker(AddressOf Copy)) : Exit Sub
        'cambia el cursor y desactiva la barra de botones
        If Me.Cursor <> Cursors.WaitCursor Then Me.Cursor = Cursors.WaitCursor
        ' A disabled BindingNavigator1 also acts as the "operation in progress" flag that
        ' frmCopy_FormClosing checks.
        BindingNavigator1.Enabled = False

        'cambia las etiquetas
        If TextBox2.Text = "1" Then
            Label1.Text = "Espera a que termine la copia . . ."
            EstadoCopia.Text = "Copiando . . ."
        End If
        If TextBox2.Text = "2" Then
            Label1.Text = "Espera a que termine de reparar . . ."
            EstadoCopia.Text = "Compactando . . ."
        End If

        Dim sw As New Stopwatch
        Dim fsSource As IO.FileStream = Nothing
        Dim fsDestination As IO.FileStream = Nothing
        Try


            'cronometra el tiempo
            sw.Start()
            'abrimos el archivo original

            fsSource = New IO.FileStream(sourcepath, IO.FileMode.Open)

            'creamos el archivo destino
            fsDestination = New IO.FileStream(destpath, IO.FileMode.CreateNew)

            'definimos el progressbar
            pgbcopy.Maximum = fsSource.Length
            ' The Maximum is the source length in bytes and Value grows by each chunk read, so the
            ' bar fills exactly when the last byte is copied.
            pgbcopy.Value = 0

            'definimos el buffer
            Dim buf(buffersize) As Byte
            ' Holds the number of bytes the last Read returned. Zero marks end of file and ends
            ' the loop.
            Dim read As Integer

            'empieza la copia
            Do
                ' With buffersize = 128 the array has 129 elements (0..128). A 300-byte file is
                ' read as 129, 129 and 42 bytes, and then 0 ends the loop.
                read = fsSource.Read(buf, 0, buffersize + 1)
                ' Only the bytes actually read are written, so the final short chunk is not
                ' padded. The last pass writes 0 bytes, which does nothing.
                fsDestination.Write(buf, 0, read)
                pgbcopy.Value += read
            Loop While read <> 0

            'paramos el crono
            sw.Stop()
            'preparamos el listview
            Dim lvi As New ListViewItem
            ' Log columns: source path or "Compactar", destination, source size in bytes, buffer
            ' size, and elapsed time from the stopwatch.
            With lvi
                'definimos la imagen
                If TextBox2.Text = "1" Then
                    .Text = sourcepath
                    .ImageIndex = 0
                    .SubItems.Add(destpath)
                    ' Label3 keeps the destination so that the SaveSetting call below stores the
                    ' folder of the last backup.
                    Label3.Text = destpath
                    .SubItems.Add(fsSource.Length.ToString)

                    .SubItems.Add(buffersize)
                    .SubItems.Add(sw.Elapsed.ToString)

                    'se cambia el label y el estado
                    Label1.Text = "Ya finalizo la copia"
                    EstadoCopia.Text = "Finalizado"
                End If
                If TextBox2.Text = "2" Then
                    .Text = "Compactar"
                    .ImageIndex = 1
                    .SubItems.Add(destpath)
                    ' In mode 2 Label3 gets "?", so no real path is shown or saved for compaction.
                    Label3.Text = "?"
                    .SubItems.Add(fsSource.Length.ToString)

                    .SubItems.Add(buffersize)
                    .SubItems.Add(sw.Elapsed.ToString)


                    'se cambia el label
                    Label1.Text = "Compactar ha finalizado"
                    EstadoCopia.Text = "Finalizado"
                End If

                ' Stores the path only after a successful copy. The flag is cleared first, so a
                ' later restore does not overwrite the saved path.
                If guardadirectorio = True Then
                    guardadirectorio = False
                    ' ToolStripButton1_Click reads this value back with GetSetting to start the
                    ' open dialog in the last backup folder.
                    SaveSetting("MyApp", "FormSettings", "UltimaRutax", Label3.Text)
                End If


            End With
            ' The streams are closed here so the new file is complete before the log entry
            ' appears. Finally disposes them again, and a second Dispose on a FileStream does
            ' nothing.
            fsSource.Dispose()
            fsDestination.Dispose()
            'fin de Ya se ha copiado
            pgbcopy.Value = 0
            ' Reached only when no exception was thrown, so failed copies leave no log entry.
            ltvLog.Items.Add(lvi)

        Catch ex As Exception
            guardadirectorio = False
            ' Err.Description reflects the caught exception, which here can come from opening,
            ' creating or reading either file.
            MsgBox(Err.Description, vbInformation, "Error . . . ")
            EstadoCopia.Text = "Error"
            Me.Cursor = Cursors.Hand
            BindingNavigator1.Enabled = True


        Finally
            ' Covers the failure path, where the streams may be open or still Nothing, depending
            ' on where the exception happened.
            If fsSource IsNot Nothing Then fsSource.Dispose()
            If fsDestination IsNot Nothing Then fsDestination.Dispose()
        End Try
        ' Runs after both success and failure, so the form is always re-enabled and the close
        ' warning no longer triggers.
        Me.Cursor = Cursors.Hand
        BindingNavigator1.Enabled = True

        If TextBox2.Text = "2" Then
            ' In mode 2 a fixed leftover file is removed if present. Any error while deleting it
            ' is ignored.
            If System.IO.File.Exists("c:\BaseCompactada.sdf") = True Then
                Try
                    Kill("c:\BaseCompactada.sdf")
                Catch ex As Exception

                End Try
            End If
        End If

        ' Starts a single refresh through Timer1_Elapsed, which turns the timer off again when it
        ' finishes.
        Timer1.Enabled = True
    End Sub



    Private Sub frmCopy_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Private Sub frmCopy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A disabled BindingNavigator1 means Copy or compaction has not finished, so the user must
        ' confirm before the form closes.
        If BindingNavigator1.Enabled = False Then 'si esta desabilitado BindingNavigator1 es porque se esta copiando
            If MessageBox.Show("Salir ahora, sin terminar de recuperar, puede provocar que quede incompleta la base de datos y tener que volver a recuperar. ¿Desea Salir de todas formas?", "CuniCria . . ?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                ' Cancelling the close keeps the form, and the running copy, alive.
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Stops the copy thread if the user chose to leave during a copy.
        If CopyThread IsNot Nothing AndAlso CopyThread.ThreadState = Threading.ThreadState.Running Then CopyThread.Abort()
    End Sub
    Private Sub frmCopy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        guardadirectorio = False
        'Cambiar el tamaño de las columnas
        ltvLog.Columns(0).Width = CInt(ltvLog.Width / 4)
        ltvLog.Columns(1).Width = CInt(ltvLog.Width / 4)
        ltvLog.Columns(2).Width = CInt(ltvLog.Width / 5)
        ltvLog.Columns(3).Width = CInt(ltvLog.Width / 7)
        ltvLog.Columns(4).Width = ltvLog.Width - ltvLog.Columns(0).Width - ltvLog.Columns(1).Width - ltvLog.Columns(2).Width - ltvLog.Columns(3).Width - 5

        'poner fecha en el dataTimePicker
        DateTimePicker1.Value = Today
        'cambiar el nombre del el textbox1
        CheckForIllegalCrossThreadCalls = False
        ' The default file name built from today's date, used later as FileName in the open and
        ' save dialogs.
        TextBox1.Text = "CuniCria  Copia de seguridad " & DateTimePicker1.Text
        TextBox1.Refresh()


    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only typed characters pass through here. Text set by code, such as the date text, is not
        ' filtered.
        If Asc(e.KeyChar) = 47 Or Asc(e.KeyChar) = 92 Then '92 corresponde "\"  y 47 a "/"
            e.KeyChar = Convert.ToChar(45) 'el 45 corresponde al - y se cambia por la barra 
            MsgBox("Los caracteres </> y <\> serán sustituidos por <-> para evitar confusiones del programa en el directorio", vbInformation)
        End If
    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed


        ' From here on, any failing statement is skipped and the next one runs, so a missing file
        ' or a failed Fill leaves the label unchanged instead of raising an error.
        On Error Resume Next

        ' Reloads the Pajaros table in Form1's dataset so it reflects the database file just
        ' copied, compacted or recreated.
        Form1.PajarosTableAdapter.Fill(Form1.AviCDatosDataSet.Pajaros)

        On Error Resume Next
        'Observar el tamaño de la recuperación
        Dim tamañoMb As Double
        Dim Compr1 As New IO.FileInfo(Application.StartupPath & "\AviCDatos.sdf")

        On Error Resume Next
        ' Kilobytes are rounded to a whole number before converting to megabytes. 1,500,000 bytes
        ' gives 1464.84, rounded to 1465, then 1465 / 1024 = 1.43 MB.
        tamañoMb = CInt(Compr1.Length / 1024) / 1024


        On Error Resume Next
        Label6.Text = "Tamaño de la base de datos:  " & Format(tamañoMb, "###,###,##0.00") & " Mb (MegaByte)  -  " & CInt(Compr1.Length / 1024).ToString & " Kb (KiloByte)"

        ' Disabling the timer here makes each enable give exactly one refresh.
        Timer1.Enabled = False
    End Sub

    Private Sub frmCopy_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        'Cambiar el tamaño de las columnas
        ltvLog.Columns(0).Width = CInt(ltvLog.Width / 4)
        ltvLog.Columns(1).Width = CInt(ltvLog.Width / 4)
        ltvLog.Columns(2).Width = CInt(ltvLog.Width / 5)
        ltvLog.Columns(3).Width = CInt(ltvLog.Width / 7)
        ltvLog.Columns(4).Width = ltvLog.Width - ltvLog.Columns(0).Width - ltvLog.Columns(1).Width - ltvLog.Columns(2).Width - ltvLog.Columns(3).Width - 5

        'comprueba si esta maximizada para visualizar el logitipo
        If Me.WindowState = FormWindowState.Maximized Then Label5.Visible = True Else Label5.Visible = False
    End Sub

    Private Sub BindingNavigator1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigator1.MouseMove
        BindingNavigator1.Cursor = Cursors.Hand
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        TextBox1.Text = ""
        ' Rebuilds the suggested file name whenever the date changes. The word order differs from
        ' the name set in frmCopy_Load.
        TextBox1.Text = "Copia de seguridad CuniCria  " & DateTimePicker1.Text
    End Sub

    ''' <summary>
    ''' Restores the database from a chosen .sdf file, starting the open dialog at C:\.
    ''' </summary>
    Private Sub ToolStripButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton30.Click
        TextBox2.Text = "1"
        'para abrir la base de datos
        OpenFileDialog1.InitialDirectory = "C:\"
        OpenFileDialog1.Title = "Abrir"
        OpenFileDialog1.Filter = "Tipo de archivo (*.sdf)|*.sdf"
        OpenFileDialog1.FileName = TextBox1.Text
        Try
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else

                Dim chequear As New IO.FileInfo(OpenFileDialog1.FileName)

                Dim Compr As New IO.FileInfo(OpenFileDialog1.FileName)

                Dim tamañoMb As Double
                ' Same rounding as in Timer1_Elapsed, applied to the selected file, so the label
                ' shows its size before the restore starts.
                tamañoMb = CInt(Compr.Length / 1024) / 1024
                Label6.Text = "Abrir datos:  " & Format(tamañoMb, "###,###,##0.00") & " Mb (MegaByte)  -  " & CInt(Compr.Length / 1024).ToString & " Kb (KiloByte)"

                ' Files with any other extension stop here, before the current database is
                ' touched.
                If chequear.Extension.ToString <> ".sdf" Then
                    MsgBox("El archivo no corresponde a datos de CuniCria  ", vbInformation)
                    EstadoCopia.Text = "Error de archivo"
                    Exit Sub
                End If
                ' Removes an old Copia.sdf so the MoveTo below does not fail because the target
                ' already exists.
                If IO.File.Exists(Application.StartupPath & "\Copia.sdf") = True Then
                    Kill(Application.StartupPath & "\Copia.sdf")
                End If
                If IO.File.Exists(Application.StartupPath & "\AviCDatos.sdf") = True Then


                    Dim move As New IO.FileInfo(Application.StartupPath & "\AviCDatos.sdf")
                    ' Moves the current database aside as Copia.sdf. This keeps a fallback and
                    ' also frees destpath, which Copy creates with CreateNew.
                    move.MoveTo(Application.StartupPath & "\Copia.sdf")

                End If
                'definimos el buffersize antes de empezar
                buffersize = "128"
                'definimos los servicios origen y destino
                sourcepath = OpenFileDialog1.FileName
                destpath = Application.StartupPath & "\AviCDatos.sdf"

                'iniciamos la copia en un thread
                CopyThread = New Threading.Thread(AddressOf Copy)
                ' The handler returns at once. Copy then takes over the UI thread through Invoke.
                CopyThread.Start()
            End If

        Catch ex As Exception
            MsgBox(Err.Description, vbInformation, "Error . . . ")
        End Try
    End Sub

    Private Sub ToolStripButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton32.Click
        TextBox2.Text = "1"
        ' Marks this run as a backup, so Copy stores the chosen folder when it succeeds.
        guardadirectorio = True
        SaveFileDialog1.InitialDirectory = "C:\"
        SaveFileDialog1.Title = "Guardar "
        SaveFileDialog1.Filter = "Tipo de archivo (*.sdf)|*.sdf"
        SaveFileDialog1.FileName = TextBox1.Text
        SaveFileDialog1.RestoreDirectory = True
        Try
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Clears the flag on cancel so a later restore does not save its path.
                guardadirectorio = False
                Exit Sub
            Else
                ' The existing target is deleted because Copy's CreateNew would otherwise fail on
                ' it.
                If System.IO.File.Exists(SaveFileDialog1.FileName) Then Kill(SaveFileDialog1.FileName)
                'definimos el buffersize antes de empezar
                buffersize = "128"
                'definimos los servicios origen y destino
                sourcepath = Application.StartupPath & "\AviCDatos.sdf"
                ' Backup direction: the live database is the source and the user's chosen file is
                ' the target.
                destpath = SaveFileDialog1.FileName

                'iniciamos la copia en un thread
                CopyThread = New Threading.Thread(AddressOf Copy)
                CopyThread.Start()

            End If
        Catch ex As Exception
            guardadirectorio = False
            MsgBox(Err.Description, vbInformation, "Error . . . ")
        End Try
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Label1.Text = "Por favor espera . . ."
        EstadoCopia.Text = "Compactando . . . "
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Compaction runs synchronously on the UI thread in this handler, without Copy.
        TextBox2.Text = "2"
        'Compactar y reparar la base de datos
        BindingNavigator1.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        Label1.Text = "Por favor espera . . ."
        EstadoCopia.Text = "Compactando . . . "
        Try
            Dim CompactarArchivo As String
            Dim rutaBDcarga As String = Application.StartupPath & "\AviCDatos.sdf"
            ' A relative name, so the temporary file resolves against the current working
            ' directory before being moved next to the database.
            CompactarArchivo = "AviCDatos.sdf.tmp"
            ' Comprimir los archivos nuevos.
            Using engine As New System.Data.SqlServerCe.SqlCeEngine("Data Source = " + rutaBDcarga)
            ' Compact writes a compacted copy to the temporary data source and leaves the original
            ' in place until the delete that follows.
            engine.Compact("Data Source = " + CompactarArchivo)
            End Using

            'borramos el antiguo y renombra el nuevo con el mismo nombre
            IO.File.Delete(rutaBDcarga)
            ' Renames the compacted copy onto the original path, which the delete has just freed.
            IO.File.Move(CompactarArchivo, rutaBDcarga)

            BindingNavigator1.Enabled = True
            Me.Cursor = Cursors.Default
            Label1.Text = " "
            EstadoCopia.Text = "Compactar a terminado "

            'Observar el tamaño de la recuperación
            Dim Compr1 As New IO.FileInfo(Application.StartupPath & "\AviCDatos.sdf")
            'tamaño BD
            Dim tamañoMb As Double
            tamañoMb = CInt(Compr1.Length / 1024) / 1024


            'Tamaño de la BD con bytes
            Label6.Text = "Tamaño de la base de datos:  " & Format(tamañoMb, "###,###,##0.00") & " Mb (MegaByte)  -  " & CInt(Compr1.Length / 1024).ToString & " Kb (KiloByte)"

        Catch ex As Exception
            ' The error path restores the controls that were disabled at the start of the handler.
            BindingNavigator1.Enabled = True
            Label1.Text = "?"
            EstadoCopia.Text = ""
            Me.Cursor = Cursors.Default
            MsgBox(Err.Description, vbInformation, "Error . . . ")
            EstadoCopia.Text = "Error"
            Err.Clear()

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Reads the last backup path, falling back to Label3's current text when no setting
            ' exists yet.
            Label3.Text = GetSetting("MyApp", "FormSettings", "UltimaRutax", Label3.Text)
            TextBox2.Text = "1"
            'para abrir la base de datos
            OpenFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(Label3.Text) 'ultima copia
            OpenFileDialog1.Title = "Abrir"
            OpenFileDialog1.Filter = "Tipo de archivo (*.sdf)|*.sdf"
            OpenFileDialog1.FileName = TextBox1.Text
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                Dim chequear As New IO.FileInfo(OpenFileDialog1.FileName)


                ' Same extension guard as ToolStripButton30_Click, placed before the current
                ' database is moved.
                If chequear.Extension.ToString <> ".sdf" Then
                    MsgBox("El archivo no corresponde a datos de CuniCria  ", vbInformation)
                    EstadoCopia.Text = "Error de archivo"
                    Exit Sub
                End If
                If IO.File.Exists(Application.StartupPath & "\Copia.sdf") = True Then
                    Kill(Application.StartupPath & "\Copia.sdf")
                End If
                If IO.File.Exists(Application.StartupPath & "\AviCDatos.sdf") = True Then


                    Dim move As New IO.FileInfo(Application.StartupPath & "\AviCDatos.sdf")
                    ' Keeps the previous database as Copia.sdf and frees destpath for CreateNew in
                    ' Copy.
                    move.MoveTo(Application.StartupPath & "\Copia.sdf")

                End If
                'definimos el buffersize antes de empezar
                buffersize = "128"
                'definimos los servicios origen y destino
                sourcepath = OpenFileDialog1.FileName
                destpath = Application.StartupPath & "\AviCDatos.sdf"

                'iniciamos la copia en un thread
                CopyThread = New Threading.Thread(AddressOf Copy)
                CopyThread.Start()
            End If

        Catch ex As Exception
            MsgBox(Err.Description, vbInformation, "Error . . . ")
        End Try
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ' The menu items below reuse the toolbar handlers, so both entry points behave the same
        ' way.
        ToolStripButton32_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ToolStripButton30_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ToolStripButton2_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ToolStripButton1_Click(sender, e)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' ToolStripButton3 is enabled and labelled only when TextBox1 holds this exact text, and
        ' is disabled and blanked for anything else.
        If TextBox1.Text = "12345" Then
            ToolStripButton3.Enabled = True
            ToolStripButton3.Text = "Reparar BD"

        Else
            ToolStripButton3.Enabled = False
            ToolStripButton3.Text = ""
        End If
    End Sub

    Private Sub ComprobarLaBaseDeDatosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComprobarLaBaseDeDatosToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' This Data Source uses the StartupPath-based path, like the paths used elsewhere.
        Using engine As New System.Data.SqlServerCe.SqlCeEngine("Data Source = " & Application.StartupPath & "\AviCDatos.sdf")
        ' Verify checks the file. A repair is attempted only when it fails.
        If engine.Verify = False Then
            MessageBox.Show("La base de datos tiene errores")
            ' Passes Nothing instead of a separate connection string, so the repair applies to the
            ' engine's own Data Source and recovers corrupted rows.
            engine.Repair(Nothing, System.Data.SqlServerCe.RepairOption.RecoverCorruptedRows)
        End If
        ' Verifies again after the possible repair. A success message appears only if this second
        ' check passes, and nothing is shown otherwise.
        If engine.Verify = True Then MessageBox.Show("No se han encontrado errores en la base de datos")
        End Using

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub IntentarReparaDirectamenteLaBaseDeDatosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntentarReparaDirectamenteLaBaseDeDatosToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Using engine As New System.Data.SqlServerCe.SqlCeEngine("Data Source = " & Application.StartupPath & "\AviCDatos.sdf")
        ' Repairs without checking first, and reports nothing to the user.
        engine.Repair(Nothing, System.Data.SqlServerCe.RepairOption.RecoverCorruptedRows)
        End Using

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub frmCopy_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            Dim tamañoMb As Double
            ' FileInfo.Length throws if the database file does not exist, which leads to the
            ' fallback text in Catch.
            Dim Compr1 As New IO.FileInfo(Application.StartupPath & "\AviCDatos.sdf")

            'tamaño BD
            tamañoMb = CInt(Compr1.Length / 1024) / 1024


            'Tamaño de la BD con bytes
            Label6.Text = "Tamaño de la base de datos:  " & Format(tamañoMb, "###,###,##0.00") & " Mb (MegaByte)  -  " & CInt(Compr1.Length / 1024).ToString & " Kb (KiloByte)"


            nuevosdatos = False
        Catch ex As Exception
            Label6.Text = ("No se puede obtener el tamaño ¡¡")

        End Try


    End Sub

    Private Sub CrearUnaNuevaBaseDeDatosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrearUnaNuevaBaseDeDatosToolStripMenuItem.Click
        ' Answering No leaves the current database untouched.
        If MsgBox(" PRECAUCIÓN, Se va a crear una nueva base de datos que sustituirá a la actual, antes de hacerlo puedes hacer una copia de seguridad. ¿Deseas reemplazar la existente por una nueva AHORA?", MsgBoxStyle.YesNo + vbInformation, "PRECAUCIÓN, Nuevos datos de conejos") = vbNo Then
            nuevosdatos = False
            Exit Sub
        End If
        Try
            ' The old file must be removed first, because CopyTo without the overwrite argument
            ' fails if the target exists.
            If System.IO.File.Exists(Application.StartupPath & "\AviCDatos.sdf") Then Kill(Application.StartupPath & "\AviCDatos.sdf")
            Dim new1 As New IO.FileInfo(Application.StartupPath & "\Resource\DataNew.sdf")
            ' Copies the blank template from the Resource folder to the live database path.
            new1.CopyTo(Application.StartupPath & "\AviCDatos.sdf")
            Label3.Text = "Nuevos datos"
            Label1.Text = "<Nueva base de datos> finalizo correctamente"
            EstadoCopia.Text = "Finalizado"
            ' Fills the progress bar to show completion, since no chunked copy runs here.
            pgbcopy.Value = pgbcopy.Maximum
            nuevosdatos = False

            ' Triggers the single refresh of Form1's data and the size label for the new database.
            Timer1.Enabled = True

        Catch ex As Exception
            MsgBox(Err.Description, vbInformation, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub CrearUnaNuevaBaseDeDatosToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CrearUnaNuevaBaseDeDatosToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
End Class
