Imports System.Net
Imports System.Text.RegularExpressions
Imports System.IO

Module MainModule 

    Friend AppSecurity As RalnonorService.IRalnonorServiceAppSecurity
    Friend ConnectionString As String

    ''' <summary>
    ''' Backs up the file at Address into outPut_Address. A copy is zipped to outPut_Address &amp;
    ''' "Z2", then FileCoding XORs each byte with ChangePass into outPut_Address and deletes the Z2
    ''' file. The result is FileCoding's, so True means the coded file was written; any exception
    ''' gives False.
    ''' </summary>
    Friend Function get_backup(ByVal Address As String, ByVal outPut_Address As String, ByVal ChangePass As Byte) As Boolean
        Try
            Dim ErrorInBackUp As Boolean = False
            Dim FileCompress As New ZipUtility
            ' A Z1 copy left by an earlier failed run would make File.Copy throw, so it is removed
            ' first.
            If (File.Exists(Address & "Z1")) Then
                File.Delete(Address & "Z1")
            End If
            ' Compression works on this copy, so the source file is only read.
            File.Copy(Address, Address & "Z1")
            FileCompress.CompressFile(Address & "Z1", outPut_Address & "Z2")
            ErrorInBackUp = FileCoding(outPut_Address & "Z2", outPut_Address, ChangePass)
            File.Delete(Address & "Z1")

            Return ErrorInBackUp
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Reverses get_backup: the coded file is copied to outPutdb &amp; "Z1", XORed back into
    ''' outPutdb &amp; ".zip", then unzipped to outPutdb. ChangePass must equal the byte used for
    ''' the backup, because XOR with the same byte restores each value, e.g. 0x41 Xor 0x2A = 0x6B
    ''' and 0x6B Xor 0x2A = 0x41.
    ''' </summary>
    Friend Function UseBackUp(ByVal Address As String, ByVal outPutdb As String, ByVal ChangePass As Byte) As Boolean
        Try
            Dim ErrorInBackUp As Boolean = False
            If (File.Exists(outPutdb & "Z1")) Then
                File.Delete(outPutdb & "Z1")
            End If
            File.Copy(Address, outPutdb & "Z1")
            ' FileCoding deletes the Z1 copy after writing the zip, so only the zip needs removing
            ' below.
            ErrorInBackUp = FileCoding(outPutdb & "Z1", outPutdb & ".zip", ChangePass)
            Dim FileCompress As New ZipUtility
            FileCompress.DecompressFile(outPutdb & ".zip", outPutdb)
            File.Delete(outPutdb & ".zip")
            Return ErrorInBackUp
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Writes Address's bytes XORed with NewByteOrPass to NewAddress, overwriting that file, then
    ''' deletes Address. The whole file is held in memory at once.
    ''' </summary>
    Private Function FileCoding(ByVal Address As String, ByVal NewAddress As String, ByVal NewByteOrPass As Byte) As Boolean
        Try
            ' A key of 0 would leave every byte unchanged. A key of 255, empty paths and a missing
            ' source are also refused.
            If Address = "" Or Not (FileIO.FileSystem.FileExists(Address)) Or NewAddress = "" Or NewByteOrPass = 0 Or NewByteOrPass >= 255 Then
                Return False
            End If
            Dim tmp As Byte() = FileIO.FileSystem.ReadAllBytes(Address)
            For i As Integer = 0 To tmp.Length - 1
                tmp(i) = tmp(i) Xor NewByteOrPass
            Next
            FileIO.FileSystem.WriteAllBytes(NewAddress, tmp, False)
            If FileIO.FileSystem.FileExists(NewAddress) = False Then
                FileCoding = False
            Else
                FileCoding = True
            End If
            File.Delete(Address)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function IsValidEmail(ByVal strEmail As String) As Boolean
        ' The pattern is anchored only at the end, so the text must finish with a dot and two to
        ' four letters, such as ".com". A null argument makes Regex.IsMatch throw.
        Dim isEmail = Regex.IsMatch(strEmail, "\w+((-\w+)|(\.\w+))*\@[A-Za-z0-9]+((\.|-|_)[A-Za-z0-9]+)*\.([A-Za-z]{2,4})$")
        If isEmail = True Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Opening a stream to any of three addresses counts as connected, and nothing is read from it.
    ''' The addresses are tried in order, and False is returned only when all three fail.
    ''' </summary>
    Public Function InternetConnectionIsEstablished() As Boolean

        Try
            Using client = New WebClient()
                Using stream = client.OpenRead("http://vendor-site.example")
                    Return True
                End Using
            End Using
        Catch
            Try
                Using client = New WebClient()
                    Using stream = client.OpenRead("http://vendor-mirror.example")
                        Return True
                    End Using
                End Using
            Catch
                Try
                    Using client = New WebClient()
                        Using stream = client.OpenRead("https://google.com")
                            Return True
                        End Using
                    End Using
                Catch
                    Return False
                End Try
            End Try
        End Try
    End Function
End Module
