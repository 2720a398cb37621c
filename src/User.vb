''' <summary>
''' Account record holding credentials and contact details, plus a list of ability flags.
''' </summary>
Public Class User
    Public Property Id As String
    Public Property Username As String
    Public Property Password As String
    Public Property Email As String
    Public Property Mobile As String
    ''' <summary>
    ''' Starts as an empty list, so callers can add abilities without creating it first.
    ''' </summary>
    Public Property Abilities As New List(Of UserAbility)

End Class
