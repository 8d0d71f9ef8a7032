Imports MELVANIA.Output.InformUp
Imports MELVANIA.Output.InformUp.InformUp.WorkItem
Imports Xunit

''' <summary>
''' Checks that both completion delegates pass their event arguments through to the handler, with
''' each handler appending fields to one shared string in call order.
''' </summary>
Public Class ReferenceTests
    <Fact>
    Public Sub HandlersSeeTheCompletion()
        Dim seen = ""
        Dim added As New AddWorkItemCompletedEventHandler(Sub(s, e) seen &= e.UserState.ToString() & e.Cancelled)
        Dim uploaded As New UploadFileCompletedEventHandler(Sub(s, e) seen &= e.Cancelled & (e.Error Is Nothing))
        added(Nothing, New AddWorkItemCompletedEventArgs(Nothing, False, enumItemType.Bug))
        uploaded(Nothing, New UploadFileCompletedEventArgs(Nothing, True, Nothing))
        ' The first handler adds "Bug" and "False", from the user state and Cancelled; the second
        ' adds "True" for Cancelled and "True" because Error is Nothing.
        Assert.Equal("BugFalseTrueTrue", seen)
    End Sub
End Class
