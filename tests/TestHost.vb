Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread (the default form instances of My.Forms belong to it), gives each test
''' its own copy of the database files, and answers the message boxes that the code shows, recording their text.
''' </summary>
Public Module TestHost

    Private uiThread As Thread
    Private marshal As Control
    Private WithEvents modalTimer As Windows.Forms.Timer
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly FileAnswers As New Queue(Of String)
    Public ReadOnly Errors As New List(Of Exception)
    Public Folder As String

    ''' <summary>
    ''' Runs the action on the UI thread and waits for it; an exception is thrown again here, and so is one that an event
    ''' handler of the program threw meanwhile (WinForms hands those to Application.ThreadException).
    ''' </summary>
    Public Sub UI(ByVal action As Action)
        Start()
        Errors.Clear()
        Dim failure As Exception = Nothing
        marshal.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 action()
                                             Catch ex As Exception
                                                 failure = ex
                                             End Try
                                         End Sub))
        If failure Is Nothing AndAlso Errors.Count > 0 Then failure = Errors(0)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function UI(Of T)(ByVal f As Func(Of T)) As T
        Dim result As T
        UI(Sub() result = f())
        Return result
    End Function

    Private Sub Start()
        If marshal IsNot Nothing Then Exit Sub
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
                                  marshal = New Control()
                                  marshal.CreateControl()
                                  Dim h = marshal.Handle
                                  modalTimer = New Windows.Forms.Timer With {.Interval = 50}
                                  modalTimer.Start()
                                  ready.Set()
                                  Application.Run()
                              End Sub)
        ' Once the runner has written its report and returns, the process ends at once: Mono's shutdown finalizes the
        ' forms' controls off their thread and may crash or hang there.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(s, e) Process.GetCurrentProcess().Kill()
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ' A modal message box is answered with the next queued answer, else Yes where it asks, else OK. An open or save
    ' file dialog is given the next queued file name and OK, else Cancel.
    Private Sub modalTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles modalTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.GetType().Name = "DialogForm" Then
                Dim dialog = TryCast(f.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), FileDialog)
                If dialog IsNot Nothing AndAlso FileAnswers.Count > 0 Then
                    dialog.FileName = FileAnswers.Dequeue()
                    ' As its Open/Save button does (CleanupOnClose): else Mono's dialog turns the closing into Cancel, and
                    ' its thumbnail thread, still reading the folder's pictures, invokes on the closed view and ends the run.
                    GetType(FileDialog).GetMethod("CleanupOnClose", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, Nothing)
                    f.DialogResult = DialogResult.OK
                ElseIf dialog IsNot Nothing Then
                    f.DialogResult = DialogResult.Cancel
                End If
            End If
            If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Messages.Add(CStr(text))
                Dim buttons = CType(f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                If Answers.Count > 0 Then
                    f.DialogResult = Answers.Dequeue()
                ElseIf buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel Then
                    f.DialogResult = DialogResult.Yes
                Else
                    f.DialogResult = DialogResult.OK
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes the main window of the previous test and gives this one a fresh folder holding its own copy of the
    ''' database files as the build makes them; the folder is the current directory and |DataDirectory|.
    ''' </summary>
    Public Sub Fresh()
        ' No data folder until Form_Main's Load sets it, as in a new process: the forms that Form_Main makes (here too,
        ' when the previous one is disposed) look for none.
        PRIVIVEX.Module_PRIVIVEX.FilePath = Nothing
        UI(Sub()
               If PRIVIVEX.My.MyProject.Forms.m_Form_Main IsNot Nothing Then PRIVIVEX.My.MyProject.Forms.Form_Main.Close()
               PRIVIVEX.My.MyProject.Forms.Form_Main = Nothing
               ' The previous test's forms are finalized now, while this thread waits, and the finalizer thread is held
               ' again for this test: Mono's GDI+ frees fonts unsafely (the heap is corrupted) when the finalizer thread
               ' does it while this thread draws.
               If gate IsNot Nothing Then gate.Set()
               GC.Collect()
               GC.WaitForPendingFinalizers()
               gate = New ManualResetEvent(False)
               HoldFinalizers(gate)
               GC.Collect()
           End Sub)
        Messages.Clear()
        Answers.Clear()
        FileAnswers.Clear()
        ' What a new process would hold: the module keeps these from the system row of the previous test's database.
        PRIVIVEX.Module_PRIVIVEX.BAN_ID = Nothing : PRIVIVEX.Module_PRIVIVEX.BAN_Pass = Nothing
        PRIVIVEX.Module_PRIVIVEX.BAN_INS_DAY = Nothing : PRIVIVEX.Module_PRIVIVEX.LOGIN_Pass = Nothing
        PRIVIVEX.Module_PRIVIVEX.BAN_Share_FLG = Nothing : PRIVIVEX.Module_PRIVIVEX.BAN_Use_FLG = Nothing
        Dim template = Path.Combine(Path.GetDirectoryName(GetType(TestHost).Assembly.Location), "template")
        Folder = Path.Combine(Path.GetTempPath(), "privivex-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        For Each f In Directory.GetFiles(template)
            File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Private gate As ManualResetEvent

    ' An object whose finalizer waits for the gate: the finalizer thread, once at it, finalizes nothing else until then.
    Private NotInheritable Class FinalizerHold
        Private ReadOnly gate As ManualResetEvent
        Public Sub New(ByVal gate As ManualResetEvent)
            Me.gate = gate
        End Sub
        Protected Overrides Sub Finalize()
            gate.WaitOne()
        End Sub
    End Class

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub HoldFinalizers(ByVal gate As ManualResetEvent)
        Dim hold As New FinalizerHold(gate)
    End Sub

    ''' <summary>Starts the main window as My.Application does, on a fresh copy of the database.</summary>
    Public Function StartMain() As PRIVIVEX.Form_Main
        Fresh()
        Return UI(Function()
                      Dim main = PRIVIVEX.My.MyProject.Forms.Form_Main
                      main.Show()
                      Return main
                  End Function)
    End Function

    ''' <summary>Types into a control as a user does: the text, then leaving the field, which writes it to the bound row.</summary>
    Public Sub TypeInto(ByVal control As Control, ByVal text As String)
        control.Text = text
        For Each bound As Object In control.DataBindings
            bound.WriteValue()
        Next
    End Sub

    ''' <summary>Reads the test's PRIVIVEX.mdb outside the program, as it stands on disk.</summary>
    Public Function Query(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, "PRIVIVEX.mdb"))
            Using da As New Mono.Data.Sqlite.SqliteDataAdapter(sql, cn)
                da.Fill(table)
            End Using
        End Using
        Return table
    End Function

End Module
