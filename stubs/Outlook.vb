' Stand-in for Microsoft Outlook's interop assembly, which can't be had here: only the members that
' frmAbout calls. Display and Send print one line saying what Outlook would show or send.
Imports System.Runtime.InteropServices

Public Enum OlItemType
    olMailItem = 0
End Enum

<ProgId("Outlook.Application")>
Public Class Application
    Public Function CreateItem(ByVal ItemType As OlItemType) As Object
        Return New _MailItem()
    End Function
End Class

Public Class _MailItem
    Public Property Subject As String
    Public Property Body As String
    Public Property [To] As String
    Public Property CC As String
    Public ReadOnly Property Attachments As New Attachments()

    Public Sub Display(Optional ByVal Modal As Object = False)
        Console.WriteLine("Outlook stand-in: would show " & Describe() & If(CBool(Modal), ", modal", ""))
    End Sub

    Public Sub Send()
        Console.WriteLine("Outlook stand-in: would send " & Describe())
    End Sub

    Private Function Describe() As String
        Return String.Format("a mail to '{0}', cc '{1}', subject '{2}', {3} attachment(s)", [To], CC, Subject, Attachments.Count)
    End Function
End Class

Public Class Attachments
    Inherits List(Of Attachment)

    Public Overloads Function Add(ByVal Source As Object, Optional ByVal Type As Object = Nothing, Optional ByVal Position As Object = Nothing, Optional ByVal DisplayName As Object = Nothing) As Attachment
        Dim item As New Attachment()
        MyBase.Add(item)
        Return item
    End Function
End Class

Public Class Attachment
End Class
