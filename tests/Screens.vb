Imports System.Reflection

''' <summary>
''' Drives the program's screens inside the test process. Play shows a screen through the given
''' call, as main does, and runs the steps one after another while it is up, each on its own timer
''' so that a step waiting in a nested dialog lets the next one act on it. Every message box is
''' closed as it opens, its text kept in Messages. A screen still open after the last step closes
''' with Abort, and an exception thrown in a step is thrown again once the screen is closed.
''' </summary>
Friend Module Screens
    Friend Messages As New List(Of String)
    Private timers As New List(Of Timer)
    Private failure As Exception

    Friend Function Run(ByVal form As Form, ByVal ParamArray steps() As Action) As DialogResult
        Dim result As DialogResult
        Play(Sub() result = form.ShowDialog(), steps)
        Return result
    End Function

    Friend Sub Play(ByVal show As Action, ByVal ParamArray steps() As Action)
        Messages.Clear()
        failure = Nothing
        Dim queue As New Queue(Of Action)(steps)
        queue.Enqueue(AddressOf AbortOpenScreens)
        Dim boxes As New Timer With {.Interval = 30}
        AddHandler boxes.Tick, AddressOf CloseMessageBoxes
        timers.Add(boxes)
        boxes.Start()
        PlayNext(queue)
        show()
        For Each t As Timer In timers
            t.Stop()
            t.Dispose()
        Next
        timers.Clear()
        If failure IsNot Nothing Then Throw New Exception("A step failed", failure)
    End Sub

    Private Sub PlayNext(ByVal queue As Queue(Of Action))
        If queue.Count = 0 Then Return
        Dim t As New Timer With {.Interval = 120}
        timers.Add(t)
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim stepNow As Action = queue.Dequeue()
                               PlayNext(queue)
                               Try
                                   stepNow()
                               Catch ex As Exception
                                   failure = ex
                                   AbortOpenScreens()
                               End Try
                           End Sub
        t.Start()
    End Sub

    Private Sub AbortOpenScreens()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Visible AndAlso f.Modal AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Abort
        Next
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>The last open screen of the given type, such as a dialog that a step opened.</summary>
    Friend Function Top(Of T As Form)() As T
        Dim found As T = Nothing
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If TypeOf f Is T Then found = DirectCast(f, T)
        Next
        Return found
    End Function

    ''' <summary>A path under the repository, such as a file of stubs/.</summary>
    Friend Function Repo(ByVal relative As String) As String
        Return IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../..", relative))
    End Function

    ''' <summary>Puts the module state that main sets before the screens open back to its start.</summary>
    Friend Sub ResetState()
        RevisitingProblem = False
        WinBUGSGeneratedInits = False
        AnyPreviousTest = False
        PreviousDiseasesList = String.Empty
        For i As Integer = 0 To 4
            InitialValues(i) = New StartingValues With {.s = New String(2) {}, .c = New String(2) {}}
        Next
    End Sub
End Module
