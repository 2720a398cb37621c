''' <summary>
''' Checks the SMS part counting in Message, the status labels of MessageReciver and
''' SABADeliveryStatus, and MainModule.IsValidEmail.
''' </summary>
Public Class DataTypesTests
    <Fact>
    Public Sub BodyCountTakes160PerPartAnd64OnceACharacterTakesMoreThanOneByte()
        ' 161 single-byte characters need two parts of 160. With two receivers, TotalCount is 2
        ' parts × 2 = 4.0.
        Dim m As New Message With {.Body = New String("a"c, 161)}
        m.Recivers.Add(New MessageReciver)
        m.Recivers.Add(New MessageReciver)
        Assert.Equal(2, m.BodyCount)
        Assert.Equal(4.0, m.TotalCount)
        ' 64 Latin letters plus one Persian letter make 65 characters. That is over the
        ' 64-per-part limit once a multi-byte character is present, so two parts are needed.
        m.Body = New String("a"c, 64) & "س"
        Assert.Equal(2, m.BodyCount)
    End Sub

    <Fact>
    Public Sub StatusLabelsForKnownAndUnknownCodes()
        Assert.Equal("ارسال نشد.", New MessageReciver With {.Status = 1}.StatusStr)
        Assert.Equal("خطایی نا مشخص در ارسال پیامک.", New MessageReciver With {.Status = 9}.StatusStr)
        Assert.Equal("رسیده به گوشی", New SABADeliveryStatus With {.Status = "DELIVERED"}.TheStatus)
        ' The status match is case-sensitive, so lowercase text falls to the unknown label.
        Assert.Equal("نا مشخص", New SABADeliveryStatus With {.Status = "delivered"}.TheStatus)
    End Sub

    <Fact>
    Public Sub IsValidEmailNeedsAnAtAndADomain()
        Assert.True(MainModule.IsValidEmail("ali.rezaei@mail.ir"))
        ' Addresses with no at-sign or no dot in the domain are rejected.
        Assert.False(MainModule.IsValidEmail("ali.rezaei.mail.ir"))
        Assert.False(MainModule.IsValidEmail("ali@mail"))
    End Sub
End Class
