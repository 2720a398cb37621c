Imports System.Management
Module clsComputerInfo



    ''' <summary>
    ''' Queries WMI Win32_processor. With several processors, the last one's id wins. Any failure
    ''' returns a fixed string, so the result is never Nothing.
    ''' </summary>
    Private Function GetProcessorId() As String
        Try
            Dim strProcessorId As String = String.Empty
            Dim query As New SelectQuery("Win32_processor")
            Dim search As New ManagementObjectSearcher(query)
            Dim info As ManagementObject
            For Each info In search.Get()
                strProcessorId = info("processorId").ToString()
            Next


            Return strProcessorId

        Catch ex As Exception
            Return "fef22ASCI)()jq233r0#"
        End Try
    End Function
    ''' <summary>
    ''' Keeps the MAC of the first IP-enabled adapter that WMI lists, with its colons removed. The
    ''' result is empty if no adapter is IP-enabled.
    ''' </summary>
    Private Function GetMACAddress() As String
        Dim mc As New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MACAddress As String = String.Empty
        For Each mo As ManagementObject In moc
            If (MACAddress.Equals(String.Empty)) Then
                If (CBool(mo("IPEnabled"))) Then MACAddress = mo("MacAddress").ToString()
                mo.Dispose()
            End If
            MACAddress = MACAddress.Replace(":", String.Empty)
        Next
        Return MACAddress
    End Function
    ''' <summary>
    ''' Binds directly to the WMI logical disk for the given letter. Get loads its properties before
    ''' VolumeSerialNumber is read.
    ''' </summary>
    Private Function GetVolumeSerial(Optional ByVal strDriveLetter As String = "C") As String
        Dim disk As New _
          ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", strDriveLetter))
        disk.Get()
        Return disk("VolumeSerialNumber").ToString()
    End Function
    ''' <summary>
    ''' As in GetProcessorId, the last board's SerialNumber is kept and a fixed fallback string
    ''' covers failures.
    ''' </summary>
    Private Function GetMotherBoardID() As String
        Try
            Dim strMotherBoardID As String = String.Empty
            Dim query As New SelectQuery("Win32_BaseBoard")
            Dim search As New ManagementObjectSearcher(query)
            Dim info As ManagementObject
            For Each info In search.Get()
                strMotherBoardID = info("SerialNumber").ToString()
            Next
            Return strMotherBoardID
        Catch ex As Exception
            Return "sdvljpjwv09fd09v7av-21"
        End Try

    End Function

    ''' <summary>
    ''' Joins the processor id's hash, the hash of Serial1's first five characters, Serial2's last
    ''' two characters and the board serial's hash. Minus signs become zeros, the first 50
    ''' characters are hashed again, and that hash's minus also becomes 0, e.g. -123 gives 0123.
    ''' </summary>
    Public Function GetMySystemSerial(Serial1 As String, Serial2 As String) As String
        Try
            Dim Codi1, Code2 As Integer
            Codi1 = GetProcessorId.GetHashCode
            Code2 = GetMotherBoardID.GetHashCode
            Return Left((Codi1 & Left(Serial1, 5).GetHashCode & Right(Serial2, 2) & Code2).Replace("-", "0"), 50).GetHashCode().ToString().Replace("-", "0")
        Catch ex As Exception
            ' Shows both the short message and the full exception text to the user before the
            ' fixed fallback is returned.
            MsgBox(ex.Message)
            MsgBox(ex.ToString)
            Return "32423r23r23r32r23r32r"
        End Try

    End Function
End Module
