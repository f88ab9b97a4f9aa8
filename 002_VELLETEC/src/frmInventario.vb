''' <summary>
''' Records a stock count for one warehouse: a header (number, date, warehouse, observation) and a
''' detail table of products showing the system quantity, the counted quantity and their difference.
''' Products reach the shared dtDetalle either one at a time, when OcxCodigoBarra2 raises a
''' selection (CargarProducto), or all at once (CargarTodos), and ListarDetalle then rebinds the
''' grid and locks the header while rows exist. Guardar sends the header to SpInventario; only on
''' insert does InsertarDetalle then send every detail row in one batch, and afterwards the record
''' is reloaded through CargarOperacion. The vNuevo flag separates an unsaved count from a loaded
''' one and decides what BloquearCabecera, ControlDatos and the save buttons allow, while Navegar
''' moves between stored counts by IDTransaccion.
''' </summary>
Public Class frmInventario

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CData As New CData

    'PROPIEDADES
    Property IDTransaccion As Integer
    Property IDOperacion As Integer
    ''' <summary>
    ''' True once a count was saved, for frmInventario2 to list it.
    ''' </summary>
    Property Procesado As Boolean
    
    ''' <summary>
    ''' Takes its columns from VDetalleInventario, so rows built by CargarProducto and CargarTodos
    ''' have the columns InsertarDetalle later reads (IdProducto, Sistema, Conteo, CostoUnitario).
    ''' </summary>
    Dim dtDetalle As New DataTable
    Dim vControles() As Control
    ''' <summary>
    ''' True while a count is being built and not yet saved; CargarOperacion sets it to False, and
    ''' Nuevo and Inicializar set it back to True.
    ''' </summary>
    Dim vNuevo As Boolean
    Dim dtOperaciones As New DataTable
    Dim dtDepositos As New DataTable
    ''' <summary>
    ''' Raised only while CargarOperacion fills the controls from a stored record.
    ''' </summary>
    Dim Cargando As Boolean = False

    Sub Inicializar()

        'Funciones
        Me.KeyPreview = True
        ' The new Button has no Click handler and is not placed on the form, so Enter does not
        ' fire any of the form's visible buttons.
        Me.AcceptButton = New Button

        ' This is set before CargarInformacion, but that method navigates to the latest record,
        ' and if one is found CargarOperacion turns vNuevo back to False.
        vNuevo = True

        'Establecemos el ID de operacion INVENTARIO
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "INVENTARIO", "INV")

        ' Loads the warehouse list first, because the last stored count shown next needs the
        ' combo's data source to show its warehouse.
        CargarInformacion()

        ' Enter in the observation box is instead handled by txtObservacion_PreviewKeyDown, which
        ' jumps to the barcode field.
        txtObservacion.EnterMoveNextControl = False

        Me.ActiveControl = txtFecha
        txtFecha.Focus()

        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        ' The control array is rebuilt from empty, so repeated calls don't register the
        ' observation box twice.
        vControles = {}
        CSistema.CargaControl(vControles, txtObservacion)

        ' Top(0) returns no rows, and Clone keeps only the schema, giving an empty detail table
        ' with the right columns.
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleInventario", "", 30, False, True, True).Clone

        ' Only active warehouses of the current entity are listed, sorted by the second column,
        ' the "Suc-Dep" display name.
        dtDepositos = CSistema.ExecuteToDataTable(" Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " And Activo='True' Order By 2", "", 30, True, True, True).Copy
        'Depositos
        cbxDepositoSalida.Properties.ValueMember = dtDepositos.Columns("ID").ToString
        cbxDepositoSalida.Properties.DisplayMember = dtDepositos.Columns("Suc-Dep").ToString
        cbxDepositoSalida.Properties.DataSource = dtDepositos.Copy

        ' The form opens on the most recent count; when none exists, Navegar keeps the previous ID
        ' and loads nothing.
        Navegar(ENUMNavegar.Ultimo)

    End Sub

    Sub NuevaOperacion()

        Dim Numero As Integer

        ' IsNull turns an empty table into 0, so the first count gets number 1; with a current
        ' maximum of 41 the next number shown is 42.
        Numero = CSistema.ExecuteScalar("Select IsNull((Select MAX(Numero) From Inventario Where IDEntidad=" & vgIDEntidad & "),0)", "", 10, True, True)

        txtNro.EditValue = Numero + 1

    End Sub

    Sub Nuevo()

        vNuevo = True

        ' Again only the schema is kept, which discards the rows of any count shown before.
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleInventario Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        'Comprobante
        NuevaOperacion()

        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False

        GridControl1.DataSource = Nothing
        ' With vNuevo True this unlocks the header and also makes the Conteo column editable.
        BloquearCabecera(False)

        txtCantidadTotal.Text = Nothing

        btnOpcionesDetalles.Enabled = True
        OcxCodigoBarra2.Enabled = True

        'Predeterminado
        cbxDepositoSalida.EditValue = Nothing
        txtObservacion.EditValue = Nothing
        txtFecha.EditValue = Now

        ' The detail is empty, so ListarDetalle leaves the header unlocked until the first product
        ' is added.
        ListarDetalle()

    End Sub

    Sub NuevoDetalle()
        OcxCodigoBarra2.Nuevo()
    End Sub

    Sub CargarProducto()

        ' Stock is looked up per warehouse, so nothing is added until a numeric warehouse ID is
        ' chosen.
        If IsNumeric(cbxDepositoSalida.EditValue) = False Then
            Exit Sub
        End If

        If OcxCodigoBarra2.Seleccionado = False Then
            Exit Sub
        End If

        Dim ExistenciaDeposito As Decimal
        ExistenciaDeposito = 0

        'Existencia
        ExistenciaDeposito = CSistema.ExecuteScalar("Select dbo.FExistenciaProducto(" & vgIDEntidad & ", " & OcxCodigoBarra2.IDProducto.ToString & ", " & cbxDepositoSalida.EditValue & ")", "", 10, True, True)

        ' A product already in the detail is ignored; the method leaves before NuevoDetalle, so
        ' the barcode control is not reset.
        For Each r As DataRow In dtDetalle.Rows
            If r("IDProducto").ToString = OcxCodigoBarra2.IDProducto.ToString Then
                Exit Sub
            End If
        Next

        Dim oRow As DataRow
        oRow = dtDetalle.NewRow

        'ITEMS
        oRow("IDProducto") = OcxCodigoBarra2.IDProducto.ToString
        oRow("Referencia") = OcxCodigoBarra2.txtReferencia.EditValue
        oRow("Producto") = OcxCodigoBarra2.txtDescripcion.EditValue
        oRow("CodigoBarra") = OcxCodigoBarra2.txtCodigo.EditValue
        oRow("Sistema") = (ExistenciaDeposito)
        oRow("Conteo") = 0
        ' Conteo starts at 0, so Diferencia starts at minus the system stock: Sistema 15 gives
        ' Diferencia -15.
        oRow("Diferencia") = oRow("Conteo") - oRow("Sistema")

        dtDetalle.Rows.Add(oRow)

        ' Now that a row exists, ListarDetalle locks the header, so the warehouse can't change
        ' under the stock figures already loaded.
        ListarDetalle()

        OcxCodigoBarra2.Focus()

        ' Clears the barcode control for the next product.
        NuevoDetalle()

    End Sub

    ''' <summary>
    ''' Unlike CargarProducto, this reads stock through FExistenciaProductoReal and takes every
    ''' product flagged ControlarExistencia=1, without a per-product duplicate check.
    ''' </summary>
    Sub CargarTodos()

        If IsNumeric(cbxDepositoSalida.EditValue) = False Then
            Exit Sub
        End If

        'ITEMS
        dtDetalle.Rows.Clear()

        Dim dt As DataTable
        dt = CSistema.ExecuteToDataTable("Select  'IDProducto'=ID, Referencia, 'Producto'=Descripcion, Codigobarra, 'Sistema'=dbo.FExistenciaProductoReal(IDEntidad, ID, " & cbxDepositoSalida.EditValue & ")  From Producto Where IDEntidad=" & vgIDEntidad & " And ControlarExistencia=1", "", 30, True, True, True)

        Dim oRow As DataRow
        For Each r As DataRow In dt.Rows

            oRow = dtDetalle.NewRow

            oRow("IDProducto") = r("IDProducto")
            oRow("Referencia") = r("Referencia")
            oRow("Producto") = r("Producto")
            ' The query returns "Codigobarra"; it is copied into the table's "CodigoBarra" column.
            oRow("CodigoBarra") = r("Codigobarra")
            oRow("Sistema") = r("Sistema")
            oRow("Conteo") = 0
            oRow("Diferencia") = oRow("Conteo") - oRow("Sistema")
            dtDetalle.Rows.Add(oRow)

        Next

        ListarDetalle()

        OcxCodigoBarra2.Focus()

        NuevoDetalle()

    End Sub

    ''' <summary>
    ''' Rebinds the grid to dtDetalle, sets visible and numeric columns, locks or unlocks the header
    ''' by row count and shows the number of rows.
    ''' </summary>
    Sub ListarDetalle()

        Dim CantidadProducto As Integer = 0
        Dim Total As Integer = 0

        'Cargamos el grid
        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Formato
        CSistema.DataGridColumnasVisibles(dgvProducto, {"Producto", "CodigoBarra", "Referencia", "Sistema", "Conteo", "Diferencia"})
        ' The three quantity columns are shown as numbers with 2 decimals.
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Sistema", "Conteo", "Diferencia"}, False, 2)

        'Reajustar cabecera
        If dgvProducto.RowCount > 0 Then
            BloquearCabecera(True)
        Else
            BloquearCabecera(False)
        End If

        txtCantidadTotal.Text = dtDetalle.Rows.Count

    End Sub

    ''' <summary>
    ''' With an ID the record is looked up by IDTransaccion; with the default 0 it is looked up by
    ''' the number typed in txtNro. The parameter has the same name as the property, so assignments
    ''' inside this method change only the local value.
    ''' </summary>
    Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim dt As DataTable
        Dim SQL As String = ""
        Dim vWhere As String = ""
        Dim lblleyenda As String = ""
        Dim lblUsuarioAnulacion As String = "" 'Rechazo

        'Cargamos el nro por el ID al variar el numero
        If IDTransaccion > 0 Then
            vWhere = "Select * From VInventario Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & ""
        Else
            vWhere = "Select * From VInventario Where IDEntidad=" & vgIDEntidad & " And Numero=" & Val(CStr(txtNro.EditValue))
        End If

        dt = CSistema.ExecuteToDataTable(vWhere, "", 30, True, True, True)

        ' A failed query returns no table, and the form is left as it was.
        If dt Is Nothing Then
            Exit Sub
        End If

        ' An unknown number only shows a warning; the controls keep their previous contents.
        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Cargando = True

        'Cargamos lo minimo e indispensables
        With dt.Rows(0)

            IDTransaccion = .Item("IDTransaccion")
            CSistema.CargarRowEnControl(dt.Rows(0), "Numero", txtNro, False)
            CSistema.CargarRowEnControl(dt.Rows(0), "Fecha", txtFecha, False)
            CSistema.CargarRowEnControl(dt.Rows(0), "IDDepositoSalida", cbxDepositoSalida, False)
            CSistema.CargarRowEnControl(dt.Rows(0), "Observacion", txtObservacion, False)

            ' The warehouse finally shown comes from the IDDeposito column and overrides the value
            ' set two lines above; the change also reaches OcxCodigoBarra2 through
            ' cbxDepositoSalida_EditValueChanged.
            cbxDepositoSalida.EditValue = .Item("IDDeposito")

            ' Shows who registered the count and when, as "user - short date short time".
            lblleyenda = .Item("Usuario") & " - " & CDate(.Item("FechaTransaccion")).ToShortDateString & " " & CDate(.Item("FechaTransaccion")).ToShortTimeString
            lblRegistro.Text = lblleyenda
            lblRegistro.Visible = True

            ' A cancelled count also shows who cancelled it and when, plus the cancelled label.
            If CBool(.Item("Anulado")) Then
                lblUsuarioAnulacion = .Item("UsuarioAnulacion") & " - " & CDate(.Item("FechaAnulacion")).ToShortDateString & " " & CDate(.Item("FechaAnulacion")).ToShortTimeString
                lblRegistroAnulacion.Text = lblUsuarioAnulacion
                lblRegistroAnulacion.Visible = True
                lblAnulado.Visible = True
            Else
                lblRegistroAnulacion.Visible = False
                lblAnulado.Visible = False
            End If

        End With

        'Detalle
        SQL = ""
        If IDTransaccion > 0 Then
            ' Uses the local ID read from the header row, so the detail matches the loaded header
            ' even when the lookup was by number.
            SQL = "Select * From VDetalleInventario Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        ' This call still runs with the earlier vNuevo value; the call at the end repeats it once
        ' vNuevo is False.
        BloquearCabecera(True)

        dtDetalle = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
        ListarDetalle()

        Cargando = False

        vNuevo = False
        ' With vNuevo now False, the barcode control becomes read-only, the options buttons are
        ' disabled and the grid can't be edited.
        BloquearCabecera(True)

    End Sub

    ''' <summary>
    ''' Rebinds the grid and shows the row count, without the column formatting or header locking
    ''' that ListarDetalle applies.
    ''' </summary>
    Sub DetalleInventario()

        Dim Total As Integer = 0
        Dim TotalImpuesto As Integer = 0

        'Cargamos el grid
        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Total
        Total = dgvProducto.RowCount
        txtCantidadTotal.Text = Total

    End Sub

    ''' <summary>
    ''' The returned row must carry Procesado and Mensaje, and on insert also IDTransaccion; a
    ''' Procesado of False shows Mensaje and stops before anything else runs.
    ''' </summary>
    Sub Guardar(Operacion As CSistema.NUMOperacionesRegistro)

        Dim dtRetorno As DataRow

        If Operacion = CSistema.NUMOperacionesRegistro.ANULAR Then
            ' Only cancellation asks for confirmation; answering No leaves before anything is
            ' sent.
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim SQL As String = "Exec SpInventario "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@Numero", txtNro.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)
        CSistema.ConcatenarParametro(SQL, "@IDDepositoInventario", cbxDepositoSalida.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.Text, False)
        ' Always sent as "False"; a cancellation is requested through @Operacion with the value
        ' ANULAR.
        CSistema.ConcatenarParametro(SQL, "@Anulado", "False", False)
        ' The enum member's name (for example INS, UPD or ANULAR) becomes the operation text.
        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        'Buscamos el registro segun ID devuelto
        dtRetorno = Nothing

        ' This overload fills dtRetorno with the first result row and returns False when execution
        ' fails, in which case nothing more is done.
        If CSistema.ExecuteToDataTable(dtRetorno, SQL, "", 30) = False Then
            Exit Sub
        End If

        'Grabamos
        If CBool(dtRetorno("Procesado")) = False Then
            MessageBox.Show(dtRetorno("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Procesado = True

        'Grabamos
        If Operacion = CSistema.NUMOperacionesRegistro.INS Then
            ' Only an insert gets a new ID from the server; for an update or cancellation the
            ' current ID is kept.
            IDTransaccion = dtRetorno("IDTransaccion")
        End If

        'REGISTRAMOS EL DETALLE Si todo sale bien
        Dim Resultado As Boolean = True

        ' Detail rows are sent only for new counts; an update or cancellation sends just the
        ' header.
        If IDTransaccion > 0 And Operacion = CSistema.NUMOperacionesRegistro.INS Then
            If InsertarDetalle(IDTransaccion, CSistema.NUMOperacionesRegistro.INS) = False Then
                Exit Sub
            End If
        End If

        ' Reloading shows the stored state and sets vNuevo to False, which locks the form.
        CargarOperacion(IDTransaccion)

        If Resultado = True Then
            CargarOperacion(IDTransaccion)
        End If

    End Sub

    ''' <summary>
    ''' Builds one "Exec SpDetalleInventario" line per detail row and runs them together: three rows
    ''' give three lines joined by CRLF in one call. Quantities are formatted with 2 decimals before
    ''' they are added.
    ''' </summary>
    Function InsertarDetalle(IDTransaccion As Integer, Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        Dim Resultado As Boolean = True
        Dim SQLDetalle As String = ""

        For Each oRow As DataRow In dtDetalle.Rows

            Dim SQL As String = "Exec SpDetalleInventario "
            CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
            CSistema.ConcatenarParametro(SQL, "@IDProducto", oRow("IdProducto").ToString, False)
            CSistema.ConcatenarParametro(SQL, "@Sistema", CSistema.FormatoNumeroBaseDatos(oRow("Sistema"), False, 2), False)
            CSistema.ConcatenarParametro(SQL, "@Conteo", CSistema.FormatoNumeroBaseDatos(oRow("Conteo").ToString, False, 2), False)
            CSistema.ConcatenarParametro(SQL, "@CostoUnitario", CSistema.FormatoNumeroBaseDatos(oRow("CostoUnitario").ToString, False, 2), False)
            ' Each row is sent with "INS", whatever operation was passed in.
            CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)

            SQLDetalle = SQLDetalle + SQL + vbCrLf

        Next

        CSistema.ExecuteNonQuery(SQLDetalle, "", 10, True)

        Return Resultado

    End Function

    ''' <summary>
    ''' Bloquear controls only the header fields; whether details can be added or edited depends on
    ''' vNuevo.
    ''' </summary>
    Sub BloquearCabecera(Bloquear As Boolean)

        txtFecha.Properties.ReadOnly = Bloquear
        cbxDepositoSalida.Properties.ReadOnly = Bloquear

        txtObservacion.Properties.ReadOnly = Bloquear

        If vNuevo = True Then
            OcxCodigoBarra2.SoloLectura = False
            btnOpcionesDetalles.Enabled = True
            ' Conteo is the only column the user can edit in a new count.
            CSistema.DataGridColumnasEditables(dgvProducto, {"Conteo"})
        Else
            OcxCodigoBarra2.SoloLectura = True
            btnOpcionesDetalles.Enabled = False
            dgvProducto.OptionsBehavior.Editable = False
        End If

    End Sub

    ''' <summary>
    ''' Unsaved work is discarded by loading the latest stored count; with no stored counts the form
    ''' stays as it is.
    ''' </summary>
    Sub Cancelar()
        Navegar(ENUMNavegar.Ultimo)
    End Sub

    Sub EliminarProducto()

        ' Only the focused row is removed, even when more rows are selected.
        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        dgvProducto.GetFocusedDataRow().Delete()
        ListarDetalle()

        If dgvProducto.RowCount < 1 Then
            BloquearCabecera(False)
        Else
            BloquearCabecera(True)
        End If

    End Sub


    Sub Consultar()

    End Sub

    Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    ''' <summary>
    ''' Each case reads a target ID for the current entity. A result of 0 means there is no such
    ''' record, so the previous ID is restored and the display does not change; for example,
    ''' Anterior on the first number stays put.
    ''' </summary>
    Sub Navegar(IrA As ENUMNavegar)

        Dim IDTransaccionAnterior As Integer = IDTransaccion
        Dim Where As String = ""

        Select Case IrA

            Case ENUMNavegar.Primero

                ' First and last use the lowest and highest IDTransaccion, while previous and next
                ' compare and order by Numero.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From Inventario Where IDEntidad=" & vgIDEntidad & "  ", "", 10, True, True)

            Case ENUMNavegar.Anterior

                ' Val turns a non-numeric number box into 0, so Anterior then finds nothing and
                ' the current record stays.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From Inventario Where IDEntidad=" & vgIDEntidad & " And Numero<" & Val(CStr(txtNro.EditValue)) & " Order By Numero Desc), 0)", "", 10, True, True)

            Case ENUMNavegar.Siguiente

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From Inventario Where IDEntidad=" & vgIDEntidad & " And Numero>" & Val(CStr(txtNro.EditValue)) & " Order By Numero Asc), 0)", "", 10, True, True)

            Case ENUMNavegar.Ultimo

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From Inventario Where IDEntidad=" & vgIDEntidad, "", 10, True, True)

        End Select

        If IDTransaccion = 0 Then
            IDTransaccion = IDTransaccionAnterior
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)

    End Sub

    Sub Imprimir()
    End Sub

    ''' <summary>
    ''' Enter loads the typed number; Up and Down change it by one and load it, so 5 becomes 6 with
    ''' Up. Down stops at 1 and never asks for number 0.
    ''' </summary>
    Sub ManejarTecla(e As KeyEventArgs)

        'Buscar por numero
        If e.KeyCode = Keys.Enter Then
            CargarOperacion()
        End If

        'Ascendente
        If e.KeyCode = Keys.Up Then

            Dim vNumero As String = txtNro.Text

            If IsNumeric(vNumero) = False Then
                Exit Sub
            End If

            vNumero = CInt(vNumero) + 1
            txtNro.Text = vNumero
            txtNro.SelectAll()
            CargarOperacion()

        End If

        If e.KeyCode = Keys.Down Then

            Dim vNumero As String = txtNro.Text

            If IsNumeric(vNumero) = False Then
                Exit Sub
            End If

            If CInt(vNumero) = 1 Then
                Exit Sub
            End If

            vNumero = CInt(vNumero) - 1
            txtNro.Text = vNumero
            txtNro.SelectAll()
            CargarOperacion()

        End If

        ' The key defined in vgKeyNuevoRegistro only resets the barcode control; it does not start
        ' a new count.
        If e.KeyCode = vgKeyNuevoRegistro Then
            NuevoDetalle()
        End If

    End Sub

    ''' <summary>
    ''' Defaults are filled only while building a new count; on a loaded record leaving a field
    ''' changes nothing.
    ''' </summary>
    Sub ControlDatos(Control As String)

        If vNuevo = False Then
            Exit Sub
        End If

        Select Case Control
            Case "Fecha"

                If IsDate(txtFecha.EditValue) = False Then
                    ' An empty or invalid date is replaced by the current date and time.
                    txtFecha.EditValue = Now
                End If

            Case "DepositoSalida"

                ' The user's default warehouse vgIDDeposito is filled in only while the header is
                ' editable and no numeric warehouse is chosen.
                If cbxDepositoSalida.Properties.ReadOnly = False Then
                    If IsNumeric(cbxDepositoSalida.EditValue) = False Then
                        cbxDepositoSalida.EditValue = vgIDDeposito
                    End If
                End If

        End Select

    End Sub

    Private Sub frmInventario_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If txtNro.Focused = True Then
            Exit Sub
        End If

    End Sub

    Private Sub frmInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmInventario_Click(sender As Object, e As EventArgs) Handles MyBase.Click
        Consultar()
    End Sub

    ''' <summary>
    ''' Home, Down, Up and End go to the first, previous, next and last count; the numeric keypad +
    ''' starts a new count.
    ''' </summary>
    Private Sub txtNro_KeyUp(sender As Object, e As KeyEventArgs) Handles txtNro.KeyUp

        Select Case e.KeyCode

            Case Keys.Home
                Navegar(ENUMNavegar.Primero)
            Case Keys.Down
                Navegar(ENUMNavegar.Anterior)
            Case Keys.Up
                Navegar(ENUMNavegar.Siguiente)
            Case Keys.End
                Navegar(ENUMNavegar.Ultimo)
            Case Keys.Add
                Nuevo()

        End Select


    End Sub

    Private Sub btnAnterior_Click(sender As Object, e As EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub

    Private Sub btnSiguiente_Click(sender As Object, e As EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub

    Private Sub btnUltimo_Click(sender As Object, e As EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub

    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        Nuevo()
        txtFecha.Focus()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    Private Sub btnAnular_Click(sender As Object, e As EventArgs) Handles btnAnular.Click
        Guardar(CSistema.NUMOperacionesRegistro.ANULAR)
    End Sub

    Private Sub btnOpcionesDetalles_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick
        ' The options buttons are told apart by caption, and only "ELIMINAR" does anything.
        Select Case e.Button.Properties.Caption
            Case "ELIMINAR" : EliminarProducto()
        End Select
    End Sub

    
    Private Sub btnMovimientoStock_Click(sender As Object, e As EventArgs) Handles btnMovimientoStock.Click
        Consultar()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' A new count is inserted; a loaded one is sent as an update, header only.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If

    End Sub

    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        ' Unlike Guardar, this only inserts and does nothing on a count that was loaded.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        End If
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    

    Private Sub txtFecha_Leave(sender As Object, e As EventArgs) Handles txtFecha.Leave
        ControlDatos("Fecha")
    End Sub


    Private Sub cbxDepositoSalida_EditValueChanged(sender As Object, e As EventArgs) Handles cbxDepositoSalida.EditValueChanged
        ' Keeps the barcode control's warehouse the same as the header's, including when
        ' CargarOperacion sets it.
        OcxCodigoBarra2.DepositoSalida = cbxDepositoSalida.EditValue
    End Sub

    Private Sub cbxDepositoSalida_Leave(sender As Object, e As EventArgs) Handles cbxDepositoSalida.Leave
        ControlDatos("DepositoSalida")
    End Sub

    Private Sub txtObservacion_Leave(sender As Object, e As EventArgs) Handles txtObservacion.Leave
        ControlDatos("Observacion")
    End Sub

    Private Sub txtObservacion_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles txtObservacion.PreviewKeyDown
        ' Tab and Enter both move from the observation box to the barcode field, the next step
        ' when entering a count.
        Select Case e.KeyCode
            Case Keys.Tab
                OcxCodigoBarra2.txtCodigo.Focus()
            Case Keys.Enter
                OcxCodigoBarra2.txtCodigo.Focus()
        End Select
    End Sub

    Private Sub btnAgregarTodos_Click(sender As Object, e As EventArgs) Handles btnAgregarTodos.Click
        CargarTodos()
    End Sub

  
    Private Sub btnAgregarClasificacion1_Click(sender As Object, e As EventArgs) Handles btnAgregarClasificacion1.Click
    End Sub

    ''' <summary>
    ''' Each product selected in the barcode control is added to the detail through CargarProducto.
    ''' </summary>
    Private Sub OcxCodigoBarra2_ProductoSeleccionado(IDProducto As Integer) Handles OcxCodigoBarra2.ProductoSeleccionado
        CargarProducto()
    End Sub

End Class
