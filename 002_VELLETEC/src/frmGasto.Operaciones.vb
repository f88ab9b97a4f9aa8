' Records and reviews expenses. Nuevo clears the header and reloads the lookup lists for a new
' entry. Guardar sends the header to SpGasto and then each positive tax-row total to
' SPDetalleImpuesto. CargarOperacion reads a saved expense back into the controls. The shared flag
' vNuevo decides whether CargarImpuesto shows the entity's empty tax template with an editable
' Total column or the saved rows of IDTransaccion as read-only, so vNuevo must be set before
' CargarImpuesto runs. Navigation by keys or buttons moves IDTransaccion among the expenses of the
' selected entity and branch, and each successful move or complete save ends in CargarOperacion,
' which locks the header again.
Partial Public Class frmGasto
    Inherits DevExpress.XtraEditors.XtraForm

    'FUNCIONES
    Sub Nuevo()

        ' vNuevo must be True before CargarImpuesto runs at the end, so the tax grid shows the
        ' blank template with an editable Total column.
        vNuevo = True
        ' The proposed number is the highest Numero of this entity's expenses plus one, so a
        ' maximum of 41 gives 42. IsNull turns the empty result of an entity with no expenses into
        ' 1.
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VGasto Where IDEntidad=" & vgIDEntidad & "), 1) ", "", 10, True, True)

        ' The registration and cancellation labels describe a loaded record, so they are hidden
        ' for a new one.
        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False

        'Bloquear cabecera
        BloquearCabecera(False)

        'Proveedor
        cbxProveedor.EditValue = Nothing
        ' Each supplier shows as its name followed by its RUC in parentheses, and Order By 2 sorts
        ' the list by that combined text.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'= RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Concepto
        CSistema.SqlToComboBox(cbxConcepto, "Select ID, Descripcion From VConcepto Where IDEntidad=" & vgIDEntidad, "", True)

        'Tipo Comprobante
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

        'Sucural
        cbxSucursal.EditValue = Nothing
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad, "", True)

        'Otros
        txtObservacion.Text = Nothing
        txtComprobante.Text = Nothing
        txtFecha.EditValue = Today

        txtFecha.EditValue = Now
        cbxCondicion.SelectedIndex = 0

        'Vencimiento
        txtPlazo.Properties.ReadOnly = True
        ' These two lines run after BloquearCabecera(False), so the term and due date stay
        ' read-only on a new entry even though the rest of the header is unlocked.
        txtVencimiento.Properties.ReadOnly = True

        ' With vNuevo True this loads the empty tax template and resets both total boxes from its
        ' sums.
        CargarImpuesto()

        cbxProveedor.Focus()

    End Sub

    ''' <summary>
    ''' True makes the header controls read-only, as CargarOperacion does after loading a record,
    ''' and False unlocks them for a new entry. The tax grid's editability is set separately in
    ''' CargarImpuesto.
    ''' </summary>
    Sub BloquearCabecera(Bloquear As Boolean)

        'Cabecera
        txtFecha.Properties.ReadOnly = Bloquear
        txtComprobante.Properties.ReadOnly = Bloquear
        txtObservacion.Properties.ReadOnly = Bloquear
        txtVencimiento.Properties.ReadOnly = Bloquear
        txtPlazo.Properties.ReadOnly = Bloquear

        cbxTipoComprobante.Properties.ReadOnly = Bloquear
        cbxConcepto.Properties.ReadOnly = Bloquear
        cbxProveedor.Properties.ReadOnly = Bloquear
        cbxCondicion.Properties.ReadOnly = Bloquear
        cbxSucursal.Properties.ReadOnly = Bloquear


    End Sub

    ''' <summary>
    ''' The grid's source follows vNuevo: a new expense reads the entity's tax template, and a
    ''' loaded one reads the rows saved under IDTransaccion. The Total and IVA boxes are then filled
    ''' from the column sums.
    ''' </summary>
    Sub CargarImpuesto()

        Dim SQL As String = "Select * From VImpuestoGridView Where IDEntidad=" & vgIDEntidad & " "

        dgvTotales.Columns.Clear()

        If vNuevo = True Then
            SQL = "Select * From VImpuestoGridView Where IDEntidad=" & vgIDEntidad & " "
        Else
            SQL = "Select * From VImpuestoGridViewTransaccion Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " "
        End If

        CSistema.SqlToDataGrid(dgvTotales, SQL, "", 30, True)

        'OCultamos las columnas
        CSistema.DataGridColumnasOculas(dgvTotales, {"ID", "IDTransaccion", "IDEntidad", "FactorDiscriminado", "FactorImpuesto"})

        'Formato
        CSistema.DataGridColumnasNumericas(dgvTotales, {"Total", "IVA", "Neto"}, False, 2)

        'Habilitar la Columna Total para edicion
        If vNuevo = True Then
            ' Only the Total column is made editable, so it is the one value the user types for
            ' each tax row.
            CSistema.DataGridColumnasEditables(dgvTotales, {"Total"})
        Else
            ' A saved expense's tax rows cannot be edited at all.
            dgvTotales.OptionsBehavior.Editable = False
        End If

        'Calculamos el total de la compra
        Dim Total As Decimal = CSistema.gridSumColumn(dgvTotales, "Total")
        ' Both totals are column sums, so rows with Total 110 and 50 give 160 in txtTotal.
        Dim Iva As Decimal = CSistema.gridSumColumn(dgvTotales, "IVA")

        txtTotal.Text = CSistema.FormatoNumero(Total, False, 2)
        txtTotalIVA.Text = CSistema.FormatoNumero(Iva, False, 2)

    End Sub

    ''' <summary>
    ''' Cancelling drops the unsaved entry by loading the last expense of the selected branch. If
    ''' that branch has none, Navegar keeps IDTransaccion and loads nothing.
    ''' </summary>
    Sub Cancelar()

        Navegar(ENUMNavegar.Ultimo)

    End Sub

    ''' <summary>
    ''' Builds the SpGasto call from the header controls. On an insert, the new IDTransaccion from
    ''' the reply is stored before the tax rows are saved under it, and the form is reloaded only
    ''' when every step succeeds.
    ''' </summary>
    Sub Guardar(Operacion As CSistema.NUMOperacionesRegistro)

        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then

            ' Answering No sends nothing to the database.
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        'Cargamos el comando
        Dim cmd As String = "Exec SpGasto "
        CSistema.ConcatenarParametro(cmd, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(cmd, "@Numero", txtNro.EditValue, False)
        CSistema.ConcatenarParametro(cmd, "@IDTipoComprobante", cbxTipoComprobante.EditValue, False)
        CSistema.ConcatenarParametro(cmd, "@Comprobante", txtComprobante.EditValue, False)
        CSistema.ConcatenarParametro(cmd, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)
        CSistema.ConcatenarParametro(cmd, "@IDConcepto", cbxConcepto.EditValue, False)
        CSistema.ConcatenarParametro(cmd, "@Observacion", txtObservacion.EditValue, False)
        ' The header total is summed again from the grid, not read from txtTotal, so grid edits
        ' made after txtTotal was filled are included.
        Dim Total As Decimal = CSistema.gridSumColumn(dgvTotales, "Total")
        CSistema.ConcatenarParametro(cmd, "@Total", CSistema.FormatoMonedaBaseDatos(Total, False), False)
        CSistema.ConcatenarParametro(cmd, "@Credito", Credito.ToString(), False)

        CSistema.ConcatenarParametro(cmd, "@IDProveedor", cbxProveedor.EditValue, False)
        CSistema.ConcatenarParametro(cmd, "@IDSucursalOperacion", cbxSucursal.EditValue, False)

        'Valores por defecto
        CSistema.ConcatenarParametro(cmd, "@Operacion", Operacion.ToString(), False)
        CSistema.ConcatenarParametro(cmd, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(cmd, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(cmd, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(cmd, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(cmd, "@IDTerminal", vgIDTerminal, False)

        'Ejecutamos
        Dim oRow As DataRow
        ' The reply row is read for Procesado and Mensaje, and on inserts for IDTransaccion.
        Dim dt As DataTable = CSistema.ExecuteToDataTable(cmd, "", 30, True, True, True)

        ' Either a null table or an empty one stops the save before any tax row is sent.
        If dt Is Nothing Then
            MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        oRow = dt.Rows(0)

        ' When Procesado is False, the procedure's own message is shown and no tax rows are saved.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Operacion = CSistema.NUMOperacionesRegistro.INS Then

            ' Only an insert takes the id from the reply. Other operations keep the current
            ' IDTransaccion.
            IDTransaccion = oRow("IDTransaccion")

        End If

        'Guardar Impuesto
        If GuardarImpuesto(IDTransaccion) = False Then
            ' If a tax row fails, the header stays saved but the form is not reloaded.
            Exit Sub
        End If

        If True Then
            ' Reloading from the database shows the stored state and locks the header through
            ' CargarOperacion.
            CargarOperacion(IDTransaccion)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when every row with a positive Total got a reply row. Rows with a Total of
    ''' zero or less are skipped and nothing is sent for them. The loop stops at the first failure,
    ''' and rows already sent stay saved.
    ''' </summary>
    Function GuardarImpuesto(IDTransaccion As Integer) As Boolean

        ' The result starts False, so each Exit Function on failure returns False.
        GuardarImpuesto = False

        For i As Integer = 0 To dgvTotales.RowCount - 1
            'Cargamos el comando
            Dim cmd As String = "Exec SPDetalleImpuesto "
            Dim Total As Decimal = CDec(CSistema.DataGridGetCellValue(dgvTotales, "Total", i))

            If Total <= 0 Then
                Continue For
            End If

            CSistema.ConcatenarParametro(cmd, "@IDEntidad", vgIDEntidad, False)
            CSistema.ConcatenarParametro(cmd, "@IDTransaccion", IDTransaccion, False)
            CSistema.ConcatenarParametro(cmd, "@IDImpuesto", CSistema.DataGridGetCellValue(dgvTotales, "ID", i), False)
            CSistema.ConcatenarParametro(cmd, "@Total", CSistema.FormatoMonedaBaseDatos(CSistema.DataGridGetCellValue(dgvTotales, "Total", i), True), False)

            'Ejecutamos
            Dim dt As DataTable = CSistema.ExecuteToDataTable(cmd, "", 30, True, True, True)

            If dt Is Nothing Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End If

            If dt.Rows.Count = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' Primero and Ultimo use the lowest and highest IDTransaccion, while Anterior and Siguiente
    ''' step by Numero from the number in txtNro. Every query is limited to the entity and the
    ''' selected branch.
    ''' </summary>
    Sub Navegar(IrA As ENUMNavegar)

        ' With no branch selected, the user's own branch is used, so the queries always have a
        ' branch id to filter on.
        If IsNumeric(cbxSucursal.EditValue) = False Then
            cbxSucursal.EditValue = vgIDSucursal
        End If

        ' Kept so that a move that finds nothing can restore the current id.
        Dim IDTransaccionAnterior As Integer = IDTransaccion

        ' Nothing when txtNro holds no whole number. In that case Anterior and Siguiente do
        ' nothing.
        Dim vNumero As String = NumeroSQL()

        Select Case IrA
            Case ENUMNavegar.Primero
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VGasto Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & "", "", 10, True, True)
            Case ENUMNavegar.Anterior
                If vNumero Is Nothing Then
                    Exit Sub
                End If
                ' Takes the highest Numero below the current one. From 42, with 40 and 41 on file,
                ' this moves to 41. IsNull gives 0 when no earlier number exists.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VGasto Where IDEntidad=" & vgIDEntidad & " And  Numero<" & vNumero & " and IDSucursalOperacion= " & cbxSucursal.EditValue & " Order By Numero Desc), 0)", "", 10, True, True)
            Case ENUMNavegar.Siguiente
                If vNumero Is Nothing Then
                    Exit Sub
                End If
                ' Takes the lowest Numero above the current one, or 0 when none exists.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VGasto Where IDEntidad=" & vgIDEntidad & " And  Numero>" & vNumero & " and IDSucursalOperacion= " & cbxSucursal.EditValue & " Order By Numero Asc), 0)", "", 10, True, True)
            Case ENUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VGasto Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & "", "", 10, True, True)
        End Select

        'Si es 0
        If IDTransaccion = 0 Then
            ' A result of 0 means there is no record in that direction, so the form stays on the
            ' record it already shows.
            IDTransaccion = IDTransaccionAnterior
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)

    End Sub

    ''' <summary>
    ''' Turns txtNro into invariant-culture integer text for SQL. For example, " 42 " gives "42",
    ''' while "4a" or an empty box gives Nothing.
    ''' </summary>
    Private Function NumeroSQL() As String

        Dim vNumero As Long

        If txtNro.EditValue Is Nothing OrElse Not Long.TryParse(txtNro.EditValue.ToString().Trim(), vNumero) Then
            Return Nothing
        End If

        Return vNumero.ToString(System.Globalization.CultureInfo.InvariantCulture)

    End Function

    ''' <summary>
    ''' Loads by IDTransaccion when it is positive, otherwise by the number in txtNro. It fills the
    ''' controls, shows the audit labels, and then switches the form to read-only mode.
    ''' </summary>
    Sub CargarOperacion(Optional IDTransaccion As Integer = 0)

        Dim SQL As String = ""

        'Consultamos
        If IDTransaccion > 0 Then
            SQL = "Select * From VGasto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            ' Without an id the lookup falls back to Numero, and it does nothing when txtNro holds
            ' no whole number.
            Dim vNumero As String = NumeroSQL()
            If vNumero Is Nothing Then
                Exit Sub
            End If
            SQL = "Select * From VGasto Where IDEntidad=" & vgIDEntidad & " And Numero=" & vNumero
        End If

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        ' A null table exits silently. Only an empty result warns the user.
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' If several rows share a Numero, only the first one is shown.
        Dim oRow As DataRow = dt.Rows(0)

        'Cargamos algunos valores importantes
        Me.IDTransaccion = oRow("IDTransaccion")

        'Datos generales
        CSistema.CargarRowEnControl(oRow, "Numero", txtNro, False)
        CSistema.CargarRowEnControl(oRow, "Fecha", txtFecha, False)
        CSistema.CargarRowEnControl(oRow, "IDTipoComprobante", cbxTipoComprobante, False)
        CSistema.CargarRowEnControl(oRow, "Comprobante", txtComprobante, False)
        CSistema.CargarRowEnControl(oRow, "IDConcepto", cbxConcepto, False)
        CSistema.CargarRowEnControl(oRow, "Observacion", txtObservacion, False)
        CSistema.CargarRowEnControl(oRow, "IDProveedor", cbxProveedor, False)
        CSistema.CargarRowEnControl(oRow, "IDSucursalOperacion", cbxSucursal, False)

        'Cargamos las propiedades de seguridad del registro
        Dim Registro As String = oRow("Usuario") & " - " & CDate(oRow("FechaTransaccion")).ToShortDateString & " " & CDate(oRow("FechaTransaccion")).ToShortTimeString
        Dim RegistroAnulacion As String

        ' The audit text is the user followed by the short date and short time of
        ' FechaTransaccion.
        lblRegistro.Text = Registro
        lblRegistro.Visible = True

        ' A cancelled record also shows who cancelled it and when, plus the annulled label.
        ' Otherwise both labels are hidden, so nothing from the previous record stays visible.
        If oRow("Eliminado") Then

            RegistroAnulacion = oRow("UsuarioEliminado") & " - " & CDate(oRow("FechaEliminado")).ToShortDateString & " " & CDate(oRow("FechaEliminado")).ToShortTimeString
            lblRegistroAnulacion.Text = RegistroAnulacion
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        ' vNuevo must turn False before CargarImpuesto, so the grid reads this record's saved tax
        ' rows as read-only. The header is locked after that.
        vNuevo = False
        CargarImpuesto()
        BloquearCabecera(True)


    End Sub

    Sub Imprimir()

    End Sub

    Sub Administrar()

    End Sub

    Sub AdministrarTipoComprobante()

        Dim frm As New frmTipoComprobante
        ' The combo is reloaded right after this call, so types added or changed there appear in
        ' the list.
        FGMostrarFormulario(Me, frm, "Tipos de Comprobantes", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        'Tipo Comprobante
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

    End Sub

    Sub AdministrarConcepto()

        Dim frm As New frmConcepto
        ' The concept list is reloaded the same way after the management form.
        FGMostrarFormulario(Me, frm, "Concepto", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        'Concepto
        CSistema.SqlToComboBox(cbxConcepto, "Select ID, Descripcion From VConcepto Where IDEntidad=" & vgIDEntidad, "", True)

    End Sub

    Sub Consultar()

        Dim frm As New frmConsultaGasto
        ' The query form starts from the current id, and the id it holds afterwards is loaded. If
        ' that id is 0, CargarOperacion falls back to the number in txtNro.
        frm.IDTransaccion = IDTransaccion
        frm.Inicializar()
        frm.WindowState = FormWindowState.Maximized
        FGMostrarFormulario(Me, frm, "Gasto", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, False)

        IDTransaccion = frm.IDTransaccion

        'Hay que cargar
        CargarOperacion(IDTransaccion)


    End Sub

    ''' <summary>
    ''' With Plazo True, the term is derived from the due date, so 1 March to 31 March gives 30
    ''' days. With False, txtPlazo days are added to txtFecha to set the due date.
    ''' </summary>
    Sub CalcularVencimiento(Plazo As Boolean)

        Dim vFecha As Date = CDate(txtFecha.EditValue)

        'Si es por plazo de dias
        If Plazo = True Then
            Dim vVencimiento As Date = CDate(txtVencimiento.EditValue)
            ' Both dates pass through ToShortDateString to drop the time of day, so 18:00 on one
            ' day to 09:00 the next counts as 1 day.
            txtPlazo.EditValue = DateDiff(DateInterval.Day, CDate(vFecha.ToShortDateString), CDate(vVencimiento.ToShortDateString))
        Else
            txtVencimiento.EditValue = vFecha.AddDays(txtPlazo.EditValue)
        End If

    End Sub

    ''' <summary>
    ''' While txtNro has focus, keys are left to the navigation shortcuts in txtNro_KeyUp. On any
    ''' other control the key goes to CSistema.SelectNextControl.
    ''' </summary>
    Private Sub frmGasto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        'Si el foco esta en el numero del comprobante, no hacemos nada, por los atajos del formulario
        If txtNro.Focused = True Then
            Exit Sub
        End If

        CSistema.SelectNextControl(Me, Keys.ControlKey)

    End Sub

    Private Sub frmGasto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Funciones
        Me.Inicializar()

    End Sub

    ''' <summary>
    ''' Home goes to the first expense, Down to the previous, Up to the next and End to the last.
    ''' The numeric keypad plus key starts a new entry.
    ''' </summary>
    Private Sub txtNro_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNro.KeyUp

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

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click

        Nuevo()

        cbxProveedor.Focus()

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        Cancelar()

    End Sub

    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub

End Class
