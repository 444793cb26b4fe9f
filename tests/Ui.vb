Imports System.Reflection
Imports System.Runtime.ExceptionServices

' The programs share one X display and message loop: their tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives a program as a person would: starts its Main and answers the modal boxes it shows.
Friend Module Ui
    ' Runs the Main of the program that holds T; once its window is up, hands the window to act, then closes it.
    Public Sub RunMain(Of T As Form)(ByVal act As Action(Of T))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim window = Application.OpenForms(0)
                Try
                    act(DirectCast(window, T))
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                End Try
                window.Close()
            End Sub
        timer.Start()
        Try
            GetType(T).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Clicks button; each input box it opens gets the next of typed, each message box is closed.
    ' Returns "title: message" of each message box.
    Public Function Click(ByVal button As Button, ByVal ParamArray typed As String()) As List(Of String)
        Dim messages As New List(Of String)
        Dim answered = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    Dim message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Dim input = box.Controls.OfType(Of TextBox)().FirstOrDefault()
                    If message IsNot Nothing Then
                        messages.Add(box.Text & ": " & CStr(message.GetValue(box)))
                        box.Close()
                        Exit For
                    ElseIf input IsNot Nothing AndAlso box.AcceptButton IsNot Nothing Then
                        input.Text = typed(answered)
                        answered += 1
                        box.AcceptButton.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            button.PerformClick()
        Finally
            timer.Dispose()
        End Try
        Assert.Equal(typed.Length, answered)
        Return messages
    End Function
End Module
