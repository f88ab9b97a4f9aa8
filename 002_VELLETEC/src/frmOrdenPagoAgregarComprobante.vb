' Lets the user pick one purchase voucher of a given supplier and an amount to apply to it, then
' hands the choice back through the public properties. Load runs Inicializar, which formats the
' grid, sets IDOperacion and fills the grid from VCompra for the current entity and IDProveedor,
' so IDProveedor must be set before the form loads. Moving around the grid prefills txtImporte
' with the row's Saldo. Double-click, Enter, a cell edit or btnAceptar run SeleccionarRegistro,
' which validates the amount, sets Procesado to True and closes. The caller should trust
' IDTransaccion, Importe and Saldo only when Procesado is True.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Public Class frmOrdenPagoAgregarComprobante

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    'PROPIEDADES
    Public Property IDTransaccion As Integer
    Public Property Importe As Decimal
    Public Property Saldo As Decimal
    Public Property IDOperacion As Integer
    Public Property IDProveedor As Integer
    ''' <summary>
    ''' Becomes True only after SeleccionarRegistro passes both amount checks; closing with btnSalir
    ''' or Escape leaves it False.
    ''' </summary>
    Public Property Procesado As Boolean = False

    Dim dtDetalle As New DataTable
    Dim Consulta As String

    Event PropertyChanged(ByVal sender As Object, ByVal e As EventArgs)

    Sub Inicializar()

        Me.KeyPreview = True
        ' The assigned button is never placed on the form, so pressing Enter clicks nothing at
        ' form level and the grid's KeyUp handler deals with it instead.
        Me.AcceptButton = New Button

        'DataGrid Formato
        CSistema.DataGridFormatoLista(dgv, True)

        ' Overwrites any IDOperacion the caller set, using frmCompra's name and the purchase
        ' codes.
        IDOperacion = CSistema.ObtenerIDOperacion(frmCompra.Name, "COMPRAS", "COM")

        'Funciones
        CargarInformacion()
        ListarOperaciones()

        dgv.Focus()

    End Sub
    Sub CargarInformacion()

    End Sub
    Sub ListarOperaciones()

        ' The entity and supplier IDs are concatenated into the SQL. Type and number are joined
        ' into one "Comprobante" column.
        Consulta = "Select IDTransaccion, 'Ope.'= Numero, 'Comprobante'=TipoComprobante + ' ' + Comprobante, Fecha, Condicion, [Fec. Venc.], Total, Saldo From VCompra Where IDEntidad=" & vgIDEntidad & " And IDProveedor=" & IDProveedor
        'Listar
        Try
            ' On failure only a warning is shown, and the column formatting below still runs on
            ' whatever the grid holds.
            CSistema.SqlToDataGrid(dgv, Consulta, "", 30, True)
        Catch ex As Exception
            MessageBox.Show("Los datos no son validos!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        CSistema.DataGridColumnasOculas(dgv, {"IDTransaccion"})
        CSistema.DataGridColumnasCentradas(dgv, {"Fecha"})
        CSistema.DataGridColumnasNumericas(dgv, {"Total", "Saldo"}, False, 2)
        dgv.BestFitColumns()

    End Sub
    ''' <summary>
    ''' Reloads the full VCompra row for the focused transaction, limited to the current entity.
    ''' </summary>
    Sub ObtenerInformacion()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Variables
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDTransaccion")

        Dim dtFacturaCompra As New DataTable
        dtFacturaCompra = CSistema.ExecuteToDataTable("Select *  From VCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & ID, "", 30, True, True, True)

        If dtFacturaCompra.Rows.Count > 0 Then
            Dim oRow As DataRow = dtFacturaCompra.Rows(0)
        End If

    End Sub
    ''' <summary>
    ''' Keeps the control's Enabled state equal to the checkbox's Checked state.
    ''' </summary>
    Sub HabilitarControles(chk As CheckBox, ctr As Control)

        If chk.Checked = True Then
            ctr.Enabled = True
        Else
            ctr.Enabled = False
        End If

    End Sub
    Sub SeleccionarRegistro()

        If IsNumeric(dgv.FocusedRowHandle) = False Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        IDTransaccion = CSistema.DataGridGetCellValue(dgv, "IDTransaccion")
        Importe = txtImporte.Value
        Saldo = CSistema.DataGridGetCellValue(dgv, "Saldo")

        ' IDTransaccion, Importe and Saldo are already assigned when a check fails. With Saldo
        ' 1500, an Importe of 2000 fails here and 0.50 fails the next check, so only 1 to 1500 is
        ' accepted.
        If Importe > Saldo Then
            MessageBox.Show("Indique un monto correcto", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Importe < 1 Then
            MessageBox.Show("Indique un monto correcto", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Procesado = True
        Me.Close()

    End Sub
    Private Sub dgv_DoubleClick(sender As System.Object, e As System.EventArgs) Handles dgv.DoubleClick

        SeleccionarRegistro()

    End Sub
    Private Sub dgv_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv.KeyUp

        If e.KeyCode = Keys.Enter Then
            SeleccionarRegistro()
        End If

    End Sub
    Private Sub frmOrdenPagoAgregarComprobante_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Closing here leaves Procesado unchanged, so it stays False unless a selection already
        ' succeeded.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        SeleccionarRegistro()

    End Sub
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)

    End Sub
    ''' <summary>
    ''' Runs on click, focus and row or column change, so the amount always starts as the full
    ''' balance of the current row. The local Saldo shadows the property and leaves it unchanged.
    ''' </summary>
    Private Sub dgv_Click(sender As Object, e As EventArgs) Handles dgv.Click, dgv.FocusedColumnChanged, dgv.FocusedRowChanged, dgv.GotFocus

        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim Saldo As Decimal = CSistema.DataGridGetCellValue(dgv, "Saldo")

        txtImporte.Value = Saldo

    End Sub
    ''' <summary>
    ''' Runs for both the changing and changed events. Saldo is converted to Integer with rounding,
    ''' so 1234.56 is written as 1235. The final call may close the form.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgv.CellValueChanging, dgv.CellValueChanged

        If dgv.GetRowCellValue(dgv.FocusedRowHandle, "Importe") > 0 Then
            Exit Sub
        End If

        If dgv.GetRowCellValue(dgv.FocusedRowHandle, "Sel").ToString = "True" Then
            Dim Importe As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Saldo")
            dgv.SetRowCellValue(dgv.FocusedRowHandle, "Importe", Importe)
        End If

        SeleccionarRegistro()

    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub frmOrdenPagoAgregarComprobante_Load(sender As Object, e As EventArgs) Handles Me.Load

        Inicializar()

    End Sub
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        ' Set explicitly so the caller sees a cancel even if an earlier attempt set it.
        Procesado = False
        Me.Close()
    End Sub
End Class
