Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class CSistema
    Inherits VELLETEC.CError

    ''' <summary>
    ''' Carga un combo busco o GridLookup con una consulta sql, que necesariamente las 2 primeras columnas seran las columnas de ValueMember y DisplayMember
    ''' </summary>
    ''' <param name="cbx">Controles Combo LookupEdit</param>
    ''' <param name="consulta">Consulta SQL.</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByRef cbx As DevExpress.XtraEditors.LookUpEdit, ByVal consulta As String, Optional ByVal CadenaConexion As String = "", Optional ByVal ControlarEntidad As Boolean = True)

        Try

            'Validar si el usuario paso una cadena de conexion para ver si la utilizamos o no
            If CadenaConexion <> "" Then
                ' The given string is used for this call only; VGCadenaConexion stays as it is.
                ' Passing one also skips the IDEntidad check.
            Else
                CadenaConexion = VGCadenaConexion
                'Si control entidad esta en TRUE controlamos que haya una condicion que incluye la entidad
                If ControlarEntidad = True Then
                    'Validamos que la consulta tenga el Where que controla la entidad
                    If consulta.Contains("IDEntidad=") = False Then
                        ' This is a plain substring test, so "IDEntidad = 5" with spaces is
                        ' rejected and the combo is left unloaded. The test only runs when no
                        ' connection string is passed.
                        MessageBox.Show("La consulta no esta formulada correctamente! " & consulta)
                        Exit Sub
                    End If
                End If
            End If

            'Creamos un nuevo SqlConnection con la Cadena de Conexion establecida en el proyecto
            Using con As New SqlConnection(CadenaConexion)

                'Creamos un dataAdapter para ejecutar la consulta que llego hasta este metodo
                Using da As New SqlDataAdapter(consulta, con)

                    'Creamos un dataTable para volcar los datos obtenidos por el dataAdapter
                    Dim dt As New DataTable

                    'Ejecutamos el dataAdapter y volcamos los registros en el dataTable
                    da.Fill(dt)

                    'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
                    'es decir cual es la columna pk y cual es la columna que se vera en el combo al desplegarse
                    'en este caso siempre seran la primer columna como pk y la segunda columna como el valor a mostrar
                    cbx.Properties.ValueMember = dt.Columns(0).ToString
                    ' The query needs at least two columns. With only one, this line throws after
                    ' ValueMember has already changed, DataSource stays as before, and the error
                    ' is logged.
                    cbx.Properties.DisplayMember = dt.Columns(1).ToString
                    cbx.Properties.DataSource = dt

                End Using
            End Using


        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToComboBox", "", consulta, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un combo busco o GridLookup con una consulta sql, que necesariamente las 2 primeras columnas seran las columnas de ValueMember y DisplayMember
    ''' </summary>
    ''' <param name="cbx">Controles Combo LookupEdit</param>
    ''' <param name="consulta">Consulta SQL.</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByRef cbx As DevExpress.XtraEditors.SearchLookUpEdit, ByVal consulta As String, Optional ByVal CadenaConexion As String = "")

        Try

            'Validar si el usuario paso una cadena de conexion para ver si la utilizamos o no
            If CadenaConexion = "" Then
                ' Without one, VGCadenaConexion. A given string serves this call only.
                CadenaConexion = VGCadenaConexion
            End If

            'Creamos un nuevo SqlConnection con la Cadena de Conexion establecida en el proyecto
            Using con As New SqlConnection(CadenaConexion)

                'Creamos un dataAdapter para ejecutar la consulta que llego hasta este metodo
                Using da As New SqlDataAdapter(consulta, con)

                    'Creamos un dataTable para volcar los datos obtenidos por el dataAdapter
                    Dim dt As New DataTable

                    'Ejecutamos el dataAdapter y volcamos los registros en el dataTable
                    da.Fill(dt)

                    'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
                    'es decir cual es la columna pk y cual es la columna que se vera en el combo al desplegarse
                    'en este caso siempre seran la primer columna como pk y la segunda columna como el valor a mostrar
                    cbx.Properties.ValueMember = dt.Columns(0).ToString
                    ' The query needs at least two columns. With fewer, this throws after
                    ' ValueMember has already changed, and the error is logged.
                    cbx.Properties.DisplayMember = dt.Columns(1).ToString
                    cbx.Properties.DataSource = dt
                    ' BestFit sizes the popup columns to their contents.
                    cbx.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
                End Using
            End Using

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToComboBox", "", consulta, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un combo online a partir de una consulta. Para especificar cual sera la columna del value y cual se usara como el display
    ''' del combo basta con ubicar en la consulta el campo para el valuemember como la primer columna y en la segunda indicar que usaremos 
    ''' como display. Asi por ej: "select Cod, Nombres from admclientes"
    ''' </summary>
    ''' <param name="cbx">Combobox de DevExpress en el que se cargaran los datos</param>
    ''' <param name="consulta">Sentencia SQL que gobierna el comportamiento del combo.</param>
    ''' <param name="columnaImagen">Si existe alguna columna en la consulta de tipo imagen a partir de donde obtendremos las imagenes, indicar el nombre de la misma</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByRef cbx As DevExpress.XtraEditors.ImageComboBoxEdit, ByVal consulta As String, ByVal columnaImagen As String, Optional ByVal CadenaConexion As String = "")

        Try

            'Validar si el usuario paso una cadena de conexion para ver si la utilizamos o no
            If CadenaConexion = "" Then
                ' Without one, VGCadenaConexion. A given string serves this call only.
                CadenaConexion = VGCadenaConexion
            End If

            'Creamos un nuevo SqlConnection con la Cadena de Conexion establecido en el proyecto
            Using Con As New SqlConnection(CadenaConexion)

                'Creamos un dataAdapter para ejecutar la consulta que llego hasta este metodo
                Using da As New SqlDataAdapter(consulta, Con)

                    'Creamos un dataTable para volcar los datos obtenidos por el dataAdapter
                    Dim dt As New DataTable

                    'Ejecutamos el dataAdapter y volcamos los registros en el dataTable
                    da.Fill(dt)

                    ' A new collection is built on every call and replaces the combo's previous
                    ' SmallImages.
                    Dim imgCollecIconos As New ImageCollection

                    'Limpiar el image combobox antes de empezar
                    cbx.Properties.Items.Clear()

                    'Se realizan cambios para cargar imagenes tipo Binary(16) desde la BD

                    ' declaración de variables necesarios
                    Dim KeysImagenesInsertados As New Dictionary(Of Object, Integer)
                    Dim contadorImagen As Integer = 0

                    For Each row As DataRow In dt.Rows

                        ' obtencion de atributos comunes de la fila de datos
                        Dim KeyImage As Object = row(0) ' valor del campo clave
                        Dim Descripcion As String = row(1).ToString() ' texto a mostrar

                        ' obtener los datos del campo de imagen(en muchos casos vendría como un array de bytes)
                        Dim imageData As Byte() = TryCast(row(columnaImagen), Byte())
                        ' TryCast gives Nothing for DBNull or a column that is not binary, so
                        ' those rows are still added but have no image. A columnaImagen that is
                        ' not in the query throws, and the error is logged.
                        Dim imageIndex As Integer = -1

                        ' si hay datos de imagen los convertimos a imagen e insertamos en el ImageCollection
                        If imageData IsNot Nothing AndAlso imageData.Length > 0 Then
                            Using ms As New MemoryStream(imageData)
                                imgCollecIconos.Images.Add(Image.FromStream(ms))
                                ' The index is the image's position in imgCollecIconos, because
                                ' the counter only grows when an image is added. Rows A (image), B
                                ' (none) and C (image) get 0, -1 and 1, and -1 shows no image.
                                imageIndex = contadorImagen
                                contadorImagen += 1
                            End Using
                        End If

                        If imageIndex >= 0 Then
                            KeysImagenesInsertados(KeyImage) = imageIndex
                        End If

                        ' creamos un ImageComboBoxItem e insertamos en la colección
                        Dim cbi As New DevExpress.XtraEditors.Controls.ImageComboBoxItem(Descripcion, KeyImage, If(imageIndex >= 0, imageIndex, -1))

                        ' The item's value is the first column, so EditValue holds that key.
                        cbx.Properties.Items.Add(cbi)

                    Next
                    ' asignacion a la propiedad SmallImages del control ImageCollection generado
                    cbx.Properties.SmallImages = imgCollecIconos
                End Using
            End Using

        Catch ex As Exception
            ' Errors from this overload are logged under this name, not SqlToComboBox.
            CargarError(ex, "CSistema", "SqlToImageComboBox_FromBinary", "", consulta, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un combobox online a partir de una consulta. Para especificar cual sera la columna del value y cual se usara como el display
    ''' del combo basta con ubicar en la consulta el campo para el valuemember como la primer columna y en la segunda indicar que usaremos 
    ''' como display. Asi por ej: "select Cod, Nombres from admclientes"
    ''' </summary>
    ''' <param name="cbx">Combobox de DevExpress en el que se cargaran los datos</param>
    ''' <param name="consulta">Sentencia SQL que gobierna el comportamiento del combo.</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByVal cbx As DataGridViewComboBoxColumn, ByVal consulta As String)

        ' This overload has no connection string parameter and always uses VGCadenaConexion. Fill
        ' opens the closed connection and closes it again by itself.
        Try

            'Creamos un nuevo SqlConnection con la Cadena de Conexion establecido en el fichero de configuracion
            Dim Con As New SqlConnection(VGCadenaConexion)

            'Creamos un dataAdapter para ejecutar la consulta que llego hasta este metodo
            Dim da As New SqlDataAdapter(consulta, Con)

            'Creamos un dataTable para volcar los datos obtenidos por el dataAdapter
            Dim dt As New DataTable

            'Ejecutamos el dataAdapter y volcamos los registros en el dataTable
            da.Fill(dt)

            'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
            'es decir cual es la columna pk y cual es la columna que se vera en el combo al desplegarse
            'en este caso siempre seran la primer columna como pk y la segunda columna como el valor a mostrar
            cbx.ValueMember = dt.Columns(0).ToString
            ' The query needs at least two columns. Column 0 becomes the value and column 1 the
            ' text shown.
            cbx.DisplayMember = dt.Columns(1).ToString
            cbx.DataSource = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToComboBox", "", consulta, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un ComboBox desde un dataTable
    ''' </summary>
    ''' <param name="cbx">Nombre del control Combobox</param>
    ''' <param name="dt">Funcion ExecutarDatatable la cual retornara un DT con las tablas necesarias.</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByVal cbx As ComboBox, ByVal dt As DataTable)

        Try
            'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
            'es decir cual es la columna pk y cual es la columna que se vera en el combo al desplegarse
            'en este caso siempre seran la primer columna como pk y la segunda columna como el valor a mostrar
            cbx.ValueMember = dt.Columns(0).ToString
            cbx.DisplayMember = dt.Columns(1).ToString
            cbx.DataSource = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToComboBox", "", dt.TableName, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un ComboBox desde un dataTable de prueba. Se envia la tabla en si con sus columnas necesarias.
    ''' </summary>
    ''' <param name="cbx">Nombre del control Combobox</param>
    ''' <param name="dt">Tabla cargada con informaciones establecidas para cada Comboboxn en particular.</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByVal cbx As ComboBox, ByVal dt As DataTable, ByVal ColumnValue As String, ByVal ColumnDisplay As String)

        Try

            'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
            cbx.ValueMember = dt.Columns(ColumnValue).ToString
            cbx.DisplayMember = dt.Columns(ColumnDisplay).ToString
            cbx.DataSource = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToComboBox", "", dt.TableName, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un LookupTable desde un dataTable correspondiente a una tabla llamada en el Data.Set esquema. Esta para Libreria DevX
    ''' </summary>
    ''' <param name="cbx">Nombre del control LookupTable de la libreria DevX.</param>
    ''' <param name="dt">Tabla cargada con informaciones establecidas para cada Lookup en particular, correspondiente al esquema del Data.Set</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal dt As DataTable, ByVal ColumnValue As String, ByVal ColumnDisplay As String)

        'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
        cbx.Properties.ValueMember = ColumnValue.ToString
        cbx.Properties.DisplayMember = ColumnDisplay.ToString
        ' This overload has no Try, so binding errors such as an unknown column name reach the
        ' caller.
        cbx.Properties.DataSource = dt

    End Sub

    ''' <summary>
    ''' Carga un ComboColumn de un DatagridView, desde un dataTable correspondiente a una tabla llamada en el Data.Set esquema.
    ''' </summary>
    ''' <param name="cbx">Nombre del control Combobox del la Columna del DataGridView.</param>
    ''' <param name="dt">Tabla cargada con informaciones establecidas para cada Lookup en particular, correspondiente al esquema del Data.Set</param>
    ''' <remarks></remarks>
    Public Sub SqlToComboBox(ByVal cbx As DataGridViewComboBoxColumn, ByVal dt As DataTable, ByVal ColumnValue As String, ByVal ColumnDisplay As String)

        Try

            'Cargamos el combo con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
            cbx.ValueMember = dt.Columns(ColumnValue).ToString
            cbx.DisplayMember = dt.Columns(ColumnDisplay).ToString
            cbx.DataSource = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToComboBox", "", dt.TableName, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un ListBox desde un dataTable correspondiente a una tabla llamada en el Data.Set esquema.
    ''' </summary>
    ''' <param name="lbx">Nombre del control ListBox.</param>
    ''' <param name="dt">Tabla cargada con informaciones establecidas para cada Lookup en particular, correspondiente al esquema del Data.Set</param>
    ''' <remarks></remarks>
    Public Sub SqlToListBox(ByVal lbx As ListBox, ByVal dt As DataTable, ByVal ColumnValue As String, ByVal ColumnDisplay As String)

        Try

            'Cargamos la lista con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
            lbx.ValueMember = dt.Columns(ColumnValue).ToString
            lbx.DisplayMember = dt.Columns(ColumnDisplay).ToString
            lbx.DataSource = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToListBox", "", dt.TableName, True)
        End Try

    End Sub

    ''' <summary>
    ''' Carga un ListBoxControl de la version de DevEx. Donde se envia la consulta el listbox y automaticamente toma las 
    ''' dos primeras columnas para colocar en el listbox.
    ''' </summary>
    ''' <param name="lbx">Nombre del control ListBoxControl del la libreria de DevEx.</param>
    ''' <param name="sql">Script de informaciones a listar en el control</param>
    ''' <remarks></remarks>
    Public Sub SqlToListBox(ByVal lbx As DevExpress.XtraEditors.ListBoxControl, ByVal sql As String)

        Try

            ' If no table comes back, reading Columns throws and the error is logged, leaving the
            ' list unbound.
            Dim dt As DataTable = ExecuteToDataTable(sql, "", 30, True, True, True)
            'Cargamos la lista con los datos del dataTable pero indicando explicitamente cual es el valueMember y diplayMember
            'en este caso siempre seran la primer columna como pk y la segunda columna como el valor a mostrar
            lbx.ValueMember = dt.Columns(0).ToString
            lbx.DisplayMember = dt.Columns(1).ToString
            lbx.DataSource = dt

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToListBox", "", sql, True)
        End Try

    End Sub

    ''' <summary>
    ''' Filtra un DataTable
    ''' </summary>
    ''' <param name="dt">DataTable a filtrar</param>
    ''' <param name="Where">Condicion a utilizar (Sin la palabra Where)</param>
    ''' <returns></returns>
    Public Function FiltrarDataTable(ByVal dt As DataTable, ByVal Where As String) As DataTable

        Dim dtReturn As DataTable = Nothing

        ' A Nothing table gives Nothing back without logging anything.
        If dt Is Nothing Then
            dtReturn = Nothing
            Return dtReturn
        End If

        'Generar nuevo DataTable Local y copiar estructura
        Try

            Dim dtLocal As DataTable
            Dim dv As DataView

            ' The filter runs on a copy, so the RowFilter of the caller's DefaultView is left
            ' unchanged.
            dtLocal = dt.Copy
            dv = dtLocal.DefaultView
            ' This uses DataColumn expression syntax without the word Where, for example
            ' "IDSucursal=1". An invalid expression throws, and the function logs it and returns
            ' Nothing.
            dv.RowFilter = Where
            dtReturn = dv.ToTable
            dtReturn = dtReturn

        Catch ex As Exception
            CargarError(ex, "CSistema", "FiltrarDataTable", "", dt.TableName, True)
            Return dtReturn
        End Try

        Return dtReturn

    End Function

    ''' <summary>
    ''' Obtiene el Codigo de la Operacion Preferencias registrado en la base de datos de la tabla Operacion
    ''' </summary>
    ''' <param name="FormName">Nombre del formularios que se Registra.</param>
    ''' <param name="Descripcion">Descripcion de la Operacion a Cargar.</param>
    ''' <param name="Codigo">Codigo de la operacion a registrar.</param>
    ''' <returns></returns>
    Public Function ObtenerIDOperacion(ByVal FormName As String, ByVal Descripcion As String, ByVal Codigo As String) As Integer

        ObtenerIDOperacion = 0

        Dim sql As String = "Exec SpOperacion"

        ConcatenarParametro(sql, "@Descripcion", Descripcion, False)
        ConcatenarParametro(sql, "@Codigo", Codigo, False)
        ConcatenarParametro(sql, "@FormName", FormName, False)

        Dim dt As DataTable
        dt = ExecuteToDataTable(sql, "", 30, False, True, True)

        ' -1 is the failure value for callers, and the message has already been shown.
        If dt Is Nothing Then
            'Mostrar Mensaje
            MessageBox.Show("Se produjo un error interno. El sistema no puede generar el codigo de Operacion, sin este codigo no se puede procesar.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End If

        If dt.Rows.Count = 0 Then
            'Mostrar Mensaje
            MessageBox.Show("Se produjo un error interno. El sistema no puede generar el codigo de Operacion, sin este codigo no se puede procesar.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End If

        ' Only the first row is read. SpOperacion must return the columns Procesado, Mensaje and
        ' IDOperacion.
        Dim oRow As DataRow = dt.Rows(0)

        ' en caso que se genero un error
        If oRow("Procesado") = False Then
            'Mostrar Mensaje
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End If


        Return oRow("IDOperacion")

    End Function

    ''' <summary>
    ''' devuelve el codigo de la tabla ImportarDatos para la descripcion, o lo genera e inserta si no existe
    ''' </summary>
    ''' <returns>retorna el codigo</returns>
    Public Function ObtenerIDImportacionDatos(ByVal Descripcion As String, ByVal Scrip As String) As Integer

        ObtenerIDImportacionDatos = 0

        'Obtener de la operacion
        Dim maxID As Integer = CInt(ExecuteScalar("Select IsNull((Select ID From ImportarDatos Where Descripcion = '" & Replace(Descripcion, "'", "''") & "'), 0)", "", 10, True, True))

        If maxID > 0 Then
            Return maxID
        End If

        ' The new ID is the current highest ID plus one, and IsNull gives 1 for an empty table.
        ' For example, existing IDs 1, 2 and 7 give 8.
        maxID = CInt(ExecuteScalar("Select IsNull((Select MAX(ID)+1 From ImportarDatos), 1)", "", 10, True, True))

        'Insertamos el nuevo registro
        Dim sql As String = "Insert Into ImportarDatos(ID, Descripcion, Scrip) values('" & maxID & "', '" & Replace(Descripcion, "'", "''") & "', '" & Replace(Scrip, "'", "''") & "')"
        Dim Resultado As Integer
        Resultado = ExecuteNonQuery(sql, "", 10, True)

        ' ExecuteNonQuery is taken as a row count. On failure this returns 0, unlike the -1 that
        ' ObtenerIDOperacion returns.
        If Resultado > 0 Then
            Return maxID
        Else
            'Mostrar Mensaje
            MessageBox.Show("Se produjo un error interno. El sistema no puede generar el codigo de Operacion, sin este codigo no se puede procesar.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        End If


    End Function

    ''' <summary>
    ''' Reads Campo from the row with the highest IDTransaccion for the branch, not the highest
    ''' value of Campo. If that row holds "154", the result is "155". If the branch has no rows,
    ''' IsNull gives 0 and the result is "1".
    ''' </summary>
    Public Function ObtenerProximoNroComprobante(ByVal IDTipoComprobante As Integer, ByVal Tabla As String, ByVal Campo As String, ByVal IDSucursal As Integer, Optional ByVal VCadenaConexion As String = "") As String

        ObtenerProximoNroComprobante = ""

        'Funcion local
        Dim MaxNro As String

        'Obtener el ultimo comprobante de la sucursal por el Campo Establecido por el tipo de Comprobante
        Dim oDataTable As DataTable = Me.ExecuteToDataTable("Select 'Autonumerico'=(Select Autonumerico From TipoComprobante Where ID=" & IDTipoComprobante & "), 'MaxNroComprobante'=(Select IsNull((Select " & Campo & " From " & Tabla & " Where IDTransaccion=(Select Max(IDTransaccion) From " & Tabla & " Where IDSucursal=" & IDSucursal & ")), 0))", VCadenaConexion, 30, True, True, True).Copy

        'Verificar Contenido
        For Each oRow As DataRow In oDataTable.Rows

            'Verificar si no es Nulo
            If IsDBNull(oRow("Autonumerico")) = True Then
                ' A null Autonumerico comes back when no TipoComprobante has this ID. An empty
                ' result means no automatic number is produced.
                Return ""
            End If

            'Verificar si es False
            If oRow("Autonumerico") = False Then
                Return ""
            End If

            'Verificar si se puede convertir a Entero
            MaxNro = oRow("MaxNroComprobante")
            ' A value that is not numeric skips the return, so the loop ends and the function
            ' gives its initial "". CInt throws if the number does not fit in an Integer, and
            ' nothing here catches it.
            If IsNumeric(MaxNro) = True Then

                'Incrementar el Maximo Nro
                MaxNro = CInt(MaxNro) + 1

                Return MaxNro

            End If

        Next

    End Function

    ''' <summary>
    ''' Exporta un gridview desde el motor del DevExpress a PDF, XLS, HTML, TXT o Word (RTF)
    ''' </summary>
    ''' <param name="dgv">Objeto GridView a exportar</param>
    ''' <remarks></remarks>
    Public Sub ExportarGridView(ByVal dgv As DevExpress.XtraGrid.GridControl)

        ' The grid is held as Object so the Export calls below are late bound. The check compares
        ' the exact type name, so a class derived from GridControl is rejected.
        Dim oGrid As Object = dgv
        Dim sfd As New SaveFileDialog

        ' si no es un GridControl, salimos
        If oGrid.GetType().Name <> "GridControl" Then Exit Sub

        Dim frm As New frmExportarGrid
        ' Seleccionado and Opcion are read on frm right after this call.
        FGMostrarFormulario(My.Forms.frmReporte, frm, "Exportar", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

        Dim opt As CReporte.ENUMOpcion = CType(frm.Opcion, CReporte.ENUMOpcion)

        Select Case opt
            Case CReporte.ENUMOpcion.pdf

                sfd.Filter = "Archivos PDF|*.pdf"

                ' This parses as (ShowDialog = OK) = False, so it is True when the user cancels or
                ' closes the save dialog, and nothing is exported.
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK = False Then
                    Exit Sub
                End If

                oGrid.ExportToPdf(sfd.FileName)

            Case CReporte.ENUMOpcion.xls

                sfd.Filter = "Archivos Excel|*.xls"

                If sfd.ShowDialog = Windows.Forms.DialogResult.OK = False Then
                    Exit Sub
                End If

                oGrid.ExportToXls(sfd.FileName)

            Case CReporte.ENUMOpcion.html

                sfd.Filter = "Archivos HTML|*.html"

                If sfd.ShowDialog = Windows.Forms.DialogResult.OK = False Then
                    Exit Sub
                End If

                oGrid.ExportToHtml(sfd.FileName)

            Case CReporte.ENUMOpcion.txt

                sfd.Filter = "Archivos de Texto|*.txt"

                If sfd.ShowDialog = Windows.Forms.DialogResult.OK = False Then
                    Exit Sub
                End If

                oGrid.ExportToText(sfd.FileName)

            Case CReporte.ENUMOpcion.rtf

                sfd.Filter = "Archivos Word|*.rtf"

                If sfd.ShowDialog = Windows.Forms.DialogResult.OK = False Then
                    Exit Sub
                End If

                oGrid.ExportToRtf(sfd.FileName)

        End Select

        ' This is also reached when Opcion matches no Case, in which case no file was written.
        MessageBox.Show("Listado Exportado!")

    End Sub

    Public Sub ConfigurarSpinEditDecimal(ByVal spin As DevExpress.XtraEditors.SpinEdit)

        With spin.Properties
            .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .DisplayFormat.FormatString = "n2"
            .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .EditFormat.FormatString = "n2"
            ' With UseMaskAsDisplayFormat the n2 mask is also used for display, so 1234.5 shows as
            ' 1,234.50, with separators taken from the current culture.
            .Mask.EditMask = "n2"
            .Mask.UseMaskAsDisplayFormat = True
        End With

    End Sub

    ''' <summary>
    ''' Each of the six button names must exist in the panel. A missing one throws and the empty
    ''' Catch swallows it, so the later buttons and all fields keep their previous state.
    ''' </summary>
    Public Sub ControlBotonesABM(ByVal Proceso As NUMHabilitacionBotonesABM, ByVal btn As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel, ByRef ctrl() As Object)

        ' Only NUEVO and AUTORIAR set this to True. In every other state the listed editors become
        ' read-only.
        Dim rw As Boolean = False

        Try


            'Habilitamos los botones segun el proceso
            Select Case Proceso

                Case NUMHabilitacionBotonesABM.INICIO
                    btn.Buttons("Nuevo").Properties.Enabled = True
                    btn.Buttons("Editar").Properties.Enabled = False
                    btn.Buttons("Cancelar").Properties.Enabled = False
                    btn.Buttons("Guardar").Properties.Enabled = False
                    btn.Buttons("Eliminar").Properties.Enabled = False
                    btn.Buttons("Imprimir").Properties.Enabled = False

                Case NUMHabilitacionBotonesABM.NUEVO
                    btn.Buttons("Nuevo").Properties.Enabled = False
                    btn.Buttons("Editar").Properties.Enabled = False
                    btn.Buttons("Cancelar").Properties.Enabled = True
                    btn.Buttons("Guardar").Properties.Enabled = True
                    btn.Buttons("Eliminar").Properties.Enabled = False
                    rw = True
                    btn.Buttons("Imprimir").Properties.Enabled = False

                ' Even in EDITAR, Guardar stays disabled and rw stays False, so the fields remain
                ' read-only.
                Case NUMHabilitacionBotonesABM.EDITAR
                    btn.Buttons("Nuevo").Properties.Enabled = True
                    btn.Buttons("Editar").Properties.Enabled = True
                    btn.Buttons("Cancelar").Properties.Enabled = False
                    btn.Buttons("Guardar").Properties.Enabled = False
                    btn.Buttons("Eliminar").Properties.Enabled = True
                    btn.Buttons("Imprimir").Properties.Enabled = False

                Case NUMHabilitacionBotonesABM.VER
                    btn.Buttons("Nuevo").Properties.Enabled = True
                    btn.Buttons("Editar").Properties.Enabled = False
                    btn.Buttons("Cancelar").Properties.Enabled = False
                    btn.Buttons("Guardar").Properties.Enabled = False
                    btn.Buttons("Eliminar").Properties.Enabled = False
                    btn.Buttons("Imprimir").Properties.Enabled = True

                Case NUMHabilitacionBotonesABM.MODEXT
                    btn.Buttons("Nuevo").Properties.Enabled = True
                    btn.Buttons("Editar").Properties.Enabled = False
                    btn.Buttons("Cancelar").Properties.Enabled = False
                    btn.Buttons("Guardar").Properties.Enabled = False
                    btn.Buttons("Eliminar").Properties.Enabled = True
                    btn.Buttons("Imprimir").Properties.Enabled = True

                Case NUMHabilitacionBotonesABM.MODEXTDOS                     'Pra nuestro caso de la extencion nomina cuya cabecera va editando los detalles=Prestamos
                    btn.Buttons("Nuevo").Properties.Enabled = True
                    btn.Buttons("Editar").Properties.Enabled = True
                    btn.Buttons("Cancelar").Properties.Enabled = False
                    btn.Buttons("Guardar").Properties.Enabled = False
                    btn.Buttons("Eliminar").Properties.Enabled = True
                    btn.Buttons("Imprimir").Properties.Enabled = False

                Case NUMHabilitacionBotonesABM.AUTORIAR
                    btn.Buttons("Nuevo").Properties.Enabled = True
                    btn.Buttons("Editar").Properties.Enabled = False
                    btn.Buttons("Cancelar").Properties.Enabled = True
                    btn.Buttons("Guardar").Properties.Enabled = True
                    btn.Buttons("Eliminar").Properties.Enabled = True
                    rw = True
                    btn.Buttons("Imprimir").Properties.Enabled = False

            End Select

            'Inicializamos los objetos
            For i As Integer = 0 To ctrl.GetLength(0) - 1

                'Controlamos por tipo de objeto
                Dim ControlType As String = ctrl(i).GetType().Name
                ' The match is on the exact runtime type name. Derived editors such as MemoEdit
                ' fall into Case Else and get Enabled instead of ReadOnly.
                Select Case ControlType

                    Case "TextEdit"
                        ctrl(i).Properties.readonly = Not rw

                    Case "SpinEdit"
                        ctrl(i).Properties.readonly = Not rw

                    Case "LookUpEdit"
                        ctrl(i).Properties.readonly = Not rw

                    Case "ToggleSwitch"
                        ctrl(i).Properties.readonly = Not rw

                    Case Else
                        ' Every other type is enabled or disabled as a whole through the
                        ' late-bound Properties. An object without Properties throws here, the
                        ' empty Catch swallows it, and the rest of the array is left as it was.
                        ctrl(i).Properties.enabled = rw

                End Select

            Next

        Catch ex As Exception
        End Try

    End Sub

End Class
