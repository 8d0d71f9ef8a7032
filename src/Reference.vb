Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace InformUp.WorkItem
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub AddWorkItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddWorkItemCompletedEventArgs)
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub UploadFileCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileCompletedEventArgs)
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous add-work-item call to
    ''' AddWorkItemCompletedEventHandler. It adds no members, so handlers get only the error,
    ''' cancellation flag and caller state from the base class.
    ''' </summary>
    Public Class AddWorkItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        Public Sub New(ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores all three values unchanged. A handler should check Error and
            ' Cancelled before trusting the call.
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors AddWorkItemCompletedEventArgs for uploads, for UploadFileCompletedEventHandler.
    ''' </summary>
    Public Class UploadFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        Public Sub New(ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
End Namespace


''' <summary>
''' Values start at 1, so an unset enumItemType holds zero and names no member. The explicit
''' numbers keep each value fixed if members are reordered.
''' </summary>
Public Enum enumItemType
    
    Bug = 1
    
    Requirement = 2
    
    Test = 3
    
    Ticket = 4
    
    ''' <summary>
    ''' The brackets only escape the identifier, so code still refers to the member as
    ''' enumItemType.Task.
    ''' </summary>
    [Task] = 5
End Enum
