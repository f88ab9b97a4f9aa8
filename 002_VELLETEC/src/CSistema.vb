' Wraps SQL Server access through ADO.NET, plus Visual FoxPro, Excel and tab-delimited text
' sources, behind methods that fall back to the global connection string VGCadenaConexion when
' none is passed. Most failures are logged through CargarError and reported as Nothing, False or 0
' instead of being thrown. Stored procedures either run with bound parameters
' (ExecuteStoreProcedure) or are turned into T-SQL text by SPToString and run through
' ExecuteToDataTable, which is how NuevaTransaccion gets its new ID. Each query helper opens its
' own connection and closes it before returning. ExecuteReader is the exception: its connection
' stays open until the caller closes the reader.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class CSistema
    Inherits CError

    Public Property Filtros As List(Of CReporte.Filtro)

#Region "STORE PROCEDURE"

    Public Function ExecuteStoreProcedure(ByVal Parametros() As SqlClient.SqlParameter, _
                                          ByVal StoreProcedure As String, _
                                          Optional ByVal MostrarMensaje As Boolean = True, _
                                          Optional ByVal MostrarMensajeError As Boolean = True, _
                                          Optional ByRef Mensaje As String = "", _
                                          Optional ByRef IDTransaccionSalida As String = "", _
                                          Optional ByVal Auditoria As Boolean = False, _
                                          Optional ByVal vConexion As String = "") As Boolean
        Dim RetVal As Boolean = False
        Dim SQL As String
        Dim cmd As SqlClient.SqlCommand
        Dim cn As SqlClient.SqlConnection
        Dim cs As ConnectionState
        Dim cant As Integer

        Dim ExisteEntidad As Boolean
        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If

        Try

            SQL = "Exec " & StoreProcedure & vbCrLf
            cmd = New SqlClient.SqlCommand
            cn = New SqlClient.SqlConnection(vConexion)
            ' The connection has just been constructed, so the captured state is Closed and the
            ' Finally block always closes it.
            cs = cn.State
            Try
                If cn.State = ConnectionState.Closed Then
                    cn.Open()
                End If

                cmd.Connection = cn
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = StoreProcedure

                ' With Auditoria, the current user and terminal from the globals are added ahead
                ' of the caller's parameters, so the procedure must declare @IDUsuario and
                ' @IDTerminal.
                If Auditoria = True Then
                    cmd.Parameters.AddWithValue("@IDUsuario", vgIDUsuario)
                    cmd.Parameters.AddWithValue("@IDTerminal", vgIDTerminal)
                End If

                ExisteEntidad = False

                For i As Integer = 0 To Parametros.GetLength(0) - 1
                    cmd.Parameters.Add(Parametros(i))
                    If i = 0 Then
                        SQL = SQL & Parametros(i).ParameterName & "='" & Parametros(i).Value & "'" & vbCrLf
                    Else
                        SQL = SQL & "," & Parametros(i).ParameterName & "='" & Convert.ToString(Parametros(i).Value) & "'" & vbCrLf
                    End If

                    ' The match is an exact string comparison, so a parameter named "@identidad"
                    ' is not recognised and a second @IDEntidad would be added below.
                    If Parametros(i).ParameterName = "@IDEntidad" Then
                        ExisteEntidad = True
                    End If

                Next

                ' The procedure always receives @IDEntidad; when the caller did not supply it, the
                ' global vgIDEntidad is used.
                If ExisteEntidad = False Then
                    cmd.Parameters.AddWithValue("@IDEntidad", vgIDEntidad)
                End If
                cant = cmd.ExecuteNonQuery()
                ' ExecuteNonQuery returns the affected-row count, so a procedure that changes no
                ' rows (0, or -1 when row counting is turned off) takes the failure branch even if
                ' it raised no error.
                If cant > 0 Then
                    If MostrarMensaje = True Then
                        If cmd.Parameters.IndexOf("@Mensaje") >= 0 Then
                            MessageBox.Show(cmd.Parameters("@Mensaje").Value.ToString, "Informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        If cmd.Parameters.IndexOf("@Mensaje") >= 0 Then
                            Mensaje = cmd.Parameters("@Mensaje").SqlValue.ToString
                        End If
                        ' The output ID is read only when the caller passes in a non-empty value,
                        ' and only when MostrarMensaje is False; it then requires an
                        ' @IDTransaccionSalida parameter.
                        If IDTransaccionSalida <> "" Then
                            IDTransaccionSalida = cmd.Parameters("@IDTransaccionSalida").SqlValue.ToString
                        End If
                    End If

                    RetVal = True
                Else
                    If MostrarMensajeError = True Then
                        MessageBox.Show(cmd.Parameters("@Mensaje").Value.ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        Mensaje = cmd.Parameters("@Mensaje").Value.ToString
                    End If
                    RetVal = False
                End If
            Catch ex As Exception
                CargarError(ex, "CSistema", "ExecuteStoreProcedure", cmd.Parameters.ToString, "Nombre del SP: " & StoreProcedure, MostrarMensajeError)
                Mensaje = ex.Message
                RetVal = False
            Finally
                If cs = ConnectionState.Closed Then
                    cn.Close()
                End If
            End Try

        Catch ex As Exception
            CargarError(ex, "CSistema", "ExecuteStoreProcedure", "", "Nombre del SP: " & StoreProcedure, True)
            Mensaje = ex.Message
            RetVal = False
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Asks SpTransaccion for a new transaction ID for an operation. A zero user, branch, deposit
    ''' or terminal is replaced by the matching global. The return is 0 when the query fails or
    ''' returns no rows; otherwise it is the IDTransaccion column of the first row.
    ''' </summary>
    Public Function NuevaTransaccion(ByVal IDOperacion As Integer, Optional ByVal IDUsuario As Integer = 0, Optional ByVal IDPerfil As Integer = 0, Optional ByVal IDSucursal As Integer = 0, Optional ByVal IDDeposito As Integer = 0, Optional ByVal IDTerminal As Integer = 0, Optional ByVal vConexion As String = "", Optional ByVal vControlarCaja As Boolean = True) As Integer
        Dim RetVal As Integer = 0
        If IDUsuario = 0 Then
            IDUsuario = vgIDUsuario
        End If
        If IDSucursal = 0 Then
            IDSucursal = vgIDSucursal
        End If
        If IDDeposito = 0 Then
            IDDeposito = vgIDDeposito
        End If
        If IDTerminal = 0 Then
            IDTerminal = vgIDTerminal
        End If
        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If

        Dim Consulta As String
        Dim Parametros(-1) As SqlParameter
        SetSQLParameter(Parametros, "@IDUsuario", CStr(IDUsuario), ParameterDirection.Input, 0, SqlDbType.Int)
        SetSQLParameter(Parametros, "@IDSucursal", CStr(IDSucursal), ParameterDirection.Input, 0, SqlDbType.Int)
        SetSQLParameter(Parametros, "@IDDeposito", CStr(IDDeposito), ParameterDirection.Input, 0, SqlDbType.Int)
        SetSQLParameter(Parametros, "@IDTerminal", CStr(IDTerminal), ParameterDirection.Input, 0, SqlDbType.Int)
        SetSQLParameter(Parametros, "@IDOperacion", CStr(IDOperacion), ParameterDirection.Input, 0, SqlDbType.Int)

        'SALIDA
        SetSQLParameter(Parametros, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        SetSQLParameter(Parametros, "@Procesado", "False", ParameterDirection.Output, 10, SqlDbType.VarChar)
        SetSQLParameter(Parametros, "@IDTransaccion", "0", ParameterDirection.Output, 0, SqlDbType.Int)

        ' Turns the parameters into text such as "Declare @Mensaje VarChar, ... Execute
        ' SpTransaccion @IDUsuario = '5', ... , @Mensaje = @Mensaje, ...", so the procedure runs
        ' as a plain batch rather than through bound parameters.
        Consulta = SPToString(Parametros, "SpTransaccion", True)

        ' vConexion is never empty here, so ExecuteToDataTable skips its IDEntidad text check; the
        ' query times out after 10 seconds.
        Dim Dt As DataTable = ExecuteToDataTable(Consulta, vConexion, 10, True, True, True)

        If Dt Is Nothing = False Then
            If Dt.Rows.Count > 0 Then
                RetVal = CInt(Dt.Rows(0)("IDTransaccion"))
            End If
        End If
        Return RetVal
    End Function

#End Region

#Region "DATA TABLE"


    ''' <summary>
    ''' Fills a DataTable from a query and returns Nothing on any error or rejected query. When
    ''' RegistrarConsultaEnError is False, the query text is left out of the error log.
    ''' </summary>
    Public Function ExecuteToDataTable(ByVal consulta As String, Optional ByVal vConexion As String = "", Optional ByVal Timeout As Integer = 30, Optional ByVal ControlarEntidad As Boolean = True, Optional ByVal RegistrarConsultaEnError As Boolean = True, Optional ByVal MostrarError As Boolean = True) As DataTable
        Dim RetVal As DataTable = Nothing
        Dim da As SqlClient.SqlDataAdapter
        Dim dt As DataTable
        Try
            If vConexion = "" Then
                vConexion = VGCadenaConexion
                ' The guard only runs when the default connection is used, and it is a
                ' case-sensitive text match. "Where IDEntidad=3" passes, while "Where IDEntidad =
                ' 3" is rejected because of the space before "=".
                If ControlarEntidad = True Then
                    If consulta.Contains("IDEntidad=") = False Then
                        MessageBox.Show("La consulta no esta formulada correctamente! " & consulta)
                        RetVal = Nothing
                        Exit Try
                    End If
                End If
            End If

            da = New SqlClient.SqlDataAdapter(consulta, vConexion)
            Try
                dt = New DataTable
                da.SelectCommand.CommandTimeout = Timeout
                ' Fill opens the adapter's connection itself and closes it again afterwards, so no
                ' explicit Open is needed.
                da.Fill(dt)
                da.SelectCommand.Connection.Close()
                da.Dispose()
                RetVal = dt
            Finally
                'Liberar recursos inmediatamente
                If da Is Nothing = False Then
                    ' Runs after the Dispose in the Try as well; disposing the adapter again does
                    ' no harm, and this also covers the path where Fill throws.
                    CType(da, IDisposable).Dispose()
                End If
            End Try

        Catch ex As Exception
            If RegistrarConsultaEnError = False Then
                consulta = ""
            End If
            CargarError(ex, "CSistema", "ExecuteToDataTable", "", consulta, MostrarError)
            RetVal = Nothing
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Convenience overload for single-row lookups: it returns True and sets vResultado to the
    ''' first row. It returns False on error or when there are no rows, and then leaves vResultado
    ''' unchanged. The IDEntidad check of the main overload still applies when vConexion is empty.
    ''' </summary>
    Public Function ExecuteToDataTable(ByRef vResultado As DataRow, _
                                           ByVal consulta As String, _
                                           Optional ByVal vConexion As String = "", _
                                           Optional ByVal Timeout As Integer = 30) As Boolean
        Dim RetVal As Boolean = False
        Dim dt As DataTable = Me.ExecuteToDataTable(consulta, vConexion, Timeout, True, True, True)
        If dt Is Nothing Then
            RetVal = False
        Else
            If dt.Rows.Count = 0 Then
                RetVal = False
            Else
                vResultado = dt.Rows(0)
                RetVal = True
            End If
        End If
        Return RetVal
    End Function

    ''' <summary>
    ''' Reads Visual FoxPro tables through the vfpoledb provider, where Path is the data source
    ''' folder or database the query's table names are resolved against. Errors are logged under the
    ''' name "ExecuteToDataTable" and return Nothing.
    ''' </summary>
    Public Function ExecuteToDataTableDBF(ByVal consulta As String, ByVal Path As String, Optional ByVal vConexion As String = "") As DataTable
        Dim RetVal As New DataTable

        Try
            If vConexion = "" Then
                vConexion = VGCadenaConexion
            End If

            Dim cn As String = "Provider=vfpoledb.1;Data Source=" & Path & ";Collating Sequence=general;"

            Dim MiConexion As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection(cn)
            MiConexion.Open()
            Try
                Dim da As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(consulta, MiConexion)
                Dim dt As New DataTable
                da.Fill(dt)
                RetVal = dt
            Finally
                MiConexion.Close()
            End Try
        Catch ex As Exception
            CargarError(ex, "CSistema", "ExecuteToDataTable", "", consulta, True)
            RetVal = Nothing
        End Try
        Return RetVal
    End Function

    Public Function ExecuteToDataTableXLS(ByVal consulta As String, ByVal Archivo As String, Optional ByVal vConexion As String = "") As DataTable
        Dim RetVal As DataTable = Nothing

        Try

            If vConexion = "" Then
                vConexion = VGCadenaConexion
            End If

            Dim MiConexion As System.Data.OleDb.OleDbConnection
            ' HDR=Yes takes the first sheet row as column names, and IMEX=1 reads columns with
            ' mixed types as text.
            MiConexion = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Archivo & ";Extended Properties='Excel 8.0;HDR=Yes;IMEX=1'")
            Dim da As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(consulta, MiConexion)
            Dim ds As New DataSet
            Dim bs As New System.Windows.Forms.BindingSource
            Dim cb As New System.Data.OleDb.OleDbCommandBuilder(da)
            MiConexion.Open()
            Try
                da.Fill(ds)

                ' Only the first table the query produced is returned; errors are logged under
                ' "ExecuteToDataTable", as in the DBF reader.
                RetVal = ds.Tables(0)
            Finally
                MiConexion.Close()
            End Try

        Catch ex As Exception
            CargarError(ex, "CSistema", "ExecuteToDataTable", "", consulta, True)
            RetVal = Nothing
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Loads a UTF-8, tab-delimited file whose first line holds the column names; every column is a
    ''' string column. For example, "Codigo&lt;tab&gt;Precio" followed by "7&lt;tab&gt;1500" gives
    ''' one row with Codigo "7" and Precio "1500".
    ''' </summary>
    Public Function ExecuteToDataTableTXT(ByVal path As String, Optional ByVal vConexion As String = "") As DataTable
        Dim RetVal As DataTable = Nothing
        Try

            If vConexion = "" Then
                vConexion = VGCadenaConexion
            End If

            Dim dt As New DataTable
            Dim reader As IO.StreamReader = New IO.StreamReader(path, System.Text.Encoding.UTF8)
            Dim strline As String
            Dim delimitador As String = vbTab
            Dim EsCabecera As Boolean = True

            Try
                Do
                    strline = reader.ReadLine()
                    If strline Is Nothing Then
                        Exit Do
                    End If
                    Dim vec() As String = Split(strline, delimitador)

                    If EsCabecera = True Then
                        For i As Integer = 0 To vec.GetLength(0) - 1
                            ' A repeated header name makes Columns.Add throw, and the whole load
                            ' then returns Nothing.
                            dt.Columns.Add(vec(i).ToString)
                        Next
                        EsCabecera = False
                    Else
                        Dim dr As DataRow = dt.NewRow
                        ' A data line with fewer fields than headers leaves the remaining columns
                        ' DBNull. A line with more fields throws on the first index past the last
                        ' column, and the load returns Nothing.
                        For i As Integer = 0 To vec.GetLength(0) - 1
                            dr(i) = vec(i).ToString
                        Next
                        dt.Rows.Add(dr)
                    End If


                Loop
            Finally
                ' Closes the file whether reading finished or threw, before the outer Catch logs
                ' the error.
                reader.Close()
            End Try
            RetVal = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "ExecuteToDataTableTXT", "", path, True)
            RetVal = Nothing
        End Try

        Return RetVal
    End Function

    ''' <summary>
    ''' Writes a table in the same tab-delimited layout that ExecuteToDataTableTXT reads: a header
    ''' line of column names, then one line per row. Values are written with ToString, so DBNull
    ''' becomes an empty field. Errors are shown in a message box rather than logged.
    ''' </summary>
    Public Function DataTableToTXT(ByVal vdt As DataTable, ByVal Path As String) As Boolean
        Dim RetVal As Boolean = False
        ' An existing file is deleted first. If it is locked, the user is told and nothing is
        ' written, so the append mode below always starts on an empty file.
        If File.Exists(Path) Then
            Try
                File.Delete(Path)
            Catch ex As Exception
                MessageBox.Show("El archivo no se puede reemplazar! Probablemente este abierto con algun programa. Cierrelo y vuelva a intentarlo o genere con un nuevo archivo.", "Error", MessageBoxButtons.OK)
                Return False
            End Try
        End If

        ' Encoding.Unicode writes UTF-16 little-endian with a byte-order mark.
        Dim sw As StreamWriter = New StreamWriter(Path, True, System.Text.Encoding.Unicode)

        Try

            Dim vLinea As String = ""
            For i As Integer = 0 To vdt.Columns.Count - 1
                If i = vdt.Columns.Count - 1 Then
                    vLinea = vLinea & vdt.Columns(i).ColumnName
                Else
                    vLinea = vLinea & vdt.Columns(i).ColumnName & vbTab
                End If
            Next
            sw.WriteLine(vLinea)
            For Each r As DataRow In vdt.Rows
                vLinea = ""
                For i As Integer = 0 To vdt.Columns.Count - 1

                    If i = vdt.Columns.Count - 1 Then
                        vLinea = vLinea & r(i).ToString
                    Else
                        vLinea = vLinea & r(i).ToString & vbTab
                    End If


                Next
                sw.WriteLine(vLinea)
            Next

            sw.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sw.Close()
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Keeps an imported product in the generic product base (VGCadenaConexionGenerico): the row
    ''' of that barcode is replaced by this description, tax and price. False when the base can't
    ''' be reached; the error goes to the error log without a message, so an import goes on.
    ''' </summary>
    Public Function ProcesarBaseGenerica(ByVal CodigoBarra As String, ByVal Descripcion As String, ByVal Impuesto As String, ByVal Precio As Decimal) As Boolean
        ' Both statements run as one batch on one command, so the parameters are bound once and
        ' shared. A barcode that is not yet stored simply makes the Delete affect nothing before
        ' the Insert.
        Dim SQL As String = "Delete From Producto Where CodigoBarra=@CodigoBarra; Insert Into Producto(CodigoBarra, Descripcion, Impuesto, Precio) Values(@CodigoBarra, @Descripcion, @Impuesto, @Precio)"
        Try
            Using cn As New SqlConnection(VGCadenaConexionGenerico), cmd As New SqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@CodigoBarra", CodigoBarra)
                cmd.Parameters.AddWithValue("@Descripcion", Descripcion)
                cmd.Parameters.AddWithValue("@Impuesto", Impuesto)
                cmd.Parameters.AddWithValue("@Precio", Precio)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            ' Only the statement text is logged, not the parameter values; False is passed so no
            ' message box interrupts the caller.
            CargarError(ex, "CSistema", "ProcesarBaseGenerica", "", SQL, False)
            Return False
        End Try
        Return True
    End Function
#End Region

#Region "DATA READER"


    ''' <summary>
    ''' Returns an open reader over the query, or Nothing after a logged error. The caller owns the
    ''' reader and must close it to release the connection.
    ''' </summary>
    Public Function ExecuteReader(ByVal consulta As String, Optional ByVal vConexion As String = "") As SqlDataReader
        Dim RetVal As SqlDataReader = Nothing
        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If

        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader
        Dim cn As SqlClient.SqlConnection
        Dim cs As ConnectionState


        cmd = New SqlClient.SqlCommand
        cn = New SqlClient.SqlConnection(vConexion)
        cs = cn.State
        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            cmd.Connection = cn
            cmd.CommandText = consulta
            ' The connection stays open for the caller to read; closing the reader closes it.
            dr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            RetVal = dr
        Catch ex As Exception
            CargarError(ex, "CSistema", "ExecuteReader", "", consulta, True)
        Finally
            ' The connection is closed here only when no reader was produced; once a reader
            ' exists, closing is left to the caller.
            If cs = ConnectionState.Closed And RetVal Is Nothing Then
                cn.Close()
            End If
        End Try

        Return RetVal
    End Function

#End Region

#Region "EXECUTE NON QUERY"

    ''' <summary>
    ''' Returns the first column of the first row, Nothing when the query yields no rows or fails,
    ''' and DBNull.Value when that column is NULL.
    ''' </summary>
    Public Function ExecuteScalar(ByVal Consulta As String, _
                              Optional ByVal vConexion As String = "", _
                              Optional ByVal Timeout As Integer = 10, _
                              Optional ByVal MostrarError As Boolean = True, _
                              Optional ByVal RegistrarConsultaEnError As Boolean = True) As Object
        Dim RetVal As Object = Nothing
        Dim cs As String = Nothing
        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If

        cs = vConexion
        ' The case-sensitive check leaves any existing "Timeout" setting alone, so "Connect
        ' Timeout=15" is kept. Otherwise "Server=s;Database=d" becomes
        ' "Server=s;Database=d;Connection Timeout=10". This limits how long connecting may take,
        ' not how long the command may run.
        If cs.Contains("Timeout") = False Then
            cs = cs & ";Connection Timeout=" & Timeout.ToString
        End If

        Dim cn As New SqlClient.SqlConnection(cs)
        Dim cmd As New SqlClient.SqlCommand(Consulta, cn)
        Dim cs2 As ConnectionState = cn.State
        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            Dim x As Object = cmd.ExecuteScalar()
            RetVal = x
        Catch ex As Exception
            If RegistrarConsultaEnError = False Then
                Consulta = ""
            End If
            CargarError(ex, "CSistema", "ExecuteScalar", "", Consulta, MostrarError)
        Finally
            If cs2 = ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        Return RetVal
    End Function

    ''' <summary>
    ''' Returns the affected-row count, or 0 after a logged error, so a failure cannot be told apart
    ''' from a statement that changed nothing.
    ''' </summary>
    Public Function ExecuteNonQuery(ByVal Consulta As String, _
                              Optional ByVal vConexion As String = "", _
                              Optional ByVal Timeout As Integer = 10, _
                              Optional ByVal MostrarError As Boolean = True) As Integer
        Dim RetVal As Integer = 0
        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If
        Dim cn As New SqlClient.SqlConnection(vConexion)
        Dim cmd As New SqlClient.SqlCommand(Consulta, cn)
        Dim cs As ConnectionState = cn.State
        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            Dim x As Integer = cmd.ExecuteNonQuery()
            RetVal = x
        Catch ex As Exception
            CargarError(ex, "CSistema", "ExecuteNonQuery", "", Consulta, MostrarError)
        Finally
            If cs = ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        Return RetVal
    End Function

#End Region


#Region "INSERT SQL"

    ''' <summary>
    ''' Builds an INSERT from a table holding one row per field, with a Campo column for the field
    ''' name and a Valor column for its value; the result needs at least one row. The rows (Nombre,
    ''' O'Brien) and (Edad, 30) into Cliente give "INSERT INTO Cliente(Nombre,Edad)
    ''' VALUES('O''Brien','30')".
    ''' </summary>
    Public Function InsertSQL(ByVal dt As DataTable, ByVal tabla As String) As String
        Dim consulta As String = "INSERT INTO " & tabla
        Dim Campos As String = ""
        Dim Valores As String = ""

        For Each fila As DataRow In dt.Rows
            If Campos = "" Then
                Campos = "(" & fila("Campo")
            Else
                Campos = Campos & "," & fila("Campo")
            End If
        Next
        Campos = Campos & ")"

        ' The second pass walks the rows in the same order as the first, so each value lines up
        ' with its field. Every value is written as a quoted literal, which leaves numeric columns
        ' to the server's conversion of the text.
        For Each fila As DataRow In dt.Rows
            If Valores = "" Then
                Valores = " VALUES('" & LiteralSQL(fila("Valor")) & "'"
            Else
                Valores = Valores & ",'" & LiteralSQL(fila("Valor")) & "'"
            End If
        Next
        Valores = Valores & ")"
        consulta = consulta & Campos & Valores

        Return consulta

    End Function


#End Region




#Region "FUNCIONES"

    ''' <summary>
    ''' Opens a connection from the given string and closes it again. It returns True when the open
    ''' succeeded, and then clears every connection pool in the process, so pooled connections are
    ''' rebuilt on next use.
    ''' </summary>
    Public Function CerrarConexion(Optional ByVal vConexion As String = "") As Boolean
        Dim retval As Boolean = False
        If vConexion = "" Then
            vConexion = VGCadenaConexion
        End If

        Dim cn As New SqlClient.SqlConnection(vConexion)
        Dim cs As ConnectionState = cn.State

        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            retval = True
        Catch ex As Exception
            CargarError(ex, "CSistema", "CerrarConexion", "", "", True)
        Finally
            If cs = ConnectionState.Closed Then
                cn.Close()
            End If
            SqlConnection.ClearAllPools()
        End Try
        Return retval
    End Function

    Public Function SPToString(ByVal parametros() As SqlParameter, ByVal StoreProcedure As String, Optional ByVal DeclararVariablesSalida As Boolean = True) As String
        Dim Entrada As String
        Dim Salida As String
        Dim Declaracion As String = ""
        Entrada = ""
        Salida = ""

        If DeclararVariablesSalida Then
            For i As Integer = 0 To parametros.GetLength(0) - 1
                If parametros(i).Direction = ParameterDirection.Output Then
                    If Declaracion = "" Then
                        Declaracion = "Declare " & parametros(i).ParameterName & " " & parametros(i).SqlDbType.ToString
                    Else
                        Declaracion = Declaracion & ", " & parametros(i).ParameterName & " " & parametros(i).SqlDbType.ToString
                    End If
                End If
            Next
        End If

        For i As Integer = 0 To parametros.GetLength(0) - 1
            If parametros(i).Direction = ParameterDirection.Input Then
                If Entrada = "" Then
                    Entrada = " " & parametros(i).ParameterName & " = '" & LiteralSQL(parametros(i).Value) & "'"
                Else
                    Entrada = Entrada & ", " & parametros(i).ParameterName & " = '" & LiteralSQL(parametros(i).Value) & "'"
                End If
            End If
        Next

        For i As Integer = 0 To parametros.GetLength(0) - 1
            If parametros(i).Direction = ParameterDirection.Output Then
                If Salida = "" Then
                    Salida = ", " & parametros(i).ParameterName & " = " & parametros(i).ParameterName
                Else
                    Salida = Salida & ", " & parametros(i).ParameterName & " = " & parametros(i).ParameterName
                End If
            End If
        Next

        Return Declaracion & " Execute " & StoreProcedure & " " & Entrada & " " & Salida
    End Function

    ''' <summary>
    ''' Turns a value into text with each single quote doubled, so "O'Brien" becomes "O''Brien" and
    ''' can sit inside quotes; Nothing becomes an empty string.
    ''' </summary>
    Private Function LiteralSQL(ByVal Valor As Object) As String
        Dim Texto As String = "" & Valor
        Return Texto.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Builds one parameter, or returns Nothing when Valor is Nothing, so callers must check before
    ''' adding it. The value is always stored as a String and converted to TipoDato when the command
    ''' runs. A Tamaño of 0 or less leaves Size unset.
    ''' </summary>
    Public Function SetSQLParameter(ByVal NombreParametro As String, _
                                    Optional ByVal Valor As String = Nothing, _
                                    Optional ByVal Tipo As ParameterDirection = ParameterDirection.Input, _
                                    Optional ByVal Tamaño As Integer = 0, _
                                    Optional ByVal TipoDato As SqlDbType = SqlDbType.VarChar) As SqlParameter
        Dim Parametro As SqlParameter
        Dim RetVal As SqlParameter = Nothing
        If Valor Is Nothing = False Then
            Parametro = New SqlParameter
            Parametro.ParameterName = NombreParametro
            Parametro.Value = Valor
            Parametro.Direction = Tipo
            Parametro.SqlDbType = TipoDato
            If Tamaño > 0 Then
                Parametro.Size = Tamaño
            End If
            RetVal = Parametro
        End If
        Return RetVal
    End Function

#End Region

End Class
