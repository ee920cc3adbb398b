Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' What the tests share: one UI thread for every form (as the program has), a fresh database beside the program,
' the main window started as My.Application starts it, and an answerer for the message boxes and dialogs that the
' handlers open (a modal box would otherwise wait for a click).
Public Module Support
    Private uiThread As Thread
    Private marshal As Control
    Private WithEvents answerer As System.Windows.Forms.Timer

    ''' <summary>The texts of the message boxes shown since the last Start or Reset, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Object)
    Private ReadOnly seen As New Dictionary(Of Form, Date)

    ''' <summary>The program's folder (Application.StartupPath): the runner is started from there.</summary>
    Public ReadOnly Property Dir As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>Runs body on the UI thread and rethrows what it throws. A UI thread that died (Mono ends the message
    ''' loop after an error it can't show) is started anew, and a body still running after three minutes fails the test
    ''' (its thread is left behind and the next test gets a new one).</summary>
    Public Sub OnUi(body As Action)
        If uiThread Is Nothing OrElse Not uiThread.IsAlive Then
            Dim ready As New ManualResetEvent(False)
            uiThread = New Thread(Sub()
                                      marshal = New Control()
                                      marshal.CreateControl()
                                      answerer = New System.Windows.Forms.Timer With {.Interval = 40, .Enabled = True}
                                      ready.Set()
                                      Application.Run()
                                  End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            ready.WaitOne()
            Static exitHooked As Boolean
            If Not exitHooked Then AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If uiThread IsNot Nothing AndAlso uiThread.IsAlive Then marshal.BeginInvoke(New MethodInvoker(AddressOf CloseAll)).AsyncWaitHandle.WaitOne(10000)
            exitHooked = True
        End If
        Dim err As ExceptionDispatchInfo = Nothing
        Dim done = marshal.BeginInvoke(New MethodInvoker(Sub()
                                                             Try
                                                                 body()
                                                             Catch ex As Exception
                                                                 err = ExceptionDispatchInfo.Capture(ex)
                                                             End Try
                                                         End Sub))
        Dim deadline = Date.Now.AddMinutes(3)
        Do Until done.AsyncWaitHandle.WaitOne(200)
            If Not uiThread.IsAlive Then Throw New InvalidOperationException("The UI thread ended (an error closed every window).")
            If Date.Now > deadline Then
                uiThread = Nothing ' left stuck; the next test gets a new UI thread
                Throw New TimeoutException("The UI thread is still busy after three minutes.")
            End If
        Loop
        If err IsNot Nothing Then err.Throw()
    End Sub

    ''' <summary>Queues the answers to the next dialogs, in order: a DialogResult for a message box (or any modal
    ''' form), a String for an input box, an Action(Of Form) to work a modal window of the program.</summary>
    Public Sub Answer(ParamArray results() As Object)
        SyncLock answers
            For Each r In results : answers.Enqueue(r) : Next
        End SyncLock
    End Sub

    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse f.IsDisposed OrElse Not f.Visible Then Continue For
            ' A window is answered once it has been up for a while: Mono's file dialog hangs if it is answered before it
            ' has listed its folder.
            If Not seen.ContainsKey(f) Then seen(f) = Date.Now
            If Date.Now - seen(f) < TimeSpan.FromMilliseconds(600) Then Continue For
            Dim box = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim answer As Object = Nothing
            SyncLock answers
                If answers.Count > 0 Then answer = answers.Dequeue()
            End SyncLock
            If box IsNot Nothing Then
                Messages.Add(CStr(box.GetValue(f)))
                If answer Is Nothing Then
                    Dim buttons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), MessageBoxButtons)
                    answer = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
                End If
            End If
            If TypeOf answer Is Action(Of Form) Then
                CType(answer, Action(Of Form))(f)
            ElseIf TypeOf answer Is String Then
                Dim input = AllControls(f).OfType(Of TextBox)().FirstOrDefault()
                If input IsNot Nothing Then input.Text = CStr(answer)
                f.DialogResult = DialogResult.OK
            Else
                f.DialogResult = If(answer Is Nothing, DialogResult.Cancel, CType(answer, DialogResult))
            End If
        Next
    End Sub

    ''' <summary>Every control inside c, at any depth.</summary>
    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Closes every window and forgets the forms' default instances, then lays a new empty database
    ''' (the template Resource\DataNew.sdf) beside the program.</summary>
    Public Sub Reset()
        OnUi(AddressOf CloseAll)
        SyncLock answers
            answers.Clear()
        End SyncLock
        Messages.Clear()
        File.Copy(Path.Combine(Dir, "Resource", "DataNew.sdf"), Path.Combine(Dir, "AviCDatos.sdf"), True)
    End Sub

    ''' Mono disposes no ToolStripTextBox that sits in a drop-down when its form is disposed, and finalizing one at
    ''' exit crashes the process; so each form's tool strip items are disposed with it.
    Private Sub CloseAll()
        Dim forms = CuniCriav1.My.MyProject.Forms
        Dim instances = Application.OpenForms.Cast(Of Form)().ToList()
        For Each p In forms.GetType().GetProperties().Where(Function(x) GetType(Form).IsAssignableFrom(x.PropertyType) AndAlso x.CanWrite)
            Dim fld = forms.GetType().GetField("m_" & p.Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            Dim f = If(fld Is Nothing, Nothing, CType(fld.GetValue(forms), Form))
            If f IsNot Nothing Then instances.Add(f) : p.SetValue(forms, Nothing)
        Next
        For Each f In instances.Distinct()
            For Each item In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).
                              Where(Function(x) GetType(ToolStripItem).IsAssignableFrom(x.FieldType)).Select(Function(x) x.GetValue(f))
                If item IsNot Nothing Then CType(item, ToolStripItem).Dispose()
            Next
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Starts the program as My.Application does: a fresh database (given what before writes into it),
    ''' then the main window Form1 shown.</summary>
    Public Function Start(Optional before As Action = Nothing) As CuniCriav1.Form1
        Reset()
        If before IsNot Nothing Then before()
        Dim main As CuniCriav1.Form1 = Nothing
        OnUi(Sub()
                 main = CuniCriav1.My.MyProject.Forms.Form1
                 main.Show()
                 Application.DoEvents()
             End Sub)
        Return main
    End Function

    ''' <summary>Raises a control's event handler by its name (e.g. Click on a menu item), as a user's click does.</summary>
    Public Sub Raise(target As Object, eventName As String, Optional args As EventArgs = Nothing)
        Dim m = target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing,
                                           {If(args Is Nothing, GetType(EventArgs), args.GetType())}, Nothing)
        If m Is Nothing Then m = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).First(Function(x) x.Name = "On" & eventName AndAlso x.GetParameters().Length = 1)
        m.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>Double-clicks a cell once it is current: MouseDown (on Mono it starts editing the current cell) and
    ''' MouseDoubleClick at its centre.</summary>
    Public Sub DoubleClickCell(grid As DataGridView, row As Integer, col As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(col)
        Dim r = grid.GetCellDisplayRectangle(col, row, False)
        Dim args As New MouseEventArgs(MouseButtons.Left, 2, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        Support.Raise(grid, "MouseDown", args)
        Support.Raise(grid, "MouseDoubleClick", args)
    End Sub

    ''' <summary>Renders the pages that a PrintDocument's PrintPage handler draws, without a printer.</summary>
    Public Function PrintPages(doc As Printing.PrintDocument) As List(Of Image)
        Dim preview As New Printing.PreviewPrintController()
        doc.PrintController = preview
        doc.Print()
        Return preview.GetPreviewPageInfo().Select(Function(p) p.Image).ToList()
    End Function

    ''' <summary>The pages a print preview dialog shows: those its own preview control made when it was painted (none
    ''' before that). Copies, as the control drops its pages when the dialog closes.</summary>
    Public Function PreviewPages(dialog As PrintPreviewDialog) As List(Of Image)
        Dim infos = CType(Field(dialog.PrintPreviewControl, "page_infos").GetValue(dialog.PrintPreviewControl), Printing.PreviewPageInfo())
        Return If(infos, {}).Select(Function(p) CType(New Bitmap(p.Image), Image)).ToList()
    End Function

    ''' <summary>Works Mono's file dialog: waits until it has listed its folder, stops its thumbnail maker (it deadlocks
    ''' with the Open/Save click while it makes the pictures of a folder with images), types the file name and
    ''' presses Open (or Save).</summary>
    Public Function PickFile(file As String) As Action(Of Form)
        Return Sub(d)
                   Dim view = AllControls(d).First(Function(c) c.GetType().Name = "MWFFileView")
                   Dim vfs = Field(view, "vfs").GetValue(view)
                   For k = 1 To 500
                       Application.DoEvents()
                       If Not CType(Field(vfs, "worker").GetValue(vfs), Threading.Thread).IsAlive Then Exit For
                       Threading.Thread.Sleep(20)
                   Next
                   Application.DoEvents()
                   Dim thumbs = Field(view, "thumbCreator").GetValue(view)
                   If thumbs IsNot Nothing Then Field(thumbs, "stopped").SetValue(thumbs, True) : Field(view, "thumbCreator").SetValue(view, Nothing)
                   AllControls(d).OfType(Of ComboBox)().Single(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   CType(d.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Private Function Field(o As Object, name As String) As FieldInfo
        Return o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function
End Module
