' Loads a tab-separated product file into a grid, checks its column names against the import view,
' and sends each row to a stored procedure on a background thread, writing the procedure's Mensaje
' and Procesado back into that row. IniciarImportacion copies the form's options into fields
' before the thread starts, so the worker reads those fields and not the controls. When stock is
' imported, an inventory control transaction must be found or created first; its ID goes with
' every row, and after the loop the adjustment is confirmed or annulled. Procesando is the shared
' stop flag: the worker checks it before each row, and cancel or close clear it. The form can also
' write a sample file with the expected columns, optionally filled with existing products, prices
' and stock.
Imports System.Threading
Imports System.Data.SqlClient

Public Class frmImportarProducto

    Dim CSistema As New CSistema
    Dim CMHilo As New CMHilo

    ''' <summary>
    ''' Worker thread for Importando. IniciarImportacion will not start a second one while this one
    ''' is alive, and Salir waits for it to end.
    ''' </summary>
    Dim tImportacion As Thread
    ''' <summary>
    ''' Rows read from the file plus the added Mensaje and Procesado columns. It is set to Nothing
    ''' when a file is canceled or rejected, and Importando then does nothing.
    ''' </summary>
    Dim dt As DataTable
    ''' <summary>
    ''' Set True just before the thread starts and read by the worker before each row.
    ''' PararImportacion, Salir and the worker's own exits set it back to False.
    ''' </summary>
    Dim Procesando As Boolean
    Dim Actualizar As Boolean
    Dim ActualizarIdentificadores As Boolean
    Dim ActualizarClasificaciones As Boolean
    Dim ActualizarDeposito As Boolean
    Dim IDDeposito As String
    Dim ActualizarPrecio As Boolean
    Dim IDListaPrecio As String
    Dim ActualizarCosto As Boolean
    Dim CostoConIVA As Boolean
    Dim BaseGenerica As Boolean
    ''' <summary>
    ''' Result of the last Ajustar call, taken from the Boolean returned by ExecuteStoreProcedure.
    ''' </summary>
    Dim AjusteCorrecto As Boolean
    ''' <summary>
    ''' Found by VerificarControlInventario; 0 means no open transaction was returned. It is sent
    ''' with every row and to Ajustar. When stock is not imported, it keeps whatever value it
    ''' already had.
    ''' </summary>
    Property IDTransaccionControlInventario As Integer

    Sub Inicializar()

        'No permitir el Enter
        Me.KeyPreview = True
        Dim Boton As New Windows.Forms.Button
        Me.AcceptButton = Boton

        'Depositos
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'Listas de Precios
        CSistema.SqlToComboBox(cbxListaPrecio, "Select ID, Descripcion From VListaPrecio Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

    End Sub

    Sub BuscarArchivo()

        ' Cleared first, so a canceled dialog or a rejected file leaves nothing loaded to import.
        dt = Nothing

        Dim File As New OpenFileDialog
        File.Filter = "Archivo de texto separado por tabulacion | *.txt"

        If File.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        dt = CSistema.ExecuteToDataTableTXT(File.FileName, "")

        ' Validation runs before Mensaje and Procesado are added. Those two names are not in the
        ' header set, so adding them first would make every file fail.
        If ValidarArchivo() = False Then
            dt = Nothing
            Exit Sub
        End If

        txtArchivo.Text = File.FileName
        dt.Columns.Add("Mensaje")
        dt.Columns("Mensaje").SetOrdinal(0)
        dt.Columns.Add("Procesado")

        ' Every single quote in every cell becomes a space before the values are concatenated into
        ' commands, e.g. O'Hara becomes O Hara.
        For Each oRow As DataRow In dt.Rows

            For Each oColumn As DataColumn In dt.Columns
                If oRow(oColumn).ToString.Contains("'") Then
                    oRow(oColumn) = oRow(oColumn).ToString.Replace("'"c, " "c)
                End If
            Next

        Next

        ' These formats assume the file has Descripcion, Precio, Costo, Existencia and Procesado
        ' columns. ValidarArchivo only checks that each file column is known.
        CSistema.dtToGrid(dgv, dt)

        'Formatos
        dgv.Columns("Descripcion").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        CSistema.DataGridColumnasNumericas(dgv, {"Precio", "Costo", "Existencia"}, True)

        dgv.Columns("Procesado").Visible = False

    End Sub

    Function ValidarArchivo() As Boolean

        ValidarArchivo = False

        If dt Is Nothing Then
            Exit Function
        End If

        ' Top(0) returns only the schema: the columns of VImportarProducto plus Precio,
        ' PrecioMinimo and Existencia, which together form the set of accepted header names.
        Dim dtCabeceras As DataTable = CSistema.ExecuteToDataTable("Select Top(0) *, 'Precio'=0, 'PrecioMinimo'=0, 'Existencia'=0.00 From VImportarProducto Where IDEntidad=" & vgIDEntidad & " Order By Clasificacion1, Clasificacion2, Descripcion", "", 30, True, True, True)

        Dim IsCorrecta As Boolean = True
        ' IsCorrecta stays True only when no header name matches, so here True means the file
        ' column is unknown. The first unknown column is reported and stops the check. A header
        ' missing from the file is not reported.
        For i = 0 To dt.Columns.Count - 1

            IsCorrecta = True

            For x = 0 To dtCabeceras.Columns.Count - 1

                If dt.Columns(i).ColumnName = dtCabeceras.Columns(x).ColumnName Then
                    IsCorrecta = False
                    Exit For
                End If

            Next

            If IsCorrecta = True Then

                MessageBox.Show("El formato del archivo no es correcto! No fue encontrado la columna: " & dt.Columns(i).ColumnName, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False

            End If

        Next


        Return True

    End Function

    Sub IniciarImportacion()

        ' The Importar button does nothing while an import thread is still running.
        If tImportacion IsNot Nothing AndAlso tImportacion.IsAlive Then
            Exit Sub
        End If

        If chkPrecios.EditValue = True Then

            If cbxListaPrecio.EditValue = Nothing Then
                MessageBox.Show("Seleccione una lista de precios si quiere procesar los precios!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        End If

        If chkStock.EditValue = True Then

            If cbxDeposito.EditValue = Nothing Then
                MessageBox.Show("Seleccione un deposito para importar la existencia!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        End If


        'Verificamos que se pueda importar teniendo en cuenta la existencia
        If VerificarControlInventario() = False Then
            Exit Sub
        End If

        'Si se actualizaran estos campos
        ActualizarClasificaciones = chkClasificaciones.EditValue
        ActualizarIdentificadores = chkIdentificadores.EditValue
        ActualizarCosto = chkCosto.EditValue
        CostoConIVA = chkCostoConIVA.Checked

        'Deposito, si hay
        IDDeposito = cbxDeposito.EditValue
        ActualizarDeposito = chkStock.EditValue

        'Precios, si hay
        IDListaPrecio = cbxListaPrecio.EditValue
        ActualizarPrecio = chkPrecios.EditValue

        'Ajustes
        Actualizar = chkActualizar.EditValue
        BaseGenerica = chkBaseGenerica.EditValue

        'Mostramos el estado
        ProcesoImportacion(0)

        tImportacion = New Thread(AddressOf Importando)

        ' Set before Start, so the worker's first check sees True.
        Procesando = True
        tImportacion.Start()

    End Sub

    ''' <summary>
    ''' Reports progress as Indice rows out of the total. It runs on the worker thread, so the label
    ''' and bar are updated through CMHilo together with the form.
    ''' </summary>
    Sub ProcesoImportacion(Indice As Integer)

        If dt Is Nothing Then
            Exit Sub
        End If

        'Consideramos el total de registros
        Dim Cantidad As Integer = dt.Rows.Count
        Dim Porcentaje As Integer = 0

        If Cantidad > 0 Then
            ' The / operator divides as floating point, and the result is rounded into the
            ' Integer. With 3 rows, an Indice of 1 gives 33.33, shown as 33, and 2 gives 66.67,
            ' shown as 67.
            Porcentaje = (Indice / Cantidad) * 100
        End If

        Dim Mensaje As String = "Importando.. " & Indice & " de " & dt.Rows.Count & " - " & Porcentaje & "%"

        CMHilo.XLabelText(Me, lblProcesoImportacion, Mensaje)
        CMHilo.XProgressBarValue(Me, pbImportacion, Porcentaje)

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. For each row it builds the SpImportarProductoTPV call from the
    ''' row's values and the captured options, runs it, stores the result in the row, then updates
    ''' the grid selection and the progress.
    ''' </summary>
    Sub Importando()

        If dt Is Nothing Then
            Procesando = False
            Exit Sub
        End If

        'Las filas seleccionadas en el grid van a programarse de a cada tantos
        Dim Indice As Integer = 1
        Dim Cantidad As Integer = 30

        For Each oRow As DataRow In dt.Rows

            ' The flag is checked only here, so a cancel takes effect after the current row's call
            ' has returned.
            If Procesando = False Then
                Exit For
            End If

            Dim Consulta As String = "SpImportarProductoTPV "
            CSistema.ConcatenarParametro(Consulta, "@Referencia", oRow("Referencia"), False)
            CSistema.ConcatenarParametro(Consulta, "@CodigoBarra", oRow("CodigoBarra"), False)
            CSistema.ConcatenarParametro(Consulta, "@Descripcion", oRow("Descripcion"), False)
            CSistema.ConcatenarParametro(Consulta, "@Clasificacion1", oRow("Clasificacion1"), False)
            CSistema.ConcatenarParametro(Consulta, "@Clasificacion2", oRow("Clasificacion2"), False)
            CSistema.ConcatenarParametro(Consulta, "@Clasificacion3", oRow("Clasificacion3"), False)
            CSistema.ConcatenarParametro(Consulta, "@Impuesto", oRow("Impuesto"), False)
            CSistema.ConcatenarParametro(Consulta, "@Favorito", oRow("Favorito"), False)
            ' Money columns pass through FormatoMonedaBaseDatos, and Existencia passes through
            ' FormatoNumeroBaseDatos with 2 decimals, before they are concatenated.
            CSistema.ConcatenarParametro(Consulta, "@Precio", CSistema.FormatoMonedaBaseDatos(oRow("Precio"), True), False)
            CSistema.ConcatenarParametro(Consulta, "@PrecioMinimo", CSistema.FormatoMonedaBaseDatos(oRow("PrecioMinimo"), True), False)
            CSistema.ConcatenarParametro(Consulta, "@Costo", CSistema.FormatoMonedaBaseDatos(oRow("Costo"), True), False)
            CSistema.ConcatenarParametro(Consulta, "@Existencia", CSistema.FormatoNumeroBaseDatos(oRow("Existencia").ToString, True, 2), False)
            CSistema.ConcatenarParametro(Consulta, "@IDDeposito", IDDeposito, False)
            CSistema.ConcatenarParametro(Consulta, "@ActualizarExistencia", ActualizarDeposito, False)
            CSistema.ConcatenarParametro(Consulta, "@IDListaPrecio", IDListaPrecio, False)
            CSistema.ConcatenarParametro(Consulta, "@ActualizarPrecio", ActualizarPrecio, False)
            CSistema.ConcatenarParametro(Consulta, "@Actualizar", Actualizar, False)
            CSistema.ConcatenarParametro(Consulta, "@ActualizarIdentificadores", ActualizarIdentificadores, False)
            CSistema.ConcatenarParametro(Consulta, "@ActualizarClasificaciones", ActualizarClasificaciones, False)
            CSistema.ConcatenarParametro(Consulta, "@ActualizarCosto", ActualizarCosto, False)
            CSistema.ConcatenarParametro(Consulta, "@CostoConIVA", CostoConIVA, False)
            CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario, False)
            CSistema.ConcatenarParametro(Consulta, "@IDTransaccionControlInventario", IDTransaccionControlInventario, False)

            ' Only the first result row is read. When there is no result, the row's Mensaje and
            ' Procesado stay empty and control jumps to Salir.
            Dim dtResultado As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)

            If dtResultado Is Nothing Then
                GoTo Salir
            End If

            If dtResultado.Rows.Count = 0 Then
                GoTo Salir
            End If

            Dim oRowResultado As DataRow = dtResultado.Rows(0)

            oRow("Mensaje") = oRowResultado("Mensaje")
            oRow("Procesado") = oRowResultado("Procesado")

' Each row reaches this label, whether or not the procedure returned a result.
Salir:
            ' The cleaned Impuesto is written back into the row, e.g. "10%" becomes "10". A Precio
            ' that is not numeric is sent as 0.
            If BaseGenerica = True Then
                'Quitamos el Signo %
                oRow("Impuesto") = oRow("Impuesto").ToString.Replace("%", "")

                If IsNumeric(oRow("Precio")) = False Then
                    CSistema.ProcesarBaseGenerica(oRow("CodigoBarra"), oRow("Descripcion"), oRow("Impuesto"), 0)
                Else
                    CSistema.ProcesarBaseGenerica(oRow("CodigoBarra"), oRow("Descripcion"), oRow("Impuesto"), oRow("Precio"))
                End If

            End If

            CMHilo.DataGridViewSelectedRow(Me, dgv, Indice - 1)
            ProcesoImportacion(Indice)

            Indice = Indice + 1

        Next

        ' This is also reached after a cancel, because Exit For falls through to here. So a stock
        ' import that was stopped early still asks about the adjustment.
        If ActualizarDeposito = True Then

            ' Yes leaves the loop and inserts the adjustment. No asks for confirmation, with No as
            ' the default. Answering No there asks the first question again, and answering Yes
            ' annuls the transaction and ends the import.
            Do While MessageBox.Show("Se procedera al ajuste de inventario. Desea continuar?", "Ajuste", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No

                If MessageBox.Show("Si no confirma el proceso en este momento no se ajustara el stock y se debera realizar nuevamente. Esta seguro de cancelar la operacion?", "Ajuste", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    Continue Do
                End If

                Ajustar(CSistema.NUMOperacionesRegistro.ANULAR)
                MessageBox.Show("No se ajusto el stock!", "Importacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Procesando = False
                Exit Sub

            Loop

            ' INS applies the inventory adjustment for the transaction that every row was sent
            ' with. If it fails, the import ends with an error and the success message is not
            ' shown.
            Ajustar(CSistema.NUMOperacionesRegistro.INS)

            If AjusteCorrecto = False Then
                MessageBox.Show("No se ajusto el stock!", "Importacion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Procesando = False
                Exit Sub
            End If

        End If

        Procesando = False

        MessageBox.Show("Registros importados!", "Importacion", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Calls SpControlInventarioAjuste for the current transaction. Operacion is sent as the enum
    ''' member's name, such as "INS" or "ANULAR". The deposit sent is the global vgIDDeposito, not
    ''' the one chosen in cbxDeposito. Output values are not read; only the success result is kept,
    ''' in AjusteCorrecto.
    ''' </summary>
    Sub Ajustar(Operacion As CSistema.NUMOperacionesRegistro)

        'SP
        Dim SP As String = "SpControlInventarioAjuste"
        Dim vParam(-1) As SqlClient.SqlParameter

        'Parametros
        Dim param As Integer = 0

        'Cantidad de parametros
        CSistema.SetSQLParameter(vParam, "@IDTransaccion", IDTransaccionControlInventario, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        param = vParam.GetLength(0) - 1
        CSistema.SetSQLParameter(vParam, "@IDUsuario", vgIDUsuario, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDSucursal", vgIDSucursal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDDeposito", vgIDDeposito, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDTerminal", vgIDTerminal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' Output parameters: Mensaje has room for 200 characters, and Procesado starts as "False".
        CSistema.SetSQLParameter(vParam, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Procesado", "False", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim RETURN_VALUE As String = ""
        If CSistema.ExecuteStoreProcedure(vParam, SP, False, False, RETURN_VALUE, "", False, "") = False Then
            AjusteCorrecto = False
        Else
            AjusteCorrecto = True
        End If

    End Sub

    ''' <summary>
    ''' True when indice is an exact multiple of cantidad, e.g. 60 and 30 give True, and 45 and 30
    ''' give False. A cantidad of 0 throws DivideByZeroException.
    ''' </summary>
    Function HayarMultiplo(indice As Integer, cantidad As Integer) As Boolean

        HayarMultiplo = False

        If (indice Mod cantidad) = 0 Then
            Return True
        End If

    End Function

    ''' <summary>
    ''' Only clears the flag and does not wait for the thread to end. The worker stops at its next
    ''' row check. The Sleep blocks the calling thread, which is the UI thread when this runs from
    ''' the Cancelar button.
    ''' </summary>
    Sub PararImportacion()

        Procesando = False

        'Se proceso esperamos 1 seg
        Thread.Sleep(1000)

    End Sub

    Sub GenerarArchivoMuestra()

        Dim Mensaje As String = ""

        'Informamos que se va a generar un archivo con lo que se espera para la importacion
        Mensaje = "Se va a generar un archivo en formato TXT separado por tabulaciones con la estructura de muestra que el sistema necesita para la importacion." & vbCrLf & "El archivo generado se puede abrir con EXCEL para completar la planilla mas facilmente, pero NO DEBE GUARDAR EN EL FORMATO DE EXCEL, siempre deje en formato TXT cuando termine de editar en el EXCEL."
        MessageBox.Show(Mensaje, "Archivo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        'Consultamos si quiere el archivo con datos a partir de los codigos de barras en el sistema
        Mensaje = "Quiere generar el archivo con datos?"

        Dim WhereTop As String = ""

        ' Answering No adds Top(0), so the file contains only the column headers.
        If MessageBox.Show(Mensaje, "Generar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            WhereTop = " Top(0) "
        End If

        'Vamos a generar con datos de solo los producto que ya tenemos en el sistema
        Dim Consulta As String = ""

        Dim SaveFile As New SaveFileDialog
        SaveFile.Filter = "Archivo de texto separado por tabulacion | *.txt"

        If SaveFile.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim ConsultaExportacion As String = ""

        'Consulta para la exportacion de registros
        ConsultaExportacion = "Select " & WhereTop & " IP.*, 'Precio'=0, 'PrecioMinimo'=0, 'Existencia'=0.00 From VImportarProducto IP Where IP.IDEntidad=" & vgIDEntidad & " Order By IP.Clasificacion1, IP.Clasificacion2, IP.Descripcion"

        ' The query depends on which combos have a value, whatever the checkboxes show. With a
        ' deposit, Existencia is the sum from ExistenciaDeposito; with a list, Precio and
        ' PrecioMinimo are sums from ProductoListaPrecio. Each is 0 when there are no matching
        ' rows, and both are 0 when neither combo has a value.
        If cbxDeposito.EditValue <> Nothing And cbxListaPrecio.EditValue = Nothing Then

            'Exportamos solo el Stock seleccionado
            ConsultaExportacion = "Select " & WhereTop & " IP.*, 'Precio'=0, 'PrecioMinimo'=0, 'Existencia'=IsNull((Select Sum(Existencia) From ExistenciaDeposito ED Where ED.IDEntidad=" & vgIDEntidad & " And ED.IDDeposito=" & cbxDeposito.EditValue & " And ED.IDProducto=IP.IDProducto), 0.00)  From VImportarProducto IP Where IP.IDEntidad=" & vgIDEntidad & " Order By IP.Clasificacion1, IP.Clasificacion2, IP.Descripcion"

        End If

        If cbxDeposito.EditValue = Nothing And cbxListaPrecio.EditValue <> Nothing Then

            'Exportamos solo Precios seleccionadas
            ConsultaExportacion = "Select " & WhereTop & " IP.*, 'Precio'=IsNull((Select Sum(PLP.Precio) From ProductoListaPrecio PLP Where PLP.IDEntidad=IP.IDEntidad And PLP.IDProducto=IP.IDProducto And PLP.IDListaPrecio=" & cbxListaPrecio.EditValue & "), 0), 'PrecioMinimo'=IsNull((Select Sum(PLP.PrecioMinimo) From ProductoListaPrecio PLP Where PLP.IDEntidad=IP.IDEntidad And PLP.IDProducto=IP.IDProducto And PLP.IDListaPrecio=" & cbxListaPrecio.EditValue & "), 0), 'Existencia'=0.00 From VImportarProducto IP Where IP.IDEntidad=" & vgIDEntidad & " Order By IP.Clasificacion1, IP.Clasificacion2, IP.Descripcion"

        End If

        If cbxDeposito.EditValue <> Nothing And cbxListaPrecio.EditValue <> Nothing Then

            'Exportamos Precios y Stock seleccionados
            ConsultaExportacion = "Select " & WhereTop & " IP.*, 'Precio'=IsNull((Select Sum(PLP.Precio) From ProductoListaPrecio PLP Where PLP.IDEntidad=IP.IDEntidad And PLP.IDProducto=IP.IDProducto And PLP.IDListaPrecio=" & cbxListaPrecio.EditValue & "), 0), 'PrecioMinimo'=IsNull((Select Sum(PLP.PrecioMinimo) From ProductoListaPrecio PLP Where PLP.IDEntidad=IP.IDEntidad And PLP.IDProducto=IP.IDProducto And PLP.IDListaPrecio=" & cbxListaPrecio.EditValue & "), 0), 'Existencia'=IsNull((Select Sum(Existencia) From ExistenciaDeposito ED Where ED.IDEntidad=" & vgIDEntidad & " And ED.IDDeposito=" & cbxDeposito.EditValue & " And ED.IDProducto=IP.IDProducto), 0.00) From VImportarProducto IP Where IP.IDEntidad=" & vgIDEntidad & "  Order By IP.Clasificacion1, IP.Clasificacion2, IP.Descripcion"

        End If

        'Traemos datos
        Dim dt As DataTable = CSistema.ExecuteToDataTable(ConsultaExportacion, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        'Eliminamos el ID
        dt.Columns.RemoveAt(0)

        If CSistema.DataTableToTXT(dt, SaveFile.FileName) = False Then
            Exit Sub
        End If

        MessageBox.Show("Registro exportado", "Archivo", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Stops the worker if it is running, then keeps processing messages every 50 ms until the
    ''' thread has ended, before closing. If the worker is showing an adjustment question, closing
    ''' waits until it is answered.
    ''' </summary>
    Sub Salir()

        If Procesando = True Then

            PararImportacion()

        End If

        Do While tImportacion IsNot Nothing AndAlso tImportacion.IsAlive
            Application.DoEvents()
            Thread.Sleep(50)
        Loop

        Me.Close()

    End Sub

    Function VerificarControlInventario() As Boolean

        VerificarControlInventario = False

        ' Returns True when stock is not being imported, so no transaction is needed.
        ' IDTransaccionControlInventario is then left unchanged.
        If chkStock.EditValue = False Then
            Return True
        End If

        If cbxDeposito.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un deposito para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        'Consultar la transaccion de control de inventario abierta
        Dim SQL As String = "Select dbo.FControlInventarioTransaccion(" & vgIDEntidad & ")"

        ' The scalar function returns the open inventory control transaction for the entity. 0
        ' means there is none, and the user is then offered to create one.
        IDTransaccionControlInventario = CSistema.ExecuteScalar(SQL, "", 10, True, True)

        If IDTransaccionControlInventario = 0 Then

            If MessageBox.Show("Para la actualizacion del Stock es necesario generar un registro para dejar un historial! Desea generar ahora?", "Stock", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Return False
            End If

            'Mostramos el formulario de control de inventario
            Dim frm As New frmImportarProductoControlInventario
            frm.IDDeposito = cbxDeposito.EditValue
            FGMostrarFormulario(Me, frm, "Ajuste de inventario", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            'Debe procesarse el Abm
            If frm.Procesado = False Then
                Return False
            End If

            IDTransaccionControlInventario = frm.IDTransaccion

        End If

        Return True

    End Function

    Private Sub frmImportarProducto_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        'Buscar archivo
        If e.KeyCode = Keys.F2 Then
            BuscarArchivo()
        End If

    End Sub

    Private Sub frmImportarProducto_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub WindowsUIButtonPanel2_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel2.ButtonClick

        ' Dispatch matches the button caption text, so renaming a caption in the designer stops
        ' its action from running.
        Select Case e.Button.Properties.Caption

            Case "Importar"
                IniciarImportacion()

            Case "Cancelar"
                PararImportacion()

            Case "Generar Archivo"
                GenerarArchivoMuestra()

        End Select


    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        BuscarArchivo()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        ' Only the Cerrar caption is handled, and it goes through Salir so a running import is
        ' stopped first.
        Select Case e.Button.Properties.Caption

            Case "Cerrar"
                Salir()

        End Select

    End Sub

    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click
        ' Clearing the deposit changes which export query GenerarArchivoMuestra uses, and it
        ' blocks a stock import until a deposit is chosen.
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub btnListaPrecioNull_Click(sender As System.Object, e As System.EventArgs) Handles btnListaPrecioNull.Click
        ' Clearing the price list affects the export query in the same way, and it blocks a price
        ' import.
        cbxListaPrecio.EditValue = Nothing
    End Sub

    Private Sub lblDeposito_Click(sender As System.Object, e As System.EventArgs) Handles lblDeposito.Click

    End Sub

    Private Sub cbxDeposito_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxDeposito.EditValueChanged

    End Sub

    Private Sub lblListaPrecio_Click(sender As System.Object, e As System.EventArgs) Handles lblListaPrecio.Click

    End Sub

    Private Sub cbxListaPrecio_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxListaPrecio.EditValueChanged

    End Sub

    Private Sub chkPrecios_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPrecios.CheckedChanged
        ' This only enables or disables the combo. A value picked earlier stays and is still read
        ' by GenerarArchivoMuestra.
        cbxListaPrecio.Enabled = chkPrecios.EditValue
    End Sub

    Private Sub chkStock_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkStock.CheckedChanged
        ' Same as for the price list: a disabled deposit combo keeps its value for export and for
        ' the IDDeposito capture.
        cbxDeposito.Enabled = chkStock.EditValue
    End Sub

    Private Sub WindowsUIButtonPanel2_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel2.Click

    End Sub

    Private Sub chkCosto_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCosto.CheckedChanged
        ' CostoConIVA only matters together with ActualizarCosto, so its checkbox is enabled only
        ' when cost updating is checked.
        chkCostoConIVA.Enabled = chkCosto.Checked
    End Sub

End Class
