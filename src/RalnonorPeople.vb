''' <summary>
''' Plain holder of public string fields for one person: names, email, phone numbers, national code,
''' address, postal code, and three generic Other and Doc slots.
''' </summary>
Public Class RalnonorPeople

    Public Firstname As String
    Public Lastname As String
    Public Email As String
    Public Mobile As String
    Public Phone As String
    Public NatCode As String
    Public Address As String
    Public PostalCode As String
    Public Other1 As String
    Public Other2 As String
    Public Other3 As String
    Public Doc1 As String
    Public Doc2 As String
    Public Doc3 As String
End Class
