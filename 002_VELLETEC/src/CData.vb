' CData keeps an in-memory cache of database tables in the shared DataSet vgData. Inicializar
' clears that cache and reads the list of tables to download from TablasPrincipales into dtTablas.
' CargarTablas then walks the list and fills each table into vgData, either by a plain SELECT or
' by running a stored procedure, updating ObjetoActual and Index and raising events so a caller
' can show progress. The other methods read from the cache, loading a table on first use, and keep
' cached rows in step with the database after inserts, edits and deletions made by ID or by filter
' condition. Inicializar has to run before CargarTablas, because CargarTablas does nothing while
' dtTablas is Nothing.
Imports System.Data.SqlClient


Public Class CData

#Region "EVENTOS"

    ''' <summary>
    ''' DescargandoDato is raised just before each table is fetched, after ObjetoActual has been
    ''' updated, so a handler can read that text; ErrorEnDescarga carries the failure message and
    ''' Inicializado carries a status text.
    ''' </summary>
    Event DescargandoDato(ByVal sender As Object, ByVal e As System.EventArgs)
    Event ErrorEnDescarga(ByVal sender As Object, ByVal e As System.EventArgs, ByVal Mensaje As String)
    Event DescargaTotal(ByVal sender As Object, ByVal e As System.EventArgs)
    Event Inicializado(ByVal sender As Object, ByVal e As System.EventArgs, ByVal Mensaje As String)

#End Region

#Region "INICIALIZAR"

    Private CSistema As New CSistema


    ''' <summary>
    ''' Sets Objetos to the number of listed tables so a progress display can compare Index against
    ''' it, then blocks the calling thread for one second after raising Inicializado.
    ''' </summary>
    Public Sub Inicializar()

        EliminarDAtos()
        CargarTabla()
        Objetos = dtTablas.Rows.Count
        RaiseEvent Inicializado(New Object, New System.EventArgs, "Conectado...")
        System.Threading.Thread.Sleep(1000)

    End Sub

    Private Sub CargarTabla()

        ' Each row of this list is read by CargarTablas through its Tabla, NombreTabla,
        ' Descripcion, OrderBy and Sp columns.
        dtTablas = CSistema.ExecuteToDataTable("Select * From TablasPrincipales Order By Descripcion", "", 30, True, True, True).Copy

    End Sub

    ''' <summary>
    ''' After the clear, GetTable and CreateTable find no cached table and query the database again.
    ''' </summary>
    Public Sub EliminarDAtos()

        '''' Elimina la estructura
        vgData.Tables.Clear()

    End Sub

#End Region

#Region "CARGAR TABLAS"

    Public Sub CargarTablas()

        If dtTablas Is Nothing Then Exit Sub
        Dim SQL As String
        Dim Adp As SqlDataAdapter
        Dim OrderBy As String

        For Each oRow As DataRow In dtTablas.Rows
            Dim Tabla As String = oRow("Tabla").ToString

            ' An empty OrderBy adds no clause; a value of "Descripcion" becomes " Order By
            ' Descripcion".
            OrderBy = oRow("OrderBy").ToString
            If OrderBy <> "" Then
                OrderBy = " Order By " & OrderBy
            End If
                ObjetoActual = "Descargando " & oRow("Descripcion").ToString & "..."
                RaiseEvent DescargandoDato(New Object, New System.EventArgs)
                SQL = ""

                ' When Sp is false a SELECT is built; when it is true, Tabla is run as a stored
                ' procedure that receives the vgIDUsuario, vgIDSucursal, vgIDDeposito and
                ' vgIDTerminal values as named parameters.
                If CBool(oRow("Sp")) = False Then
                    SQL = "Select * From " & Tabla & " " & OrderBy
                Else
                    SQL = "Exec " & Tabla & " @IDUsuario = " & vgIDUsuario & ", @IDSucursal = " & vgIDSucursal & ", @IDDeposito = " & vgIDDeposito & ", @IDTerminal = " & vgIDTerminal & " "
                End If


                Adp = New SqlDataAdapter(SQL, VGCadenaConexion)

                Try
                    ' The result is cached under NombreTabla, not Tabla, so the name used in
                    ' vgData can differ from the source object.
                    Adp.Fill(vgData, oRow("NombreTabla").ToString)
                Catch ex As Exception
                    ' A failed table shows a message, raises ErrorEnDescarga and pauses two
                    ' seconds, then the loop goes on with the next table.
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    RaiseEvent ErrorEnDescarga(New Object, New System.EventArgs, "Error: " & ex.Message)
                    System.Threading.Thread.Sleep(2000)
                End Try

                ' Index also counts tables whose download failed.
                Index = Index + 1
            
        Next

    End Sub

#End Region

#Region "FUNCIONES COMUNES"

    ''' <summary>
    ''' Without a filter the cached table itself is returned, so changes to it show in vgData; with
    ''' a filter a new table comes back from CSistema.FiltrarDataTable. A table missing from the
    ''' cache is first loaded with a 10-second timeout. If the result is still Nothing, a filtered
    ''' call queries the database directly for the matching rows.
    ''' </summary>
    Public Function GetTable(ByVal Tabla As String, Optional ByVal Filtro As String = "") As DataTable

        Dim dt As DataTable = Nothing

        Try
            If vgData.Tables(Tabla) Is Nothing = True Then
                dt = CreateTable(Tabla, "Select * From " & Tabla, 10)
            End If

            If Filtro = "" = True Then
                dt = vgData.Tables(Tabla)
            Else
                dt = CSistema.FiltrarDataTable(vgData.Tables(Tabla), Filtro)
            End If

            If dt Is Nothing = True Then
                If Filtro = "" = True Then
                    dt = CreateTable(Tabla, "Select * From " & Tabla, 10)
                Else
                    dt = CSistema.ExecuteToDataTable("Select * From " & Tabla & " Where " & Filtro, "", 10, True, True, True)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Clone copies the columns and constraints but no rows. When the table is not cached yet, the
    ''' full result of SQL is also kept in vgData under Tabla, so a later GetTable returns those
    ''' rows. On failure the method returns Nothing.
    ''' </summary>
    Public Function GetStructure(ByVal Tabla As String, ByVal SQL As String) As DataTable

        Dim RetornoDt As DataTable = Nothing

        '' Si ya hay una tabla con ese nombre.
        If vgData.Tables.IndexOf(Tabla) >= 0 Then
            RetornoDt = vgData.Tables(Tabla).Clone

        Else
            Dim Adp As New SqlDataAdapter(SQL, VGCadenaConexion)

            Try
                '' Si no hay tabla con ese nombre, hacemos una consulta para traer una ficha.
                Adp.Fill(vgData, Tabla)
                RetornoDt = vgData.Tables(Tabla).Clone

            Catch e As Exception
                MessageBox.Show(e.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


        End If

        Return RetornoDt

    End Function

    ''' <summary>
    ''' An already cached table is returned as it is, even when SQL differs from the query that
    ''' filled it. Errors are not caught here and reach the caller.
    ''' </summary>
    Public Function CreateTable(ByVal Tabla As String, ByVal SQL As String, Optional ByVal Timeout As Integer = 30) As DataTable

        Dim RetornoDt As DataTable = Nothing

        '' Si ya hay una tabla con ese nombre.
        If vgData.Tables.IndexOf(Tabla) >= 0 Then
            RetornoDt = vgData.Tables(Tabla)
        Else

            Dim Adp As New SqlDataAdapter(SQL, VGCadenaConexion)
            '' Tiempo
            Adp.SelectCommand.CommandTimeout = Timeout
            Adp.Fill(vgData, Tabla)
            RetornoDt = vgData.Tables(Tabla)

        End If

        Return RetornoDt

    End Function

    ''' <summary>
    ''' The old table is dropped before the refill, so a reference a caller still holds no longer
    ''' belongs to vgData. Without SQL the whole table is read.
    ''' </summary>
    Public Sub ResetTable(ByVal Tabla As String, Optional ByVal SQL As String = "")

        If Tabla = "" = True Then Exit Sub

        '' Si ya hay una tabla con ese nombre.
        If vgData.Tables.IndexOf(Tabla) >= 0 Then
            vgData.Tables.Remove(Tabla)
        End If

        If SQL = "" = True Then SQL = "Select * From " & Tabla

        Dim Adp As New SqlDataAdapter(SQL, VGCadenaConexion)

        Adp.Fill(vgData, Tabla)

    End Sub

    ''' <summary>
    ''' Because dt is ByRef, the caller's variable is replaced by a new sorted copy. For example,
    ''' OrderBy "Descripcion" with Asc False sorts by "Descripcion DESC ". A Nothing table or an
    ''' empty OrderBy leaves the variable as it was.
    ''' </summary>
    Public Sub OrderDataTable(ByRef dt As DataTable, ByVal OrderBy As String, Optional ByVal Asc As Boolean = True)

        If dt Is Nothing = True Then Exit Sub
        If OrderBy = "" = True Then Exit Sub
        Dim Orden As String
        If Asc = True Then
            Orden = " ASC "
        Else
            Orden = " DESC "
        End If

        Dim dv As DataView = dt.DefaultView
        dv.Sort = OrderBy & Orden
        dt = dv.ToTable.Copy

    End Sub

    ''' <summary>
    ''' Copies only the columns that the cached table has, so every one of them must exist in the
    ''' database row. When no row has that ID, Rows(0) throws and the message box is shown. Nothing
    ''' here prevents adding the same ID twice, which is why Actualizar removes the row first.
    ''' </summary>
    Public Sub Insertar(ByVal ID As Integer, ByVal Tabla As String)

        Dim row As DataRow
        Try
            Dim oRow As DataRow = CSistema.ExecuteToDataTable("Select * From " & Tabla & " Where ID = " & ID, "", 10, True, True, True).Rows(0)
            If oRow Is Nothing = True Then Exit Sub

            row = vgData.Tables(Tabla).NewRow

            For i As Integer = 0 To vgData.Tables(Tabla).Columns.Count - 1
                Dim ColumnName As String
                ColumnName = vgData.Tables(Tabla).Columns(i).ColumnName
                row(ColumnName) = oRow(ColumnName)
            Next

            vgData.Tables(Tabla).Rows.Add(row)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al insertar producto. Contacte con el administrador", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub InsertarFiltro(ByVal Condicion As String, ByVal Tabla As String)

        Dim row As DataRow
        ' Agregadas records every row added in this call so that, on failure, they can be removed
        ' and the cached table is left as it was before.
        Dim Agregadas As New System.Collections.Generic.List(Of DataRow)
        Try

            For Each oRow As DataRow In CSistema.ExecuteToDataTable("Select * From " & Tabla & " Where " & Condicion, "", 30, True, True, True).Rows

                row = vgData.Tables(Tabla).NewRow

                For i As Integer = 0 To vgData.Tables(Tabla).Columns.Count - 1
                    Dim ColumnName As String
                    ColumnName = vgData.Tables(Tabla).Columns(i).ColumnName
                    row(ColumnName) = oRow(ColumnName)
                Next

                vgData.Tables(Tabla).Rows.Add(row)
                Agregadas.Add(row)

            Next


        Catch ex As Exception
            For Each r As DataRow In Agregadas
                vgData.Tables(Tabla).Rows.Remove(r)
            Next
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The edited row is removed and added again, so it ends up at the end of the table's row
    ''' collection.
    ''' </summary>
    Public Sub Actualizar(ByVal ID As Integer, ByVal Tabla As String)

        Eliminar(ID, Tabla)
        Insertar(ID, Tabla)

    End Sub

    ''' <summary>
    ''' Condicion serves both as a DataTable.Select filter and as an SQL WHERE clause, so it must be
    ''' valid in both syntaxes. Copying ItemArray needs the database columns to match the cached
    ''' table in count and order.
    ''' </summary>
    Public Sub Actualizar(ByVal Condicion As String, ByVal Tabla As String)

        For Each oRow As DataRow In vgData.Tables(Tabla).Select(Condicion)
            vgData.Tables(Tabla).Rows.Remove(oRow)
        Next
        For Each oRow As DataRow In CSistema.ExecuteToDataTable("Select * From " & Tabla & " Where " & Condicion & " ", "", 30, True, True, True).Rows
            Dim oNewRow As DataRow = vgData.Tables(Tabla).NewRow
            oNewRow.ItemArray = oRow.ItemArray
            vgData.Tables(Tabla).Rows.Add(oNewRow)
        Next

    End Sub

    Public Sub Eliminar(ByVal ID As Integer, ByVal Tabla As String)

        ' Select returns an array, so removing rows inside the loop does not disturb the
        ' iteration; an ID with no rows leaves the table unchanged.
        For Each oRow As DataRow In vgData.Tables(Tabla).Select(" ID = " & ID)
            vgData.Tables(Tabla).Rows.Remove(oRow)
        Next

    End Sub

    Public Sub EliminarFiltro(ByVal Condicion As String, ByVal Tabla As String)

        Try

            
            For Each oRow As DataRow In vgData.Tables(Tabla).Select(Condicion)
                vgData.Tables(Tabla).Rows.Remove(oRow)
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works on any DataTable passed in. The matching rows are first gathered into an array that
    ''' grows by one slot for each match, and are removed afterwards.
    ''' </summary>
    Public Sub EliminarRegistros(ByVal Condicion As String, ByVal Tabla As DataTable)

        Try
            Dim dRows() As DataRow = {}
            For Each oRow As DataRow In Tabla.Select(Condicion)
                ReDim Preserve dRows(dRows.Length)
                dRows(dRows.Length - 1) = oRow
            Next


            For i As Integer = 0 To dRows.Length - 1
                Tabla.Rows.Remove(dRows(i))
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Only Nuevo, Modificacion and Baja change the cache; every other operation leaves it as it
    ''' is.
    ''' </summary>
    Public Sub ActualizarRegistroABM(ByVal Operacion As CSistema.NUMOperacionesABM, ByVal ID As Integer, ByVal Tabla As String)

        Select Case Operacion

            Case CSistema.NUMOperacionesABM.Nuevo

                Insertar(ID, Tabla)

            Case CSistema.NUMOperacionesABM.Modificacion

                Eliminar(ID, Tabla)
                Insertar(ID, Tabla)

            Case CSistema.NUMOperacionesABM.Baja

                Eliminar(ID, Tabla)

            Case CSistema.NUMOperacionesABM.Consulta
            Case CSistema.NUMOperacionesABM.Cualquiera
            Case CSistema.NUMOperacionesABM.Ninguno
            Case CSistema.NUMOperacionesABM.Imprimir


        End Select

    End Sub

    ''' <summary>
    ''' Returns a new table holding the rows that pass RowFilter. For a Nothing table, or for an
    ''' invalid filter, the error is logged through CargarError and the function returns Nothing.
    ''' </summary>
    Public Function FiltrarDataTable(ByVal dt As DataTable, ByVal Where As String) As DataTable

        Dim RetornoDt As DataTable = Nothing

        If dt Is Nothing = True Then
            RetornoDt = Nothing
        Else
            Try
                Dim vw As DataView = New DataView(dt)
                vw.RowFilter = Where
                RetornoDt = vw.ToTable
                Return RetornoDt
            Catch ex As Exception
                CSistema.CargarError(ex, "CSistema", "FiltrarDataTable", "", dt.TableName, True)
            End Try

        End If

    End Function

    ''' <summary>
    ''' When no row matches, the result is a new detached row with the table's columns and default
    ''' values, not Nothing. For example, "ID = 5" with no match returns an empty row. Nothing comes
    ''' back only when the table cannot be loaded or an error occurs.
    ''' </summary>
    Public Function GetRow(ByVal Consulta As String, ByVal Tabla As String) As DataRow

        Dim oDataRow As DataRow = Nothing

        Try

            If vgData.Tables.IndexOf(Tabla) < 0 Then
                GetTable(Tabla)
                If vgData.Tables.IndexOf(Tabla) < 0 Then
                    oDataRow = Nothing
                    Exit Try
                End If

            End If

            oDataRow = GetTable(Tabla).NewRow
            Dim dRows() As DataRow = GetTable(Tabla).Select(Consulta)

            For Each oRow As DataRow In dRows
                oDataRow = oRow
                Exit For
            Next

        Catch ex As Exception
            oDataRow = Nothing
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return oDataRow

    End Function

    ''' <summary>
    ''' Same lookup against a given table. Exceptions are swallowed without a message, so an invalid
    ''' Consulta returns the detached row made just before Select.
    ''' </summary>
    Public Function GetRow(ByVal Consulta As String, ByVal Tabla As DataTable) As DataRow

        Dim oDataRow As DataRow = Nothing

        Try

            If Tabla Is Nothing Then Exit Try

            oDataRow = Tabla.NewRow
            Dim dRows() As DataRow = Tabla.Select(Consulta)

            For Each oRow As DataRow In dRows
                oDataRow = oRow
                Exit For
            Next

        Catch ex As Exception

        End Try

        Return oDataRow

    End Function
#End Region

#Region "PROPIEDADES"

    ''' <summary>
    ''' Objetos holds the number of listed tables, set by Inicializar; together with Index it lets a
    ''' caller show download progress.
    ''' </summary>
    Private ObjetosValue As Integer
    Property Objetos() As Integer
        Get
            Return ObjetosValue
        End Get
        Set(ByVal value As Integer)
            ObjetosValue = value
        End Set
    End Property

    Private ObjetoActualValue As String
    Property ObjetoActual() As String
        Get
            Return ObjetoActualValue
        End Get
        Set(ByVal value As String)
            ObjetoActualValue = value
        End Set
    End Property

    Private IndexValue As Integer
    Property Index() As Integer
        Get
            Return IndexValue
        End Get
        Set(ByVal value As Integer)
            IndexValue = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the list loaded from TablasPrincipales that drives CargarTablas; it stays Nothing
    ''' until Inicializar runs.
    ''' </summary>
    Private dtTablasValue As DataTable
    Property dtTablas() As DataTable
        Get
            Return dtTablasValue
        End Get
        Set(ByVal value As DataTable)
            dtTablasValue = value
        End Set
    End Property

#End Region

End Class
