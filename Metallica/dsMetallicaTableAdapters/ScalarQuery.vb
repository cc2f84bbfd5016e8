Namespace dsMetallicaTableAdapters
    
    '''<summary>
    '''Runs a scalar query of the Song and Users adapters, as each generated scalar query does.
    '''</summary>
    Friend Module ScalarQuery
        
        ''' <summary>
        ''' Sets the parameters by position, opens the connection only when it is not open, runs the
        ''' query, and closes the connection afterwards only when it was closed before. A caller's
        ''' open connection therefore stays open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Function ExecuteScalar(ByVal command As Global.System.Data.SqlClient.SqlCommand, ByVal ParamArray values() As Object) As Object
            Dim i As Integer = 0
            ' values(i) goes to the i-th parameter, so values must come in the parameters' order.
            Do While (i < values.Length)
                command.Parameters(i).Value = values(i)
                i = (i + 1)
            Loop
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Sits in Finally, so the connection is restored even when ExecuteScalar throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' A query with no row (Nothing) and a NULL result (DBNull) both come back as Nothing.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
    End Module
    
End Namespace
