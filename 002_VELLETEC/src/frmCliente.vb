' Provides the dialog for creating or editing one customer of the current entity (vgIDEntidad) and
' saving it through the SpCliente stored procedure. The caller sets Nuevo and, when editing,
' IDCliente before showing the form. On Load, Inicializar fills the control list and combos, then
' InicializarControles clears the fields and either proposes the next ID or reloads the stored
' row. Procesar runs from the Aceptar button or F8, choosing INS or UPD from Nuevo. Only after a
' successful save does it set Editado and IDCliente and close, so the caller reads both after the
' form closes.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository

Public Class frmCliente

    'CLASES
    Dim CSistema As New CSistema

    'CONTROLES
    Dim vControles() As Control

    'ENUMERACIONES
    Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    'VARIABLES
    Public Property IDCliente As Integer
    ''' <summary>
    ''' Set False on every initialization and True only after SpCliente succeeds, so closing with
    ''' Escape or Cancelar leaves it False.
    ''' </summary>
    Public Property Editado As Boolean
    ''' <summary>
    ''' Chooses between generating a new ID and loading the existing row, and between the INS and
    ''' UPD operations, so it must be set before the form loads.
    ''' </summary>
    Public Property Nuevo As Boolean

    ''' <summary>
    ''' CargarInformacion must run before InicializarControles, because the reset works on the
    ''' vControles list built there and the combos need their items before ObtenerInformacion
    ''' selects a stored ID in them.
    ''' </summary>
    Sub Inicializar()

        'Metodo para autoprocesar al precionar enter
        Me.AcceptButton = New Button
        ' The form receives key events before the focused control, which lets frmCliente_KeyUp
        ' catch Enter, F8 and Escape anywhere.
        Me.KeyPreview = True

        'Cargamos la informacion
        CargarInformacion()

        'Inicializamos los controles
        InicializarControles()

        Editado = False


        'Foco
        txtReferencia.Focus()

    End Sub

    Sub CargarInformacion()

        'Cargamos los controles
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtReferencia)
        CSistema.CargaControl(vControles, chkPredeterminado)
        CSistema.CargaControl(vControles, txtRazonSocial)
        CSistema.CargaControl(vControles, txtRuc)
        CSistema.CargaControl(vControles, chkCI)
        CSistema.CargaControl(vControles, txtTelefono)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, txtDescuento)
        CSistema.CargaControl(vControles, chkIVAExento)

        'Tipos de Clientes
        CSistema.SqlToComboBox(cbxTipoCliente, "Select ID, Descripcion From VTipoCliente Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Lista de Precios
        CSistema.SqlToComboBox(cbxListaPrecio, "Select ID, Descripcion From VListaPrecio Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Vendedores
        CSistema.SqlToComboBox(cbxVendedor, "Select ID, Nombres From VVendedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

    End Sub

    Sub ObtenerInformacion()

        Dim dt As New DataTable

        ' Reads the customer identified by both the entity and the IDCliente property; it is only
        ' called when Nuevo is False.
        dt = CSistema.ExecuteToDataTable("Select *  From VCliente Where IDEntidad=" & vgIDEntidad & " And  ID=" & IDCliente & "", "", 30, True, True, True)

        ' With no matching row, the controls keep the blank values InicializarControles just set.
        If dt.Rows.Count > 0 Then

            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia, False)
            CSistema.CargarRowEnControl(oRow, "Predeterminado", chkPredeterminado, False)
            CSistema.CargarRowEnControl(oRow, "RazonSocial", txtRazonSocial, False)
            CSistema.CargarRowEnControl(oRow, "RUC", txtRuc, False)
            CSistema.CargarRowEnControl(oRow, "CI", chkCI, False)
            CSistema.CargarRowEnControl(oRow, "Telefono", txtTelefono, False)
            CSistema.CargarRowEnControl(oRow, "Email", txtEmail, False)
            CSistema.CargarRowEnControl(oRow, "Direccion", txtDireccion, False)
            CSistema.CargarRowEnControl(oRow, "IDTipoCliente", cbxTipoCliente, False)
            CSistema.CargarRowEnControl(oRow, "IDListaPrecio", cbxListaPrecio, False)
            CSistema.CargarRowEnControl(oRow, "IDVendedor", cbxVendedor, False)
            CSistema.CargarRowEnControl(oRow, "PlazoCredito", txtPlazoCredito, False)
            CSistema.CargarRowEnControl(oRow, "FechaNacimiento", txtNacimiento, False)
            CSistema.CargarRowEnControl(oRow, "Descuento", txtDescuento, False)
            CSistema.CargarRowEnControl(oRow, "IVAExento", chkIVAExento, False)

        End If

    End Sub

    ''' <summary>
    ''' Clears every field first and then, for an existing customer, loads the stored values over
    ''' the cleared ones, so the order of these two steps matters.
    ''' </summary>
    Sub InicializarControles()

        'Inicializamos las vectores
        CSistema.InicializaControles(vControles)

        txtReferencia.ResetText()

        chkPredeterminado.EditValue = False

        txtRazonSocial.ResetText()
        txtRuc.ResetText()

        chkCI.EditValue = False

        txtTelefono.ResetText()
        txtDireccion.ResetText()

        cbxListaPrecio.Reset()
        cbxTipoCliente.Reset()
        cbxVendedor.Reset()

        txtDescuento.Value = 0
        chkIVAExento.Checked = False

        If Nuevo = True Then
            ' Proposes the next ID as the entity's highest customer ID plus one, e.g. 41 gives 42;
            ' IsNull yields 1 when the entity has no customers yet. The value is only shown in
            ' txtID, and Procesar later sends it as @ID.
            txtID.Text = CStr(CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From VCliente Where IDEntidad=" & vgIDEntidad & "", "", 10, True, True)))
        Else
            ObtenerInformacion()
        End If

        'Foco
        txtReferencia.Focus()

    End Sub

    Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        ' This local hides the IDCliente property, which is why the property is written through Me
        ' further down.
        Dim IDCliente As Integer = 0

        IDCliente = txtID.EditValue

        Dim param(-1) As SqlClient.SqlParameter

        'Cabecera
        CSistema.SetSQLParameter(param, "@ID", IDCliente, ParameterDirection.Input, 0, SqlDbType.VarChar)

        CSistema.SetSQLParameter(param, "@RazonSocial", txtRazonSocial.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@RUC", txtRuc.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@CI", chkCI.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Telefono", txtTelefono.Text, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Direccion", txtDireccion.Text, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Email", txtEmail.Text, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' The birth date text is converted by FormatoFechaBaseDatos before it is sent as a
        ' VarChar.
        CSistema.SetSQLParameter(param, "@FechaNacimiento", CSistema.FormatoFechaBaseDatos(txtNacimiento.Text, True, False), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Predeterminado", chkPredeterminado.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDListaPrecio", cbxListaPrecio, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDTipoCliente", cbxTipoCliente, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDVendedor", cbxVendedor, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' A null EditValue becomes an empty string through the two-argument If operator.
        CSistema.SetSQLParameter(param, "@PlazoCredito", If(txtPlazoCredito.EditValue, ""), ParameterDirection.Input)

        ' The discount's numeric value is turned into text by FormatoNumeroBaseDatos, with 2 as
        ' its last argument, and sent as a VarChar.
        CSistema.SetSQLParameter(param, "@Descuento", CSistema.FormatoNumeroBaseDatos(CStr(txtDescuento.Value), True, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IVAExento", chkIVAExento.EditValue, ParameterDirection.Input)

        'Salida
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        ' Both output parameters are filled by the stored procedure; @Mensaje is sized to 200
        ' characters.
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""

        ' On failure the returned message is shown and the form stays open with Editado unchanged,
        ' so the user can correct the data and try again.
        If CSistema.ExecuteStoreProcedure(param, "SpCliente", False, False, Mensaje, "", True, "") = False Then

            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        Else

            'Actualizamos el identificador
            Editado = True

            ' The property now holds the ID that was just saved, so the caller can find the
            ' inserted or updated customer.
            Me.IDCliente = IDCliente

            Me.Close()

        End If

    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '' CALCULOS
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Sub BuscarCliente()

        Dim frm As New frmClienteBuscar
        ' The search form is shown first, and its results are read only after it closes.
        FGMostrarFormulario(Me, frm, "Buscar producto", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' When the search was cancelled, the current RUC and RazonSocial stay untouched.
        If frm.Procesado = False Then
            Exit Sub
        End If

        ' Only the RUC and RazonSocial are copied from the selected result; the other fields keep
        ' their values.
        txtRuc.EditValue = frm.RUC

        txtRazonSocial.EditValue = frm.RazonSocial

    End Sub

#Region "CONTROLES"
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '' CONTROLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
#End Region

#Region "EVENTOS"
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '' EVENTOS
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub frmCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'inicializamos
        Inicializar()

    End Sub

#End Region

    Private Sub frmCliente_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        'SI APRIETA ENTER PASA AL SIGUIENTE CONTROL
        Select Case e.KeyCode
            ' Enter moves focus to the next control instead of accepting the form.
            Case Is = Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            ' F8 does the same thing as the Aceptar button: INS for a new customer and UPD
            ' otherwise.
            Case Is = Keys.F8
                If Nuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If
            ' Escape closes without saving, so Editado stays False.
            Case Is = Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub cbxTipoCliente_EditValueChanged(sender As Object, e As EventArgs) Handles cbxTipoCliente.EditValueChanged

    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If Nuevo = True Then
            Procesar(CSistema.NUMOperacionesABM.INS)
        Else
            Procesar(CSistema.NUMOperacionesABM.UPD)
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        BuscarCliente()
    End Sub
End Class
