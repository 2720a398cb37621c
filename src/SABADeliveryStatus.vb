''' <summary>
''' Pairs a batch id and a record id with a raw delivery status code, and exposes TheStatus, which
''' turns that code into a fixed Persian label for display. The label is recomputed from Status on
''' every read and is never stored, so setting Status changes it at once.
''' </summary>
Public Class SABADeliveryStatus
    Public Property BatchId As String
    Public Property recId As Long
    Public Property Status As String
    Public ReadOnly Property TheStatus As String
        Get
            ' Select Case compares whole strings, so a code with different spacing matches no case
            ' and falls to Case Else.
            Select Case Status
                Case "ENQUEUED"
                    Return "در صف ارسال"
                Case "SENT"
                    Return "ارسال شده به مخابرات"
                Case "DELIVERED"
                    Return "رسیده به گوشی"
                Case "FAILED"
                    Return "خطا از اپراتور"
                Case "FILTERED"
                    Return "فیلتر شده"
                Case "BLACKLIST"
                    Return "لیست سیاه"
                Case "UNDELIVERED"
                    Return "نرسیده به گوشی"
                Case "SCHEDULED"
                    Return "زمان بندی شده"
                Case "INVALID_NUMBER"
                    Return "شماره اشتباه"
                Case "PENDING"
                    Return "در انتظار تأیید"
                Case "REJECTED"
                    Return "رد شده توسط مدیر"
                ' Any other value, including Nothing or an empty Status, returns this unknown
                ' label instead of throwing.
                Case Else
                    Return "نا مشخص"
            End Select

        End Get
    End Property
End Class
