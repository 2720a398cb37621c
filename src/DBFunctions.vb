Module DBFunctions
    Function DoesTableExist(tblName As String, ByVal cnnStr As String) As Boolean
        Using cnn As New OleDb.OleDbConnection(cnnStr)
            cnn.Open()
            'Get a list of all of the tables contained in the database.
            'When using schema qualifiers, be sure to specify unused
            'qualifiers using null.  For example, here, only the third
            'qualifier has a value, so you need to specify 3 nulls as
            'placeholders.
            Dim schemaTable As DataTable =
                cnn.GetSchema("Tables", New String(3) {Nothing, Nothing,
                    tblName, Nothing})
            'See how many records are returned that have the specified
            'table name. If no records are returned, the table does not exist.
            If schemaTable.Rows.Count = 0 Then
                DoesTableExist = False
            Else
                DoesTableExist = True
            End If

            schemaTable.Dispose()
        End Using
    End Function
    Function DoesFieldExist(tblName As String, fldName As String, ByVal cnnStr As String) As Boolean
        'Determine whether the field name is contained in the table.
        Using cnn As New OleDb.OleDbConnection(cnnStr)
            cnn.Open()
            'Create a temporary DataTable object to hold the schema
            'information for the table.
            Dim dt As New DataTable
            Dim selstr As String = "Select TOP 1 * from [" & tblName.Replace("]", "]]") & "]"
            Dim da As New OleDb.OleDbDataAdapter(selstr, cnn)
            da.Fill(dt)

            '-1 indicates that the column is not in the table.
            Dim columnIndex As Integer = dt.Columns.IndexOf(fldName)
            If columnIndex = (-1) Then
                DoesFieldExist = False
            Else
                DoesFieldExist = True
            End If
            dt.Dispose()
        End Using

    End Function
End Module
