Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's forms as the program does: on one thread with a message loop, with a
''' Documents folder of the tests' own. What the program says is read from standard output, where
''' the speech stand-in writes it.
''' </summary>
Friend Module Helpers
    Public ReadOnly Docs As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    Private invoker As Control

    ' The program's default form instances belong to the thread that uses them: the forms' thread.
    Public ReadOnly Property Forms As StartPDM.My.MyProject.MyForms
        Get
            Return StartPDM.My.MyProject.Forms
        End Get
    End Property

    Private Sub StartLoop()
        ' Each run begins as a first-time user's.
        If Directory.Exists(Path.Combine(Docs, "StartPDM")) Then Directory.Delete(Path.Combine(Docs, "StartPDM"), True)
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
                               failure = ExceptionDispatchInfo.Capture(ex)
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

    ''' <summary>The program's own setting file in Documents\StartPDM.</summary>
    Public Function Setting(ByVal name As String) As String
        Return Path.Combine(Docs, "StartPDM", name)
    End Function

    ''' <summary>Starts the program as My.Application does: the splash screen is the main form.</summary>
    Public Sub StartProgram()
        Forms.frmSplashScreen.Show()
    End Sub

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
                                           text = String.Join(" ", box.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & box.Text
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
