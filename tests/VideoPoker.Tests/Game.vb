Imports System.Collections.Concurrent
Imports System.Linq
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share. mod_Main makes one instance of each form for the whole process, so the
''' program is started once, by its own Main, in a copy of the shipped Data, Graphics and WAV
''' folders, and all work on its forms runs on one thread, which owns their windows and timers.
''' </summary>
Public Module Game
    Public Folder As String
    ''' <summary>Captions of the message boxes the program showed since the last Run began.</summary>
    Public Captions As New List(Of String)
    ''' <summary>The button pressed on each message box.</summary>
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>What is typed into an input box.</summary>
    Public Typed As String = ""
    ''' <summary>Done once to the next other dialog the program shows.</summary>
    Public OnDialog As Action(Of Form)

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Private Started As Action
    Private NoticeExpected, NoticeDone As Boolean
    Private WithEvents Closer As System.Windows.Forms.Timer

    ''' <summary>Runs the test's steps on the program's thread, the program started first.</summary>
    Public Sub Run(steps As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each item In Work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         If Folder Is Nothing Then StartProgram()
                         Captions.Clear()
                         Answer = DialogResult.Yes
                         steps()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         OnDialog = Nothing
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the program's timers and windows run until the condition holds.</summary>
    Public Sub Pump(condition As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > limit Then Throw New TimeoutException("the program did not get there")
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Copies the folders that a player's install holds next to the program.</summary>
    Public Function CopyOfShippedFolders() As String
        Dim target = Path.Combine(Path.GetTempPath(), "vp-" & Guid.NewGuid().ToString("N"))
        For Each name In {"Data", "Graphics", "WAV"}
            Dim source = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
            Directory.CreateDirectory(Path.Combine(target, name))
            For Each file In Directory.GetFiles(source)
                System.IO.File.Copy(file, Path.Combine(target, name, Path.GetFileName(file)))
            Next
        Next
        Return target
    End Function

    ''' <summary>
    ''' Starts the program's own Main in the working folder; once the main window is up and the
    ''' start's notices are answered, the steps run. Main returns when the window closes.
    ''' </summary>
    Public Sub Play(steps As Action)
        Started = steps
        ' These run after the form's own Load and notice handlers, which were joined first.
        AddHandler MainForm.Load, Sub() NoticeExpected = MainForm.Timer_PopUpNotice.Enabled
        AddHandler MainForm.Timer_PopUpNotice.Tick, Sub() NoticeDone = True
        Closer = New System.Windows.Forms.Timer With {.Interval = 40}
        Closer.Start()
        mod_Main.Main()
    End Sub

    Private Sub StartProgram()
        Folder = CopyOfShippedFolders()
        ChDir(Folder)
        ' The tests use the loaded window and the state Main read, after Main has returned.
        Play(Sub() MainForm.Close())
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each shown In Application.OpenForms.Cast(Of Form)().ToList()
            If shown Is MainForm OrElse Not shown.Visible Then Continue For
            If shown.GetType().Name = "MessageBoxForm" Then
                If shown.DialogResult <> DialogResult.None Then Continue For
                Captions.Add(shown.Text)
                shown.DialogResult = Answer
            ElseIf shown.GetType() Is GetType(Form) Then
                ' The input box of the Visual Basic runtime.
                shown.Controls.OfType(Of TextBox)().First().Text = Typed
                shown.AcceptButton.PerformClick()
            ElseIf OnDialog IsNot Nothing Then
                Dim action = OnDialog
                OnDialog = Nothing
                action(shown)
            End If
        Next
        If Started IsNot Nothing AndAlso MainForm.Visible AndAlso (NoticeDone OrElse Not NoticeExpected) AndAlso
           Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f IsNot MainForm AndAlso f.Visible) Then
            Dim steps = Started
            Started = Nothing
            steps()
        End If
    End Sub
End Module
