''' <summary>
''' Reads and writes single key/value settings in Mst_Property. getPropertyValue goes through a
''' typed dataset table adapter, while setPropertyValue runs a parameterized UPDATE over its own
''' SqlClient connection built from My.Settings.DBConnectionString.
''' </summary>
Module ModProperty

    Friend Function getPropertyValue(ByVal sPropertyKey As String) As String

        Dim adapter As New DsPropertyTableAdapters.Mst_PropertyTableAdapter
        Dim sPropertyValue As String
        Dim dtProperty As New DsProperty.Mst_PropertyDataTable
        Try
            adapter.FillByPropertyKey(dtProperty, sPropertyKey)
        Catch ex As Exception
            Throw ex
        End Try

        ' If several rows share the key, the first one wins; no row yields Nothing, which callers
        ' must handle.
        If dtProperty.Count > 0 Then
            sPropertyValue = dtProperty(0).PropertyValue
        Else
            sPropertyValue = Nothing
        End If
        Return sPropertyValue

    End Function

    Friend Sub setPropertyValue(ByVal sPropertyKey As String, ByVal sPropertyValue As String)

        Dim sqlComm As SqlClient.SqlCommand
        Dim sqlConn As SqlClient.SqlConnection
        Dim sSql As String = ""
        Dim sSqlField As String = ""

        sqlConn = New SqlClient.SqlConnection(My.Settings.DBConnectionString)

        ' UPDATE only, so a key with no existing row changes zero rows without raising an error.
        sSqlField = "UPDATE Mst_Property " & vbLf & _
                " SET PropertyValue = @PropertyValue" & vbLf & _
                " WHERE PropertyKey = @PropertyKey" & vbLf
        sqlComm = New SqlClient.SqlCommand(sSqlField, sqlConn)
        ' Nothing is sent as an empty string, so a cleared value is stored as "" rather than NULL.
        sqlComm.Parameters.AddWithValue("@PropertyValue", If(sPropertyValue, ""))
        sqlComm.Parameters.AddWithValue("@PropertyKey", If(sPropertyKey, ""))

        Try
            sqlConn.Open()
            sqlComm.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure alike, disposing the command and connection before
            ' any exception reaches the caller.
            sqlComm.Dispose()
            sqlConn.Dispose()
        End Try

    End Sub

End Module
