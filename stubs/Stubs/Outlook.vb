' Stand-in for Microsoft.Office.Interop.Outlook, which is not served and needs Outlook itself (a
' host program): plain types holding values, only the members the program names, so that a test
' can fill a MailItem and hand it to EditItem.
Namespace Microsoft.Office.Interop.Outlook
    Public Interface _MailItem
        Property Subject As String
        Property Body As String
        Property SenderName As String
        Property SenderEmailAddress As String
        Property SentOn As Date
        ReadOnly Property Recipients As Recipients
    End Interface

    Public Class MailItem
        Implements _MailItem
        Public Property Subject As String Implements _MailItem.Subject
        Public Property Body As String Implements _MailItem.Body
        Public Property SenderName As String Implements _MailItem.SenderName
        Public Property SenderEmailAddress As String Implements _MailItem.SenderEmailAddress
        Public Property SentOn As Date = New Date(4501, 1, 1) Implements _MailItem.SentOn
        Public ReadOnly Property Recipients As New Recipients Implements _MailItem.Recipients
    End Class

    Public Class Recipients
        Inherits List(Of Recipient)
    End Class

    Public Class Recipient
        Public Property Type As Integer
        Public Property Name As String
        Public Property Address As String
    End Class

    Public Class Application
        Public Function ActiveInspector() As Inspector
            Return Nothing
        End Function
    End Class

    Public Class Inspector
        Public Property CurrentItem As Object
    End Class
End Namespace
