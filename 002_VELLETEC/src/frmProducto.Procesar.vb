' Edits one product of the current entity. InicializarControles resets the controls and then
' either proposes a new ID and reference or calls ObtenerInformacion to fill the form from the
' database. Procesar checks the form, sends every field to SpProducto, then calls ProcesarImagen
' to store the picture through SpProductoImagen. After that it sets Editado and IDProducto and
' closes the form. All queries are scoped by vgIDEntidad, and the stock data also by vgIDDeposito.
Imports ClasesCompartidas
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmProducto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the form from the VProductoInformacion row of IDProducto. It then lists the inputs and
    ''' reads the deposit-specific stock data through a second query. Each later step only runs if
    ''' the earlier queries returned a row.
    ''' </summary>
    Sub ObtenerInformacion()

        Dim dt As New DataTable
        Dim oRow As DataRow
        Dim oRow1 As DataRow

        dt = CSistema.ExecuteToDataTable("Select * From VProductoInformacion Where IDEntidad=" & vgIDEntidad & " And ID=" & IDProducto & " ")

        ' With no product row the method leaves at once, so the controls keep the values set by
        ' InicializarControles. The inputs list and the stock fields are not loaded either.
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only the first row is used, since the filter on entity and ID selects a single product.
        oRow = dt.Rows(0)

        'Cargamos los controles
        CSistema.CargarRowEnControl(oRow, "ID", txtID)
        CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia)
        CSistema.CargarRowEnControl(oRow, "CodigoBarra", txtCodigoBarra)
        CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion)
        CSistema.CargarRowEnControl(oRow, "DescripcionTPV", txtDescripcionTPV)
        CSistema.CargarRowEnControl(oRow, "IDTipoProducto", cbxClasificacion1)
        CSistema.CargarRowEnControl(oRow, "IDLinea", cbxClasificacion2)
        CSistema.CargarRowEnControl(oRow, "IDSubLinea", cbxClasificacion3)
        CSistema.CargarRowEnControl(oRow, "IDImpuesto", cbxImpuesto)
        CSistema.CargarRowEnControl(oRow, "ControlarExistencia", chkControlarExistencia)
        CSistema.CargarRowEnControl(oRow, "IncluirFavorito", chkIncluirFavoritos)
        CSistema.CargarRowEnControl(oRow, "Estado", chkEstado)
        CSistema.CargarRowEnControl(oRow, "Precio1", txtPrecio)
        CSistema.CargarRowEnControl(oRow, "PrecioMinimo", txtPrecioMinimo)
        CSistema.CargarRowEnControl(oRow, "CostoPromedio", txtCosto)
        CSistema.CargarRowEnControl(oRow, "Kilo", chkVentaKilo)
        CSistema.CargarRowEnControl(oRow, "Insumo", chkInsumo)
        CSistema.CargarRowEnControl(oRow, "ExigirPersonal", chkExigirPersonal)
        CSistema.CargarRowEnControl(oRow, "ExigirObservacion", chkExigirObservacion)
        CSistema.CargarRowEnControl(oRow, "CostoIVAIncluido", txtCostoIVAIncluido)
        CSistema.CargarRowEnControl(oRow, "ExigirMascota", chkExigirMascota)
        CSistema.CargarRowEnControl(oRow, "MandarCocina", chkMandarCocina)
        CSistema.CargarRowEnControl(oRow, "MandarBar", chkEnviarBar)
        CSistema.CargarRowEnControl(oRow, "HabilitarVentaPorMitad", chkVentaPorMitad)
        CSistema.CargarRowEnControl(oRow, "IDComplemento", cbxComplemento)
        CSistema.CargarRowEnControl(oRow, "Guarnicion", chkGuarnicion)

        ' A classification stored as 0 is shown as an empty selection instead of being looked up
        ' as ID 0. The same check is done for each of the three levels.
        If cbxClasificacion1.EditValue = 0 Then
            cbxClasificacion1.EditValue = Nothing
        End If


        If cbxClasificacion2.EditValue = 0 Then
            cbxClasificacion2.EditValue = Nothing
        End If


        If cbxClasificacion3.EditValue = 0 Then
            cbxClasificacion3.EditValue = Nothing
        End If

        'Color
        CSistema.CargarRowEnControl(oRow, "Color", txtColor)

        'Imagen
        If oRow("Imagen") Then
            ' The image is only read when the row's Imagen flag is true. The query uses txtID,
            ' which was loaded from the same row just above.
            Dim Consulta As String = "Select Imagen From ProductoImagen Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & txtID.EditValue

            ' Cargamos la imagen en el control
            pbxImagen.Image = CSistema.Bytes2Image(CSistema.ExecuteScalar(Consulta))

            ' The byte count is given to CalculaTamaño together with i, which starts as "Bytes".
            ' The label shows the returned number with two decimals, followed by whatever unit
            ' text i holds after the call.
            Dim Numero As String = "0"
            Dim i As String = "Bytes"
            ' DATALENGTH returns the stored size in bytes of the image column for this product.
            Dim valor As Decimal = CSistema.ExecuteScalar("Select DATALENGTH(Imagen) From ProductoImagen Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & txtID.EditValue)

            Numero = CSistema.CalculaTamaño(valor, i)
            lblBytes.Text = CSistema.FormatoNumero(Numero, True, 2) & " " & i

        End If

        ' The button turns lime when the product has special prices and transparent otherwise. The
        ' wholesale button below follows the same rule.
        If oRow("PrecioEspecial") Then
            btnPreciosEspeciales.Appearance.BackColor = Color.Lime
        Else
            btnPreciosEspeciales.Appearance.BackColor = Color.Transparent
        End If

        If oRow("PrecioMayorista") Then
            btnMayorista.Appearance.BackColor = Color.Lime
        Else
            btnMayorista.Appearance.BackColor = Color.Transparent
        End If

        ' The label is hidden first so that an earlier value does not stay visible. It is shown
        ' only for a positive count, so a value of 3 displays "3" and a value of 0 keeps it
        ' hidden.
        lblCantidadCodigoBarra.Visible = False
        If oRow("CantidadCodigoBarra") > 0 Then
            lblCantidadCodigoBarra.Visible = True
            lblCantidadCodigoBarra.Text = oRow("CantidadCodigoBarra")
        End If

        ' ListarInsumos runs before the deposit query, so the inputs list is filled even when that
        ' query returns nothing.
        ListarInsumos()

        Dim dt2 As DataTable

        dt2 = CSistema.ExecuteToDataTable("Exec SpViewProductoInformacion @IDEntidad=" & vgIDEntidad & ", @IDProducto=" & IDProducto & ", @IDDeposito=" & vgIDDeposito & "")

        ' If the procedure returns Nothing or no rows, lblInfo and txtStockInicial keep their
        ' earlier values.
        If dt2 Is Nothing Then
            Exit Sub
        End If

        If dt2.Rows.Count = 0 Then
            Exit Sub
        End If

        oRow1 = dt2.Rows(0)
        lblInfo.Text = oRow1("Info").ToString

        txtStockInicial.EditValue = oRow1(("StockInicial"))
        ' The field is read-only exactly when ModificarStockInicial is false.
        txtStockInicial.Properties.ReadOnly = Not oRow1("ModificarStockInicial")

    End Sub

    ''' <summary>
    ''' After the controls in vControles are reset, a new product gets the highest ID of the entity
    ''' plus one, or 1 when the entity has none. Its reference is built from that ID with
    ''' FormatCincoDigito. An existing product is loaded from the database instead.
    ''' </summary>
    Sub InicializarControles()

        'Inicializamos propiedade de los controles
        CSistema.InicializaControles(vControles)

        If Nuevo = True Then

            'Obtenemos el Nuevo ID
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From VProducto Where IDEntidad=" & vgIDEntidad & " "))

            'Autogeneramos la referencia
            txtReferencia.EditValue = CSistema.FormatCincoDigito(txtID.EditValue)

        Else
            ' This path relies on IDProducto already being set before the form initializes.
            ObtenerInformacion()
        End If

        ' Focus goes to the reference field in both the new and the existing case.
        txtReferencia.Focus()

    End Sub

    Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        ' Only a Nothing value stops the save; the same applies to the barcode check below.
        If txtReferencia.EditValue Is Nothing Then
            MessageBox.Show("Introduzca una referencia valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtCodigoBarra.EditValue Is Nothing Then
            MessageBox.Show("Introduzca un Codigo de barra valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' For a new product this is the Max+1 value computed during initialization. The same ID is
        ' used for the image and written back to IDProducto.
        Dim ID As Integer = txtID.EditValue
        ' The array starts empty, and each SetSQLParameter call below receives it.
        Dim param(-1) As SqlParameter

        'ID
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input)

        'Referencia
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue, ParameterDirection.Input)

        'Codigo de barra
        CSistema.SetSQLParameter(param, "@CodigoBarra", txtCodigoBarra.EditValue, ParameterDirection.Input)

        'Descripcion
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue, ParameterDirection.Input)

        'DescripcionTPV
        CSistema.SetSQLParameter(param, "@DescripcionTPV", txtDescripcionTPV.Text)

        'Clasificacion
        CSistema.SetSQLParameter(param, "@IDTipoProducto", cbxClasificacion1, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDLinea", cbxClasificacion2, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDSubLinea", cbxClasificacion3, ParameterDirection.Input)

        'Impuesto
        CSistema.SetSQLParameter(param, "@IDImpuesto", cbxImpuesto.EditValue, ParameterDirection.Input)

        'Controlar Existencia
        CSistema.SetSQLParameter(param, "@ControlarExistencia", chkControlarExistencia.EditValue.ToString)

        'IncluirFavorito
        CSistema.SetSQLParameter(param, "@IncluirFavorito", chkIncluirFavoritos.EditValue.ToString)

        'Estado
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.EditValue.ToString, ParameterDirection.Input)


        'Color
        CSistema.SetSQLParameter(param, "@Color", txtColor.Color.ToArgb, ParameterDirection.Input)


        'Precio
        CSistema.SetSQLParameter(param, "@Precio", CSistema.FormatoMonedaBaseDatos(txtPrecio.EditValue, True), ParameterDirection.Input)

        'PrecioMinimo
        CSistema.SetSQLParameter(param, "@PrecioMinimo", CSistema.FormatoMonedaBaseDatos(txtPrecioMinimo.EditValue, True), ParameterDirection.Input)
        'CostoPromedio
        CSistema.SetSQLParameter(param, "@Costo", CSistema.FormatoMonedaBaseDatos(txtCosto.EditValue, True), ParameterDirection.Input)
        'Kilo
        CSistema.SetSQLParameter(param, "@Kilo", chkVentaKilo.EditValue.ToString, ParameterDirection.Input)


        'Insumo
        CSistema.SetSQLParameter(param, "@Insumo", chkInsumo.EditValue.ToString, ParameterDirection.Input)


        'ExigirPersonal
        CSistema.SetSQLParameter(param, "@ExigirPersonal", chkExigirPersonal.EditValue.ToString, ParameterDirection.Input)

        'ExigirObservacion
        CSistema.SetSQLParameter(param, "@ExigirObservacion ", chkExigirObservacion.EditValue.ToString, ParameterDirection.Input)

        'ExigirMascota
        CSistema.SetSQLParameter(param, "@ExigirMascota", chkExigirMascota.EditValue.ToString, ParameterDirection.Input)

        'MandarCocina
        CSistema.SetSQLParameter(param, "@MandarCocina", chkMandarCocina.EditValue.ToString, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@MandarBar", chkEnviarBar.EditValue.ToString, ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@HabilitarVentaPorMitad", chkVentaPorMitad.EditValue.ToString, ParameterDirection.Input)

        'Guarnicion
        CSistema.SetSQLParameter(param, "@Guarnicion", chkGuarnicion.EditValue.ToString, ParameterDirection.Input)

        'StockInicial
        CSistema.SetSQLParameter(param, "@StockInicial", CSistema.FormatoNumeroBaseDatos(txtStockInicial.EditValue, True, 2), ParameterDirection.Input)

        ' @IDComplemento is added only when the combo holds a number. Otherwise the parameter is
        ' left out of the call entirely.
        If IsNumeric(cbxComplemento.EditValue) = True Then
            CSistema.SetSQLParameter(param, "@IDComplemento", cbxComplemento.EditValue, ParameterDirection.Input)
        End If

        'Operacion
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString(), ParameterDirection.Input)

        'Mensaje
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200)

        'Procesado
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output)

        ' ExecuteStoreProcedure fills this text; it is shown to the user when the call reports
        ' failure.
        Dim Mensaje As String = ""

        'Insertamos el registro
        If CSistema.ExecuteStoreProcedure(param, "SpProducto", False, False, Mensaje) = False Then
            ' On failure the form stays open, no image is saved and Editado is not set.
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The image is written after the product call succeeded, so it refers to a product row
        ' that the procedure has already handled.
        ProcesarImagen(ID)
        'Cerramos
        Editado = True
        ' Storing the saved ID lets the caller read which product was processed once the form has
        ' closed.
        IDProducto = ID
        Me.Close()

    End Sub

    ''' <summary>
    ''' Converts the picture box image to bytes and sends it as SqlDbType.Image to SpProductoImagen,
    ''' together with the product ID.
    ''' </summary>
    Sub ProcesarImagen(vIDProducto As Integer)

        Dim Mensaje As String = ""
        Dim Procesado As Boolean = False

        ' With no picture loaded, no image call is made at all.
        If pbxImagen.Image Is Nothing Then
            Exit Sub
        End If

        Dim param(-1) As SqlParameter

        'IDProducto
        CSistema.SetSQLParameter(param, "@IDProducto", vIDProducto, ParameterDirection.Input)

        'Imagen
        CSistema.SetSQLParameter(param, "@Imagen", CSistema.Image2Bytes(pbxImagen.Image), ParameterDirection.Input, , SqlDbType.Image)

        'Mensaje
        CSistema.SetSQLParameter(param, "@Mensaje", Mensaje, ParameterDirection.Output)

        'Procesado
        CSistema.SetSQLParameter(param, "@Procesado", Procesado, ParameterDirection.Output)

        'Insertamos el registro
        If CSistema.ExecuteStoreProcedure(param, "SpProductoImagen", False, True, "", "", False, "") = False Then
            ' A failed image save ends silently. Procesar still marks the form as edited and
            ' closes it.
            Exit Sub
        End If

    End Sub

End Class
