''' <summary>
''' Shows a customer's tickets from VTicket and returns the one the user picks. Load calls
''' Inicializar, which sets IDOperacion and fills the grid through ListarOperaciones. IDCliente must
''' be set before the form loads, because it is concatenated into that query. A double click, Enter
''' in the grid or Aceptar runs SeleccionarRegistro. It builds dtFacturaNCR from the focused row,
''' stores IDTransaccion and closes, leaving the caller to read both properties. The grid event
''' handlers control when the Sel and Importe columns can be edited, and fill Importe from Saldo.
''' </summary>
Public Class frmNotaCreditoSeleccionarFactura

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    Dim dtDetalle As DataTable = New DataTable

    'PROPIEDADES
    Public Property dtFacturaNCR As DataTable

    ''' <summary>
    ''' Holds the ticket chosen in SeleccionarRegistro. If the form is closed with Escape or
    ''' Cancelar, it keeps whatever value it had before.
    ''' </summary>
    Private _IDTransaccion As Integer
    Public Property IDTransaccion() As Integer
        Get
            Return _IDTransaccion
        End Get
        Set(ByVal value As Integer)
            _IDTransaccion = value
        End Set
    End Property

    Private _IDOperacion As Integer
    Public Property IDOperacion() As Integer
        Get
            Return _IDOperacion
        End Get
        Set(ByVal value As Integer)
            _IDOperacion = value
        End Set
    End Property

    ''' <summary>
    ''' Read by ListarOperaciones at load time. If it is left at 0, the query filters on idCliente =
    ''' 0.
    ''' </summary>
    Private _IDCliente As Integer
    Public Property IDCliente() As Integer
        Get
            Return _IDCliente
        End Get
        Set(ByVal value As Integer)
            _IDCliente = value
        End Set
    End Property

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As EventArgs)

    Sub Inicializar()

        Me.KeyPreview = True
        ' The new button is never added to the form and has no Click handler, so Enter does not
        ' trigger btnAceptar. Enter in the grid is handled by dgv_KeyUp instead.
        Me.AcceptButton = New Button

        'Funciones
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "TICKET", "TIC")

        CargarInformacion()

        'Listar
        ListarOperaciones()


        'Foco
        dgv.Focus()

    End Sub

    Sub CargarInformacion()

    End Sub

    'INFORMACION
    Dim Consulta As String

    Sub ListarOperaciones()

        ' The nested Case keeps a row when Credito = 1, or when Credito = 0 and Cerrado = 1. For
        ' example, Credito = 0 with Cerrado = 0 gives 0, so that row is excluded.
        Consulta = "Select Numero, Fecha, Sucursal, Total, Saldo, Estado, ComprobanteCaja, ComprobanteVenta, IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And (Case When Credito=1 Then 1 Else (Case When Credito = 0 And Cerrado=1 Then 1 Else 0 End) End) = 1 And Estado not in('Anulado', 'Pendiente') and idCliente =" & IDCliente

        'Op de Venta
        Try
            CSistema.SqlToDataGrid(dgv, Consulta & " Order By Numero", "", 30, True)
        Catch ex As Exception
            MessageBox.Show("Los datos no son validos!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' SqlToDataGrid shows a failed query itself and leaves the grid without columns.
        If dgv.Columns("IDTransaccion") Is Nothing Then
            Exit Sub
        End If

        ' The column is hidden but still exists, so SeleccionarRegistro can read its value from
        ' the focused row.
        dgv.Columns("IDTransaccion").Visible = False

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Total", "Saldo"}, False, 2)

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub ObtenerInformacion()
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' This local variable shadows the property, so the form's IDTransaccion does not
            ' change here.
            Dim IDTransaccion As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDTransaccion")

            Dim dtTemp As New DataTable
            dtTemp = CSistema.ExecuteToDataTable("Select *  From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

            If dtTemp.Rows.Count > 0 Then
                Dim row As DataRow = dtTemp.Rows(0)
            End If
        End If

    End Sub

    Sub HabilitarControles(ByVal chk As CheckBox, ByVal ctr As Windows.Forms.Control)
        If chk.Checked = True Then
            ctr.Enabled = True
        Else
            ctr.Enabled = False
        End If
    End Sub

    Sub SeleccionarRegistro()

        ' A negative handle means no data row is focused, for example when the grid is empty.
        If dgv.FocusedRowHandle < 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        dtFacturaNCR = Nothing

        'Grilla
        dtFacturaNCR = CSistema.ExecuteToDataTable("Select Top(0) *, 'Importe' = 0 from VTicket Where IDEntidad=" & vgIDEntidad, "", 30, True, True, True).Clone()

        ' Saldo and Importe are not copied, so they stay DBNull in the returned row.
        Dim oRow As DataRow = dtFacturaNCR.NewRow

        oRow("IDTransaccion") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDTransaccion")
        oRow("Numero") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Numero")
        oRow("Fecha") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Fecha")
        oRow("Estado") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Estado")
        oRow("ComprobanteCaja") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ComprobanteCaja")
        oRow("ComprobanteVenta") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ComprobanteVenta")
        oRow("Total") = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Total")

        dtFacturaNCR.Rows.Add(oRow)

        IDTransaccion = CSistema.DataGridGetCellValue(dgv, "IDTransaccion")

        ' The caller reads dtFacturaNCR and IDTransaccion after this Close.
        Me.Close()

    End Sub

    Private Sub frmNotaCreditoSeleccionarFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub dgv_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv.DoubleClick

        SeleccionarRegistro()

    End Sub

    Private Sub dgv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv.KeyUp

        If e.KeyCode = Keys.Enter Then
            SeleccionarRegistro()
        End If

    End Sub

    Private Sub frmNotaCreditoSeleccionarFactura_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' KeyPreview, set in Inicializar, lets Escape reach this form handler even when the grid
        ' has focus.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        SeleccionarRegistro()
    End Sub

    ''' <summary>
    ''' FocusedRowChanged is also handled by dgv_Click, so a row change both reloads information and
    ''' re-evaluates which column is editable.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub

    Private Sub dgv_Click(sender As System.Object, e As System.EventArgs) Handles dgv.FocusedRowChanged, _
                                                                                  dgv.FocusedColumnChanged, _
                                                                                  dgv.GotFocus, _
                                                                                  dgv.Click

        If dgv.FocusedColumn Is Nothing Then
            Exit Sub
        End If

        ' Only Sel is editable in general. Importe becomes editable only on rows whose Sel is
        ' checked; for example, Sel = False keeps Importe read-only.
        If dgv.FocusedColumn.ToString = "Sel" Then
            dgv.OptionsBehavior.Editable = True
        Else
            dgv.OptionsBehavior.Editable = False
        End If

        If dgv.FocusedColumn.ToString = "Importe" Then

            If dgv.GetRowCellValue(dgv.FocusedRowHandle, "Sel") = True Then
                dgv.OptionsBehavior.Editable = True
            Else
                dgv.OptionsBehavior.Editable = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Because this also handles CellValueChanging, it runs while a cell is still being edited. Any
    ''' Importe above 0 is left alone, so a user-typed amount is not overwritten.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgv.CellValueChanging, _
                                                                                  dgv.CellValueChanged

        If dgv.GetRowCellValue(dgv.FocusedRowHandle, "Importe") > 0 Then
            Exit Sub
        End If

        If dgv.GetRowCellValue(dgv.FocusedRowHandle, "Sel").ToString = "True" Then
            ' Assigning to an Integer rounds half to even, so a Saldo of 150.5 becomes 150 and
            ' 151.5 becomes 152.
            Dim Saldo As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Saldo")
            dgv.SetRowCellValue(dgv.FocusedRowHandle, "Importe", Saldo)
        End If

    End Sub
End Class
