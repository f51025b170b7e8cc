Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's forms as the program does: on one thread with a message loop, in the
''' Documents folder that test.runsettings gives the tests. What the program says is read from
''' standard output, where the speech stand-in writes it.
''' </summary>
Friend Module Helpers
    Public ReadOnly Docs As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    ' The programs that the menus start are replaced on PATH by scripts that log their command lines here.
    Public ReadOnly RanLog As String = Path.Combine(Docs, "ran.txt")
    Private invoker As Control

    ' The program's default form instances belong to the thread that uses them: the forms' thread.
    Public ReadOnly Property Forms As StartPDM.My.MyProject.MyForms
        Get
            Return StartPDM.My.MyProject.Forms
        End Get
    End Property

    Private Sub StartLoop()
        Dim bin = Path.Combine(Docs, "bin")
        Directory.CreateDirectory(bin)
        For Each program In {"notepad.exe", "control", "control.exe", "wupdmgr.exe", "shutdown"}
            File.WriteAllText(Path.Combine(bin, program), "#!/bin/sh" & vbLf & "echo ""$(basename ""$0"") $*"" >> """ & RanLog & """" & vbLf)
            Process.Start("chmod", "+x " & Path.Combine(bin, program)).WaitForExit()
        Next
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         invoker = New Control()
                                         invoker.CreateControl()
                                         Dim handle = invoker.Handle
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the forms' thread and lets it handle what is waiting.</summary>
    Public Sub OnUI(ByVal action As Action)
        SyncLock Docs
            If invoker Is Nothing Then StartLoop()
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        invoker.Invoke(Sub()
                           Try
                               action()
                               Application.DoEvents()
                           Catch ex As Exception
                               failure = ExceptionDispatchInfo.Capture(If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex))
                           End Try
                       End Sub)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Runs the action on the forms' thread and returns what it wrote on standard output.</summary>
    Public Function Output(ByVal action As Action) As String
        Dim writer As New StringWriter()
        Dim saved = Console.Out
        Console.SetOut(writer)
        Try
            OnUI(action)
        Finally
            Console.SetOut(saved)
        End Try
        Return writer.ToString()
    End Function

    ''' <summary>The path of the program's setting file in Documents\StartPDM.</summary>
    Public Function Setting(ByVal name As String) As String
        Return Path.Combine(Docs, "StartPDM", name)
    End Function

    Public Sub WriteSetting(ByVal name As String, ByVal text As String)
        Directory.CreateDirectory(Setting(""))
        File.WriteAllText(Setting(name), text)
    End Sub

    ''' <summary>
    ''' Ends what runs and starts the program anew as My.Application does, with the splash screen as
    ''' the main form, for a first-time user whose settings beforeStart may write.
    ''' </summary>
    Public Sub StartProgram(Optional ByVal beforeStart As Action = Nothing)
        Forms.Form1.endProgram()
        If Directory.Exists(Setting("")) Then Directory.Delete(Setting(""), True)
        If File.Exists(RanLog) Then File.Delete(RanLog)
        If beforeStart IsNot Nothing Then beforeStart()
        Forms.frmSplashScreen.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a control's event as the user's action does, through its On... method.</summary>
    Public Sub Raise(ByVal target As Object, ByVal onEvent As String, Optional ByVal args As EventArgs = Nothing)
        If args Is Nothing Then args = EventArgs.Empty
        Dim type = target.GetType()
        Do
            Dim method = type.GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly, Nothing, {args.GetType()}, Nothing)
            If method IsNot Nothing Then
                method.Invoke(target, {args})
                Exit Sub
            End If
            type = type.BaseType
        Loop
    End Sub

    ''' <summary>How many lines of the output hold the phrase.</summary>
    Public Function Times(ByVal said As String, ByVal phrase As String) As Integer
        Return said.Split({vbLf}, StringSplitOptions.None).Count(Function(line) line.Contains(phrase))
    End Function

    ''' <summary>Saves a picture of the user's own, of the given size, and returns its path.</summary>
    Public Function OwnPicture(ByVal width As Integer, ByVal height As Integer) As String
        Dim picture = Path.Combine(Docs, "own" & width & "x" & height & ".png")
        Using own As New Bitmap(width, height)
            own.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Return picture
    End Function

    Public Function Mouse(ByVal button As MouseButtons) As MouseEventArgs
        Return New MouseEventArgs(button, 1, 0, 0, 0)
    End Function

    ''' <summary>Waits up to five seconds for the started programs to log the expected line.</summary>
    Public Function Ran(ByVal expected As String) As String
        Dim log = ""
        For i = 1 To 50
            If File.Exists(RanLog) Then log = File.ReadAllText(RanLog)
            If log.Contains(expected) Then Exit For
            Thread.Sleep(100)
        Next
        Return log
    End Function

    ''' <summary>
    ''' Answers the next message box with the given button as soon as it opens, and returns a
    ''' function that gives the box's text.
    ''' </summary>
    Public Function AnswerBox(ByVal answer As DialogResult) As Func(Of String)
        Dim text As String = Nothing
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.Modal Then
                                           ' Mono's message box draws its text from this field.
                                           text = box.Text & " " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(box))
                                           timer.Stop()
                                           box.DialogResult = answer
                                           Exit For
                                       End If
                                   Next
                               End Sub
        OnUI(Sub() timer.Start())
        Return Function() text
    End Function
End Module

<CollectionDefinition("forms", DisableParallelization:=True)>
Public Class FormsCollection
End Class
