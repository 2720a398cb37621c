Imports System.Text
Public Class Message
    Public Property Id As Int32
    ''' <summary>
    ''' Initialized so TotalCount also works on a new message that has no receivers.
    ''' </summary>
    Public Property Recivers As New List(Of MessageReciver)
    Public Property Body As String
    ''' <summary>
    ''' Counts SMS parts at 160 characters each, or 64 once any character needs more than one UTF-8
    ''' byte. For 161 ASCII characters, 160 \ 160 + 1 = 2. An empty body still counts as 1, since -1
    ''' \ 160 is 0, and a Nothing body throws.
    ''' </summary>
    ReadOnly Property BodyCount As Integer
        Get
            Dim mpc As Integer = 160
            For i As Integer = 0 To Body.Length - 1
                If Encoding.UTF8.GetByteCount(Body(i)) > 1 Then
                    mpc = 64
                    Exit For
                End If
            Next
            Return (Body.Length - 1) \ mpc + 1
        End Get
    End Property
    ''' <summary>
    ''' Parts per message times receivers, e.g. 2 parts sent to 3 receivers gives 6.
    ''' </summary>
    ReadOnly Property TotalCount As Double
        Get
            Return (BodyCount * Recivers.Count)
        End Get
    End Property
End Class
Public Class MessageReciver
    Public Property Number As String
    Public Property RecId As Long
    Public Property Status As Byte
    Public Property BatchId As String = ""
    Public Property ServiceId As Int32 = 0
    ReadOnly Property StatusStr As String
        Get
            ' Status 0 and 1 each have their own text, and 2 shares one text with every other
            ' value.
            Select Case Status
                Case 0
                    Return "با موفقیت ارسال شد."
                Case 1
                    Return "ارسال نشد."
                Case 2
                    Return "خطایی نا مشخص در ارسال پیامک."
                Case Else
                    Return "خطایی نا مشخص در ارسال پیامک."
            End Select
        End Get
    End Property

    Public Property PeopleId As Int32
    Public Property PeopleName As String

End Class
