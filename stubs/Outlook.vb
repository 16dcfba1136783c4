''' <summary>
''' Stand-in for Outlook (Outlook.Application): CreateItem gives a mail draft, and Display shows the
''' draft by printing its To and Subject.
''' </summary>
<Runtime.InteropServices.ProgId("Outlook.Application")>
Public Class OutlookApplication
    Public Function CreateItem(ItemType As Integer) As MailItem
        Return New MailItem
    End Function
End Class

Public Class MailItem
    Public Property [To] As String
    Public Property Subject As String

    Public Sub Display(Optional Modal As Boolean = False)
        Console.WriteLine("To: " & [To])
        Console.WriteLine("Subject: " & Subject)
    End Sub
End Class
