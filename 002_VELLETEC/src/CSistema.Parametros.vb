Imports System.Data.SqlClient

Partial Public Class CSistema

    ''' <summary>
    ''' ExecuteToDataTable for SQL whose values travel as parameters (built with SetSQLParameter):
    ''' a query, or with Procedimiento the name of a stored procedure whose result row is read
    ''' (Procesado, Mensaje ...). Runs on the main database unless vConexion names another. Returns
    ''' Nothing when it fails, after logging and showing the error as ExecuteToDataTable does.
    ''' </summary>
    Public Function ExecuteToDataTable(ByVal consulta As String, ByVal Parametros() As SqlParameter, Optional ByVal vConexion As String = "", Optional ByVal Procedimiento As Boolean = False) As DataTable

        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If

        Using cn As New SqlConnection(vConexion), cmd As New SqlCommand(consulta, cn), da As New SqlDataAdapter(cmd)
            Try
                If Procedimiento = True Then
                    cmd.CommandType = CommandType.StoredProcedure
                End If
                cmd.Parameters.AddRange(Parametros)
                Dim dt As New DataTable
                da.Fill(dt)
                Return dt
            Catch ex As Exception
                CargarError(ex, "CSistema", "ExecuteToDataTable", "", consulta, True)
                Return Nothing
            Finally
                ' The same parameters may be sent again by the caller.
                cmd.Parameters.Clear()
            End Try
        End Using

    End Function

End Class
