''' <summary>
''' One ability entry: numeric id, on/off value and title, as kept in User.Abilities.
''' </summary>
Public Class UserAbility
    Public Id As Integer
    Public Value As Boolean
    Public AbibilityTitle As String
End Class
