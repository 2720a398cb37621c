''' <summary>
''' Round-trips a file through get_backup and UseBackUp with a one-byte pass value. The backup must
''' differ from the source, and restoring it with the same byte must give the source bytes back. A
''' wrong byte is refused without touching an earlier restore, and pass bytes 0 and 255 are refused
''' before any file is written.
''' </summary>
Public Class BackupTests
    <Fact>
    Public Sub BackupThenRestoreGivesTheSameBytesBack()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        ' An upper bound of 5000 gives 5001 bytes, cycling through the values 0 to 6.
        Dim data(5000) As Byte
        For i As Integer = 0 To data.Length - 1
            data(i) = CByte(i Mod 7)
        Next
        File.WriteAllBytes(Path.Combine(dir, "data.mdb"), data)
        Assert.True(New appControler().get_backup(Path.Combine(dir, "data.mdb"), Path.Combine(dir, "data.bak"), 77))
        ' The backup must not be a plain copy of the source.
        Assert.NotEqual(data, File.ReadAllBytes(Path.Combine(dir, "data.bak")))
        Assert.True(New appControler().UseBackUp(Path.Combine(dir, "data.bak"), Path.Combine(dir, "restored.mdb"), 77))
        Assert.Equal(data, File.ReadAllBytes(Path.Combine(dir, "restored.mdb")))
        ' A pass byte of 78 instead of 77 is refused. The assert after it shows the earlier
        ' restore is left unchanged.
        Assert.False(New appControler().UseBackUp(Path.Combine(dir, "data.bak"), Path.Combine(dir, "restored.mdb"), 78))
        Assert.Equal(data, File.ReadAllBytes(Path.Combine(dir, "restored.mdb")))
    End Sub

    <Fact>
    Public Sub PassByteZeroOr255IsRefused()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        File.WriteAllBytes(Path.Combine(dir, "data.mdb"), {1, 2, 3})
        ' Both ends of the byte range are refused, and the check after them shows no .bak file is
        ' created.
        Assert.False(New appControler().get_backup(Path.Combine(dir, "data.mdb"), Path.Combine(dir, "data.bak"), 0))
        Assert.False(New appControler().get_backup(Path.Combine(dir, "data.mdb"), Path.Combine(dir, "data.bak"), 255))
        Assert.False(File.Exists(Path.Combine(dir, "data.bak")))
    End Sub
End Class
