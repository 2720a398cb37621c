''' <summary>
''' Holds one incoming SMS with its numbers, date, seen flag and body, plus a Windows Forms grid row
''' linked to it.
''' </summary>
Public Class ReceivedSMS
    Public Property Id As Integer
    Public Property SenderNumber As String
    Public Property ReceiverNumber As String
    Public Property MessageDate As Date
    Public Property isSeen As Boolean
    Public Property MessageBody As String
    Public Property DataGridViewRow As System.Windows.Forms.DataGridViewRow
End Class
