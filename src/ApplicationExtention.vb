''' <summary>
''' Plain data record for an extension: id, name, start and expiry dates, active flag, two prices
''' and a settings string.
''' </summary>
Public Class ApplicationExtention
    Public Property Id As Integer
    Public Property Name As String
    Public Property StartDate As Date
    Public Property ExpireDate As Date
    Public Property isActive As Boolean
    Public Property ExtentionPrice As Double
    Public Property PaidPrice As Double
    Public Property Settings As String


End Class
