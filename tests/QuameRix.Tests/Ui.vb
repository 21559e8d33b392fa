''' <summary>
''' Runs test steps on one thread with a message loop, the way the program runs, so that the
''' default form instances are shared between steps. Modal dialogs opened by a step are closed as
''' soon as they show, and their type names are returned.
''' </summary>
Module Ui
    Private Invoker As Control
    Private ReadOnly Started As New ManualResetEvent(False)
    Private ReadOnly Errors As New List(Of Exception)

    ''' <summary>Answers a dialog in place of closing it, when it returns True.</summary>
    Public Answer As Func(Of Form, Boolean)

    Private Sub EnsureStarted()
        If Invoker IsNot Nothing Then Return
        Dim t As New Thread(Sub()
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                AddHandler Application.ThreadException, Sub(sender, e) Errors.Add(e.Exception)
                                CommandLine()
                                Invoker = New Control()
                                Invoker.CreateControl()
                                Dim h = Invoker.Handle
                                Started.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Started.WaitOne()
    End Sub

    ''' <summary>The arguments that the program's entry hands to My.Application.</summary>
    Sub CommandLine(ParamArray args As String())
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .SetValue(QuameRix.My.MyProject.Application, New System.Collections.ObjectModel.ReadOnlyCollection(Of String)(args))
    End Sub

    ''' <summary>Runs the step; returns the type names of the modal dialogs it opened.</summary>
    Function Run(action As Action) As List(Of String)
        EnsureStarted()
        Dim dialogs As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Invoker.Invoke(Sub()
                           Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                           AddHandler closer.Tick, Sub()
                                                       handled.RemoveWhere(Function(f) Not f.Visible)
                                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                           If f.Modal AndAlso f.Visible AndAlso handled.Add(f) Then
                                                               dialogs.Add(f.GetType().Name)
                                                               If Answer IsNot Nothing AndAlso Answer(f) Then Continue For
                                                               f.DialogResult = DialogResult.None
                                                               f.DialogResult = DialogResult.Cancel
                                                           End If
                                                       Next
                                                   End Sub
                           closer.Start()
                           Try
                               action()
                           Catch ex As Exception
                               failure = ex
                           Finally
                               closer.Stop()
                               closer.Dispose()
                           End Try
                       End Sub)
        If failure Is Nothing AndAlso Errors.Count > 0 Then failure = Errors(0)
        Errors.Clear()
        If failure IsNot Nothing Then Throw New Exception("step failed", failure)
        Return dialogs
    End Function

    Function [Get](Of T)(query As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = query())
        Return result
    End Function

    ''' <summary>Lets the message loop run until the condition holds or the time is up.</summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do
            If [Get](condition) Then Return True
            Thread.Sleep(50)
        Loop While DateTime.Now < deadline
        Return False
    End Function
End Module
