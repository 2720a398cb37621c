''' <summary>
''' Integer-backed result codes for a send: Successful is 0, every other member is nonzero, and
''' values 6 through 10 are not assigned.
''' </summary>
Public Enum Send_Erorr As Integer
    notAlowed = -1
    Successful = 0
    Not_Enough_Credit = 1
    Account_is_Limited = 2
    SenderIsNotValid = 3
    HardErorr = 4
    AplicationInfoIsWrong = 5
    lotsof_Numbers = 11
    Service_is_Not_valid = 12
End Enum
