''' <summary>
''' Compresses a file to GZip and expands a GZip file back, each method streaming between files it
''' opens and closes itself.
''' </summary>
Class ZipUtility
    Public Sub CompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        Using source As FileStream = File.OpenRead(sourceFile), target As FileStream = File.Create(destinationFile)
            ' The GZip stream is disposed before target, so its closing block is written while the
            ' file is still open.
            Using zip As New GZipStream(target, CompressionMode.Compress)
                source.CopyTo(zip)
            End Using
        End Using
    End Sub
    Public Sub DecompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        Using source As FileStream = File.OpenRead(sourceFile), target As New MemoryStream
            Using zip As New GZipStream(source, CompressionMode.Decompress)
                zip.CopyTo(target)
            End Using
            File.WriteAllBytes(destinationFile, target.ToArray())
        End Using
    End Sub
End Class
