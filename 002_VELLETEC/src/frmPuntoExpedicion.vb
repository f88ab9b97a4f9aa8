''' <summary>
''' Maintains the point-of-issue records of the current entity (timbrado, validity dates, branch,
''' reference, numbering range and print type), with a grid that lists them and a detail panel for
''' editing. Load runs Inicializar, which fills the combos and the grid through CargarInformacion.
''' It inserts a FAT voucher type when the type combo is empty and an NCR type when no row has code
''' NCR. Focusing a grid row loads its detail through ObtenerInformacion. The button bar sets vNuevo
''' and calls Procesar, which validates the panel, sends every field to SpPuntoExpedicion and
''' relists. vControles, rebuilt by CargarInformacion, is the control list the CSistema helpers
''' reset and enable.
''' </summary>
Public Class frmPuntoExpedicion

  'CLASES
  Dim CSistema As New CSistema

  'OPERACION
  Dim vNuevo As Boolean

  'CONTROLES
  Dim vControles() As Windows.Forms.Control

  ''' <summary>
  ''' Runs once from Load. CargarInformacion must run before the row checks so the combo has a
  ''' DataSource, and it runs again after each insert so the new type shows in the combo and
  ''' vControles is rebuilt.
  ''' </summary>
  Sub Inicializar()

    ' Lets the form's KeyUp handler see Escape before the focused control does, so Escape closes
    ' the form from any field.
    Me.KeyPreview = True

    ' The accept button is a button that is never added to the form, so Enter clicks none of the
    ' visible buttons.
    Me.AcceptButton = New Button

    vNuevo = False

    chkEstado.IsOn = True

    CargarInformacion()

    'CONFIGURAR CONTROLES
    CSistema.InicializaControles(vControles)

    '20-05-2016

    If cbxTipoComprobante.Properties.DataSource.rows.count = 0 Then

      ' The FAT type is tied to the operation registered for frmVenta, which matches the FormName
      ' filter CargarInformacion uses to fill the combo.
      Dim IDOperacion As Integer = CSistema.ObtenerIDOperacion("frmVenta", "VENTAS CLIENTES", "FATCLI")

      ' The next ID is counted per entity: the highest existing ID plus one, or 1 when IsNull
      ' meets the NULL max of an entity with no types. For example, IDs 1 to 4 give 5.
      Dim ID As Integer = CSistema.ExecuteScalar("Select IsNull((Select Max(ID) + 1 From TipoComprobante Where IDEntidad=" & vgIDEntidad & "), 1)", "", 10, True, True)

      Dim vSQL As String = ""
      vSQL += "Insert Into TipoComprobante(IDEntidad, ID, Cliente, Proveedor, IDOperacion, Descripcion, Codigo, Resumen, Estado, ComprobanteTimbrado, CalcularIVA, IVAIncluido, LibroVenta, LibroCompra, Signo, Autonumerico, Deposito, Restar, HechaukaTipoDocumento, HechaukaTimbradoReemplazar, HechaukaNumeroTimbrado, EsInterno)"
      ' Values match the column list by position: Cliente 1, Proveedor 0, Signo '+', Autonumerico
      ' 1, EsInterno 0.
      vSQL += " Values(" & vgIDEntidad & ", " & ID & ", 1, 0, " & IDOperacion & ", 'FACTURA TIMBRADA', 'FAT', 'VENTAS', 1, 1, 1, 1, 1, 0, '+', 1, 0, 0, 0, 0, '', 0) "

      ' When the insert reports zero rows the form is asked to close, but Close doesn't leave this
      ' method, so the remaining steps still run.
      If CSistema.ExecuteNonQuery(vSQL, "", 10, True) = 0 Then Me.Close()

      'Cargamos los datos en los combos
      CargarInformacion()

    End If

    '20-05-2016
    '31-05-2016
    'Si no existe el tipo de comprobante Nota de credito, lo creamos
    Dim encontrado As Boolean = False
    ' Scans every type in the combo, both sales and credit-note types, for code NCR. The scan also
    ' runs right after the FAT insert above.
    For Each dr As DataRow In cbxTipoComprobante.Properties.DataSource.Rows
      If dr.Item("Codigo") = "NCR" Then encontrado = True : Exit For
    Next

    If encontrado = False Then

      ' The credit-note type is tied to the operation registered for frmNotaCredito, the other
      ' FormName in the combo filter.
      Dim IDOperacion As Integer = CSistema.ObtenerIDOperacion("frmNotaCredito", "NOTA DE CREDITO", "NCR")

      Dim ID As Integer = CSistema.ExecuteScalar("Select IsNull((Select Max(ID) + 1 From TipoComprobante Where IDEntidad=" & vgIDEntidad & "), 1)", "", 10, True, True)

      Dim vSQL As String = ""
      vSQL += "Insert Into TipoComprobante(IDEntidad, ID, Cliente, Proveedor, IDOperacion, Descripcion, Codigo, Resumen, Estado, ComprobanteTimbrado, CalcularIVA, IVAIncluido, LibroVenta, LibroCompra, Signo, Autonumerico, Deposito, Restar, HechaukaTipoDocumento, HechaukaTimbradoReemplazar, HechaukaNumeroTimbrado, EsInterno)"
      ' Same shape as the FAT row except the description, code and summary, and Signo '-' instead
      ' of '+'.
      vSQL += " Values(" & vgIDEntidad & ", " & ID & ", 1, 0, " & IDOperacion & ", 'NOTA DE CREDITO', 'NCR', 'NOTA CRED', 1, 1, 1, 1, 1, 0, '-', 1, 0, 0, 0, 0, '', 0) "

      If CSistema.ExecuteNonQuery(vSQL, "", 10, True) = 0 Then Me.Close()

      'Cargamos los datos en los combos
      CargarInformacion()

    End If

    ' CSistema sets which buttons and vControles fields are enabled from this starting state.
    EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

    'GRILLA
    dgv.Focus()
    ' Applies the ABM grid format once the grid has been filled by Listar.
    CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

  End Sub

  ''' <summary>
  ''' ReDim to an empty array makes each call rebuild vControles from scratch, so repeated calls
  ''' don't add the same controls twice. The list decides which fields InicializaControles and
  ''' ControlBotonesABM act on; txtID and the three print-type boxes aren't in it.
  ''' </summary>
  Sub CargarInformacion()

    'CONTROLES
    ReDim vControles(-1)
    CSistema.CargaControl(vControles, cbxTipoComprobante)
    CSistema.CargaControl(vControles, txtTimbrado)
    CSistema.CargaControl(vControles, txtInicioVigencia)
    CSistema.CargaControl(vControles, txtVencimiento)
    CSistema.CargaControl(vControles, cbxSucursal)
    CSistema.CargaControl(vControles, txtReferencia)
    CSistema.CargaControl(vControles, txtDesde)
    CSistema.CargaControl(vControles, txtHasta)
    CSistema.CargaControl(vControles, txtDescripcion)
    CSistema.CargaControl(vControles, chkEstado)

    'COMBO: Tipo de Comprobante
    CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And FormName in('frmVenta', 'frmNotaCredito') Order By 1 ", "", True)

    'COMBO: Sucursal
    CSistema.SqlToComboBox(cbxSucursal, "Select ID, 'Sucursal'= Referencia From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 1 ", "", True)

    'LISTAR
    Listar()

  End Sub

  ''' <summary>
  ''' Re-reads the focused row from VPuntoExpedicion by entity and ID rather than from the grid
  ''' cells. Runs on every focus change and after Cancelar.
  ''' </summary>
  Sub ObtenerInformacion()

    Dim dt As DataTable
    Dim ID As Integer

    If dgv.SelectedRowsCount = 0 Then
      MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
      Exit Sub
    End If

    ID = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

    'TABLA
    dt = New DataTable
    ' When no row comes back, the panel keeps its previous values and the buttons are left as they
    ' were.
    dt = CSistema.ExecuteToDataTable("Select *  From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)

    If dt.Rows.Count() > 0 Then

      Dim oRow As DataRow = dt.Rows(0)

      'DETALLE
      CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
      CSistema.CargarRowEnControl(oRow, "IDTipoComprobante", cbxTipoComprobante, False)
      ' The combo's EditValue is also set straight from the stored ID, which selects the matching
      ' ID/Codigo entry.
      cbxTipoComprobante.EditValue = oRow("IDTipoComprobante")
      CSistema.CargarRowEnControl(oRow, "Timbrado", txtTimbrado, False)
      CSistema.CargarRowEnControl(oRow, "Vencimiento", txtVencimiento, False)
      CSistema.CargarRowEnControl(oRow, "InicioVigencia", txtInicioVigencia, False)
      CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxSucursal, False)
      cbxSucursal.EditValue = oRow("IDSucursal")
      CSistema.CargarRowEnControl(oRow, "ReferenciaPunto", txtReferencia, False)
      CSistema.CargarRowEnControl(oRow, "NumeracionDesde", txtDesde, False)
      CSistema.CargarRowEnControl(oRow, "NumeracionHasta", txtHasta, False)
      CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
      CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

      ' A row with neither AutoImpresor nor Electronico shows as preprinted. Checking
      ' chkPreimpreso fires the shared CheckedChanged handler, which clears the other two boxes.
      ' Otherwise both flags are copied as stored.
      If oRow("AutoImpresor") = False And oRow("Electronico") = False Then
        chkPreimpreso.Checked = True
      Else
        CSistema.CargarRowEnControl(oRow, "AutoImpresor", chkAutoImpresor, False)
        CSistema.CargarRowEnControl(oRow, "Electronico", chkElectronico, False)
      End If

      'BOTONES
      EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End If

  End Sub

  ''' <summary>
  ''' Reloads the grid with every point of the entity, highest ID first. Only six columns stay
  ''' visible; Descripcion takes the spare width and three columns are centred.
  ''' </summary>
  Sub Listar(Optional ByVal ID As Integer = 0)

    'SQL
    CSistema.SqlToDataGrid(dgv, "Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " Order By ID Desc", "", 30, True)

    'FORMATOS
    CSistema.DataGridColumnasVisibles(dgv, {"ID", "Rango", "Timbrado", "Descripcion", "T. Comp.", "TipoTimbrado"})
    CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})
    CSistema.DataGridColumnasCentradas(dgv, {"T. Comp.", "Timbrado", "TipoTimbrado"})

    'TAMAÑO DE COLUMNAS
    dgv.BestFitColumns()

  End Sub

  ''' <summary>
  ''' Clears the panel, then applies the defaults: the first voucher type, the session branch
  ''' vgIDSucursal and reference 001. An exception in that last block stops the defaults that follow
  ''' it and isn't reported.
  ''' </summary>
  Sub InicializarControles()

    'INICIALIZAR
    CSistema.InicializaControles(vControles)

    cbxTipoComprobante.EditValue = Nothing
    txtTimbrado.ResetText()
    txtVencimiento.EditValue = Nothing
    txtInicioVigencia.EditValue = Nothing
    cbxSucursal.EditValue = Nothing
    txtReferencia.ResetText()
    txtDesde.EditValue = Nothing
    txtHasta.EditValue = Nothing
    txtDescripcion.ResetText()
    chkEstado.IsOn = True
    chkPreimpreso.Checked = False
    chkAutoImpresor.Checked = False
    chkElectronico.Checked = False

    'ID
    If vNuevo Then
      ' New mode shows the next ID in txtID. For example, IDs 1 to 7 give 8, and an empty table
      ' gives 1.
      txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From PuntoExpedicion Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
    Else
      Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From PuntoExpedicion Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
    End If

    cbxTipoComprobante.Focus()

    Try
      cbxTipoComprobante.ItemIndex = 0

      cbxSucursal.EditValue = vgIDSucursal
      ' Falls back to the first branch when no branch is selected after assigning vgIDSucursal.
      If cbxSucursal.EditValue Is Nothing Then
        cbxSucursal.ItemIndex = 0
      End If

      txtReferencia.Text = "001"

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Opens the auto-printer settings only when AutoImpresor is checked, the form isn't in new mode
  ''' and a row is selected. A new record has no saved ID to pass yet.
  ''' </summary>
  Sub ConfigurarAutoImpresor()

    'VERIFICAMOS
    If chkAutoImpresor.Checked = False Then
      Exit Sub
    End If

    'VERIFICAMOS
    If vNuevo = True Then
      Exit Sub
    End If

    If dgv.SelectedRowsCount = 0 Then
      Exit Sub
    End If

    Dim frm As New frmPuntoExpedicionAutoImpresor
    ' The settings form works on the point focused in the grid, not on txtID.
    frm.IDPuntoExpedicion = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

    FGMostrarFormulario(Me, frm, "AutoImpresor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

  End Sub

  ''' <summary>
  ''' Runs the checks in order and stops at the first failure with a message. It then sends all
  ''' fields to SpPuntoExpedicion, with Operacion sent as INS, UPD or DEL text.
  ''' </summary>
  Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

    'VALIDACIONES
    If cbxTipoComprobante.EditValue Is Nothing Then
      MessageBox.Show("Seleccione un tipo de comprobante valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    If cbxSucursal.EditValue Is Nothing Then
      MessageBox.Show("Seleccione una sucursal valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    If txtTimbrado.EditValue.Trim.Length = 0 Then
      MessageBox.Show("Debe ingresar un timbraddo valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    If txtInicioVigencia.EditValue Is Nothing Then
      MessageBox.Show("Seleccione una fecha de Inicio Vigencia valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    If txtVencimiento.EditValue Is Nothing Then
      MessageBox.Show("Seleccione una fecha de Fin Vigencia valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    'DESCRIPCION
    If txtDescripcion.EditValue.Trim.Length = 0 Then
      ' An empty description is filled with a suggestion built as branch-reference-from/to, but
      ' saving still stops. For example, branch A, reference 001 and range 1 to 500 give
      ' 'A-001-1/500', and the user must press Guardar again to accept it.
      txtDescripcion.Text = cbxSucursal.Text & "-" & txtReferencia.Text & "-" & txtDesde.EditValue & "/" & txtHasta.EditValue
      MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    'VERIFICACIONES
    If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
      If dgv.SelectedRowsCount() = 0 Then
        MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Exit Sub
      End If
    End If

    'MENSAJE
    If Operacion = CSistema.NUMOperacionesABM.DEL Then
      ' Button2 makes No the default, so pressing Enter on this prompt cancels the delete.
      If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
        Return
      End If
    End If

    ' The ID comes from txtID, which holds the generated ID in new mode or the loaded record's ID
    ' otherwise.
    Dim ID As Integer = txtID.EditValue

    'PARAMETROS
    Dim param(-1) As SqlClient.SqlParameter

    CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@IDTipoComprobante", cbxTipoComprobante.EditValue, ParameterDirection.Input)
    CSistema.SetSQLParameter(param, "@Timbrado", txtTimbrado.EditValue, ParameterDirection.Input)
    CSistema.SetSQLParameter(param, "@Vencimiento", CSistema.FormatoFechaBaseDatos(txtVencimiento.EditValue, ), ParameterDirection.Input)
    CSistema.SetSQLParameter(param, "@InicioVigencia", CSistema.FormatoFechaBaseDatos(txtInicioVigencia.EditValue, ), ParameterDirection.Input)
    CSistema.SetSQLParameter(param, "@IDSucursal", cbxSucursal.EditValue, ParameterDirection.Input)
    CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue, ParameterDirection.Input)
    ' Convert.ToString turns an empty EditValue (Nothing) into an empty string before
    ' FormatoNumeroBaseDatos formats the bound as text.
    CSistema.SetSQLParameter(param, "@NumeracionDesde", CSistema.FormatoNumeroBaseDatos(Convert.ToString(txtDesde.EditValue), False, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@NumeracionHasta", CSistema.FormatoNumeroBaseDatos(Convert.ToString(txtHasta.EditValue), False, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue, ParameterDirection.Input)
    CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@AutoImpresor", chkAutoImpresor.Checked, ParameterDirection.Input, 0, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@Electronico", chkElectronico.Checked, ParameterDirection.Input, 0, SqlDbType.VarChar)
    ' @Mensaje and @Procesado are output parameters of the procedure. mensaje is passed to the
    ' call and shown when it returns False.
    CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
    CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

    Dim mensaje As String = ""
    If CSistema.ExecuteStoreProcedure(param, "SpPuntoExpedicion", False, False, mensaje, "", True, "") = False Then
      MessageBox.Show(mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
    ' The success path only: buttons return to INICIO and the grid reloads. The Integer parameter
    ' receives txtID.Text by implicit conversion.
    Listar(txtID.Text)

  End Sub

  ''' <summary>
  ''' Takes NUMOperacionesABM but is also called with NUMHabilitacionBotonesABM values, which VB
  ''' converts implicitly.
  ''' </summary>
  Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)
    CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
  End Sub

  ''' <summary>
  ''' With KeyPreview on, this sees keys from any control. Enter is matched but does nothing.
  ''' </summary>
  Private Sub frmPuntoExpedicion_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    Select Case e.KeyCode
      Case Keys.Enter
      Case Keys.Escape
        Me.Close()
    End Select

  End Sub

  ''' <summary>
  ''' Dispatches on the caption text, so renaming a caption breaks its action without any error.
  ''' vNuevo decides whether Guardar inserts or updates and whether InicializarControles generates a
  ''' new ID.
  ''' </summary>
  Private Sub btnBotones_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
    Select Case e.Button.Properties.Caption
      Case "Nuevo"
        EstablecerBotones(CSistema.NUMOperacionesABM.INS)
        vNuevo = True
        ' vNuevo is set before InicializarControles so that it fills txtID with the next ID.
        InicializarControles()
      Case "Editar"
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
        vNuevo = False
        txtDescripcion.Focus()
        txtDescripcion.SelectAll()
      Case "Guardar"
        If vNuevo = True Then
          Procesar(CSistema.NUMOperacionesABM.INS)
        Else
          Procesar(CSistema.NUMOperacionesABM.UPD)
        End If
      Case "Cancelar"
        EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
        vNuevo = False
        ' Clearing and then reloading the focused record discards any edits in the panel.
        InicializarControles()
        ObtenerInformacion()
      Case "Eliminar"
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
        ' Procesar still runs the field checks and asks for confirmation before deleting.
        Procesar(CSistema.NUMOperacionesABM.DEL)
      Case "Salir"
        Me.Close()
    End Select
  End Sub

  Private Sub dgv_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
    ' Each focus change reloads the detail, so moving the selection while editing replaces unsaved
    ' input.
    ObtenerInformacion()
  End Sub

  Private Sub frmPuntoExpedicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Inicializar()
  End Sub

  Private Sub HyperLinkEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HyperLinkEdit1.Click
    ConfigurarAutoImpresor()
  End Sub

  Private Sub HyperLinkEdit1_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink

  End Sub

  ''' <summary>
  ''' One handler makes the three print-type boxes act like radio buttons: checking one unchecks the
  ''' others. Unchecking a box fires this handler again; those nested calls see Checked False and
  ''' only disable the link. The outer call's last assignment therefore decides, leaving the link
  ''' enabled only when AutoImpresor was checked.
  ''' </summary>
  Private Sub chkPreimpreso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoImpresor.CheckedChanged, chkPreimpreso.CheckedChanged, chkElectronico.CheckedChanged
    HyperLinkEdit1.Enabled = False
    Dim chk As DevExpress.XtraEditors.CheckEdit = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
    If chk.Checked = True Then
      If chk IsNot chkPreimpreso Then
        chkPreimpreso.Checked = False
      End If

      If chk IsNot chkAutoImpresor Then
        chkAutoImpresor.Checked = False
      Else
        HyperLinkEdit1.Enabled = True
      End If

      If chk IsNot chkElectronico Then
        chkElectronico.Checked = False
        ' Set again after unchecking Electronico, since that nested event turns the link off. For
        ' example, checking AutoImpresor leaves the link enabled, while checking Preimpreso leaves
        ' it disabled.
        HyperLinkEdit1.Enabled = (chk Is chkAutoImpresor)
      End If
    End If

  End Sub

End Class
