''' <summary>
''' Builds a receipt that settles one or more tickets for a single client. Tickets chosen in
''' frmTicketCredito accumulate in dtTicket; ListarTicket rebuilds dt and the grid from dtTicket and
''' sets the total to the sum of Importe. Guardar inserts the receipt header through SpRecibo, keeps
''' the returned IDTransaccion, inserts one SpReciboTicket detail per grid row, and then Cobrar
''' opens frmFormaPago and closes the form. Inicializar runs on Load and must come before any add,
''' because CargarInformacion creates the empty tables that AgregarRecibo and ListarTicket write
''' into.
''' </summary>
Public Class frmTicketRecibo

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDTransaccion As Integer
    Public Property IDTransaccionCaja As Integer
    Public Property IDOperacion As Integer
    ''' <summary>
    ''' Becomes True only after the header and every detail are saved, so it stays False when
    ''' Guardar stops at any validation or database step.
    ''' </summary>
    Public Property Procesado As Boolean
    ''' <summary>
    ''' Only seeds txtTotal in Inicializar; ListarTicket later replaces the textbox with the grid's
    ''' Importe sum.
    ''' </summary>
    Public Property Total As Decimal
    Public Property IDTransaccionRecibo As Integer
    ''' <summary>
    ''' Display copy of dtTicket with an extra ID column, discarded and rebuilt on every
    ''' ListarTicket.
    ''' </summary>
    Public Property dt As DataTable
    ''' <summary>
    ''' Tickets chosen so far, with the VTicket columns plus Importe; the grid is always rebuilt
    ''' from this table.
    ''' </summary>
    Public Property dtTicket As DataTable

    Sub Inicializar()

        'Inicializar
        KeyPreview = True
        ' An AcceptButton that is not placed on the form keeps Enter from triggering any visible
        ' button.
        Me.AcceptButton = New Button

        'Valores por Defecto
        txtTotal.EditValue = CSistema.FormatoMoneda(Total)
        ' Read-only because the value is derived from the grid's Importe column.
        txtTotal.Properties.ReadOnly = True

        'Establecer Permisos
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "PAGOS POR RECIBO", "REC")

        'Cargar Informacion
        CargarInformacion()

        'Formato Grilla
        CSistema.DataGridFormat(dgw, CSistema.NUMFormatoGrilla.ABM)

        'Valores por Defecto
        txtNroRecibo.EditValue = CSistema.ExecuteScalar("Select dbo.FNroRecibo(" & vgIDEntidad & ")")

        'Foco
        Me.ActiveControl = txtNroRecibo
        txtNroRecibo.Focus()

    End Sub

    Sub CargarInformacion()

        ' Top(0) returns only the schema, and Clone gives an empty table with the VTicket columns
        ' plus an Importe column.
        dtTicket = CSistema.ExecuteToDataTable("Select Top(0) *, Importe = 0 From VTicket Where IDEntidad=" & vgIDEntidad).Clone

        ' Same schema plus an ID column, which ListarTicket fills with row positions.
        dt = CSistema.ExecuteToDataTable("Select Top(0) *, ID = 0, Importe = 0 From VTicket Where IDEntidad=" & vgIDEntidad).Clone

        txtFecha.EditValue = Date.Now
        OcxCliente1.VisualizarTitulo = False


    End Sub

    Sub Reset()

    End Sub

    Sub Cancelar()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns False when validation fails or the ticket picker is cancelled, and True after
    ''' merging; the button handler ignores the result. A Nothing dtTicketCredito is read as a
    ''' cancel, so nothing is added.
    ''' </summary>
    Function AgregarRecibo()

        'Validar
        'Numero
        If txtNroRecibo.EditValue = 0 Then
            MessageBox.Show("Ingrese el numero del recibo!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtNroRecibo.Focus()
            Return False
        End If

        'Cliente
        If OcxCliente1.txtRUC.EditValue Is Nothing Then
            MessageBox.Show("Ingrese un cliente!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OcxCliente1.txtRUC.Focus()
            Return False
        End If

        Dim frm As New frmTicketCredito
        frm.IDTransaccion = IDTransaccion
        frm.IDOperacion = IDOperacion
        frm.IDCliente = OcxCliente1.IDCliente
        FGMostrarFormulario(Me, frm, "PAGOS Y COBROS CON DOCUMENTO", FormBorderStyle.None, FormStartPosition.CenterScreen, True)

        'Verificar si cancelo
        If frm.dtTicketCredito Is Nothing Then
            Return False
        End If

        ' ImportRow appends copies without checking for duplicates, so a ticket picked twice
        ' appears twice and counts twice in the total.
        For i As Integer = 0 To frm.dtTicketCredito.Rows.Count - 1

            If frm.dtTicketCredito.Rows.Count > 0 Then
                dtTicket.ImportRow(frm.dtTicketCredito.Rows(i))
            End If

        Next

        ListarTicket()

        Return True

    End Function

    ''' <summary>
    ''' Rebuilds dt from dtTicket in the same order, numbering rows from 1; for example, three
    ''' tickets get ID 1, 2 and 3, and after the second is deleted the rebuild gives 1 and 2.
    ''' </summary>
    Sub ListarTicket()

        dt.Reset()
        dt = CSistema.ExecuteToDataTable("Select Top(0) *, ID = 0, Importe = 0 From VTicket Where IDEntidad=" & vgIDEntidad).Clone

        For Each dr1 As DataRow In dtTicket.Rows

            Dim dRow As DataRow = dt.NewRow

            ' Count is read before Add, so the first row gets 1.
            dRow("ID") = dt.Rows.Count + 1
            dRow("IDTransaccion") = dr1("IDTransaccion").ToString
            dRow("Numero") = dr1("Numero").ToString
            dRow("Fecha") = dr1("Fecha").ToString
            dRow("Estado") = dr1("Estado").ToString
            dRow("ComprobanteCaja") = dr1("ComprobanteCaja").ToString
            dRow("ComprobanteVenta") = dr1("ComprobanteVenta").ToString
            dRow("Total") = dr1("Total").ToString
            dRow("Importe") = dr1("Importe").ToString
            dRow("Saldo") = dr1("Saldo").ToString

            dt.Rows.Add(dRow)

        Next

        'Cargar Detalle a la Grilla TempDetalle
        CSistema.dtToGrid(dgw, dt)

        'Formato
        dgw.Columns("ID").Visible = False
        dgw.Columns("Estado").Visible = False
        dgw.Columns("ComprobanteCaja").Visible = False
        dgw.Columns("IDTransaccion").Visible = False
        dgw.Columns("Numero").VisibleIndex = 1
        dgw.Columns("Fecha").VisibleIndex = 2
        dgw.Columns("ComprobanteVenta").VisibleIndex = 3
        dgw.Columns("Total").VisibleIndex = 4
        dgw.Columns("Saldo").VisibleIndex = 5
        dgw.Columns("Importe").VisibleIndex = 6
        dgw.RowHeight = 50

        dgw.OptionsSelection.MultiSelect = False
        dgw.OptionsSelection.EnableAppearanceFocusedCell = False
        dgw.OptionsSelection.EnableAppearanceFocusedRow = True
        dgw.OptionsSelection.EnableAppearanceHideSelection = False
        dgw.OptionsView.ShowIndicator = False

        dgw.Columns("ComprobanteVenta").Caption = "Numero Factura"
        dgw.Columns("Fecha").Caption = "Emision"
        dgw.Columns("Numero").Caption = "Ticket"

        dgw.Columns("Numero").GetBestWidth()
        dgw.Columns("Fecha").GetBestWidth()
        dgw.Columns("ComprobanteVenta").GetBestWidth()
        dgw.Columns("Total").GetBestWidth()
        dgw.Columns("Saldo").GetBestWidth()
        dgw.Columns("Importe").GetBestWidth()

        CSistema.DataGridColumnasVisibles(dgw, {"Numero", "Fecha", "ComprobanteVenta", "Importe", "Total", "Saldo"})

        ' These columns show two decimals.
        CSistema.DataGridColumnasNumericas(dgw, {"Numero", "Importe", "Total", "Saldo"}, False, 2)

        ' Focuses the last row, which is the most recently added ticket.
        dgw.MakeRowVisible(dgw.RowCount - 1)
        dgw.FocusedRowHandle = dgw.RowCount - 1

        For i As Integer = 0 To dgw.Columns.Count - 1

            ' Sorting follows the formatted display text of each cell.
            dgw.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText

        Next

        ' For example, Importe values of 100 and 50.5 give a total of 150.5, passed through
        ' FormatoMoneda.
        txtTotal.EditValue = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgw, "Importe"))

    End Sub

    ''' <summary>
    ''' Uses the focused row handle as an index into dtTicket, which relies on the grid rows being
    ''' in dtTicket order, as ListarTicket builds them.
    ''' </summary>
    Sub EliminarRecibo()

        If dgw.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        dtTicket.Rows(dgw.FocusedRowHandle).Delete()

        ListarTicket()

    End Sub

    ''' <summary>
    ''' The header must be saved first, because each detail needs the IDTransaccion returned by
    ''' SpRecibo. If a detail fails, Guardar exits without calling Cobrar; rows already inserted are
    ''' not undone here.
    ''' </summary>
    Sub Guardar()

        'validar
        'Numero
        If txtNroRecibo.EditValue = 0 Then
            MessageBox.Show("Ingrese correctamente un numero de recibo", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtNroRecibo.Focus()
            Exit Sub
        End If

        'Cliente
        If OcxCliente1.txtRUC.EditValue Is Nothing Then
            MessageBox.Show("Ingrese correctamente un cliente", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OcxCliente1.txtRUC.Focus()
            Exit Sub
        End If

        Dim param As String = ""
        Dim dRow1 As DataRow = Nothing

        param = "Exec SpRecibo"
        CSistema.ConcatenarParametro(param, "@Numero", txtNroRecibo.EditValue)
        CSistema.ConcatenarParametro(param, "@IDCliente", OcxCliente1.IDCliente)
        CSistema.ConcatenarParametro(param, "@Monto", CSistema.FormatoMonedaBaseDatos(txtTotal.EditValue))
        CSistema.ConcatenarParametro(param, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue))
        CSistema.ConcatenarParametro(param, "@Observacion", txtObservacion.Text)
        CSistema.ConcatenarParametro(param, "@IDTransaccionCaja", IDTransaccionCaja)
        CSistema.ConcatenarParametro(param, "@Operacion", "INS")
        CSistema.ConcatenarParametro(param, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(param, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(param, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(param, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(param, "@IDTerminal", vgIDTerminal)

        ' dRow1 receives the procedure's result row, whose Procesado and Mensaje columns are
        ' checked next.
        If CSistema.ExecuteToDataTable(dRow1, param) = False Then
            Exit Sub
        End If

        If CBool(dRow1("Procesado")) = False Then
            MessageBox.Show(dRow1("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Guardamos la referencia, para poder insertar en el detalle
        IDTransaccion = dRow1("IDTransaccion")

        For i As Integer = 0 To dgw.RowCount - 1

            ' Stays "0" when no dt row has the same Numero as this grid row.
            Dim IDTransaccionTicket As String = "0"
            'factura
            For Each dr As DataRow In dt.Rows

                'buscamos la transaccion facturada
                If dgw.GetRowCellValue(i, "Numero").ToString = dr("Numero").ToString Then
                    ' If several rows share a Numero, the last one found wins.
                    IDTransaccionTicket = dr("IDTransaccion").ToString
                End If

            Next

            ' Only reformats the displayed Total cell; it is not one of the parameters sent below.
            dgw.SetRowCellValue(i, "Total", CSistema.FormatoMoneda(dgw.GetRowCellValue(i, "Total")))

            param = "Exec SpReciboTicket"
            CSistema.ConcatenarParametro(param, "@IDTransaccionRecibo", IDTransaccion)
            CSistema.ConcatenarParametro(param, "@IDTransaccionTicket", IDTransaccionTicket)
            ' The amount applied to this ticket is read from the grid cell.
            CSistema.ConcatenarParametro(param, "@Importe", dgw.GetRowCellValue(i, "Importe"))
            CSistema.ConcatenarParametro(param, "@NumeroRecibo", txtNroRecibo.EditValue)
            CSistema.ConcatenarParametro(param, "@Operacion", "INS")
            CSistema.ConcatenarParametro(param, "@IDOperacion", IDOperacion)
            CSistema.ConcatenarParametro(param, "@IDUsuario", vgIDUsuario)
            CSistema.ConcatenarParametro(param, "@IDSucursal", vgIDSucursal)
            CSistema.ConcatenarParametro(param, "@IDDeposito", vgIDDeposito)
            CSistema.ConcatenarParametro(param, "@IDTerminal", vgIDTerminal)

            If CSistema.ExecuteToDataTable(dRow1, param) = False Then
                Exit Sub
            End If

            If CBool(dRow1("Procesado")) = False Then
                MessageBox.Show(dRow1("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        Next

        Procesado = True

        ' Reached only when every detail returned Procesado True.
        Cobrar()

    End Sub

    Sub Cobrar()

        Dim frm As New frmFormaPago
        frm.IDTransaccion = IDTransaccion
        ' The receipt number is formatted as a number and then converted to Integer for the
        ' payment form.
        frm.NumeroRecibo = CInt(CSistema.FormatoNumero(txtNroRecibo.EditValue))
        frm.Total = txtTotal.EditValue
        frm.IDOperacion = IDOperacion

        FGMostrarFormulario(Me, frm, "Forma de Pago", FormBorderStyle.None, FormStartPosition.CenterScreen, True)

        ' Set however the payment form was closed, and then this form closes.
        Procesado = True

        Me.Close()

    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        Guardar()

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        ' Reset has no body, so the click only closes the form.
        Reset()
        Cancelar()
    End Sub

    Private Sub frmTicketRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnOpcionesDetalles_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick

        ' Actions are dispatched on the exact caption text; a caption other than "ELIMINAR" or
        ' "AGREGAR" does nothing.
        Dim Titulo As String = e.Button.Properties.Caption

        If Titulo = "ELIMINAR" Then


            EliminarRecibo()

        End If

        If Titulo = "AGREGAR" Then

            AgregarRecibo()

        End If

    End Sub

    ''' <summary>
    ''' Locking keeps the client sent to SpRecibo the same one whose tickets were picked in
    ''' AgregarRecibo.
    ''' </summary>
    Private Sub dgw_RowCountChanged(sender As Object, e As EventArgs) Handles dgw.RowCountChanged
        ' The client fields become read-only once the grid holds one or more tickets, and editable
        ' again at none.
        If dgw.RowCount > 0 Then
            OcxCliente1.txtRUC.Properties.ReadOnly = True
            OcxCliente1.txtRazonSocial.Properties.ReadOnly = True
        Else
            OcxCliente1.txtRUC.Properties.ReadOnly = False
            OcxCliente1.txtRazonSocial.Properties.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Escape closes without saving; KeyPreview, set in Inicializar, lets the form see the key
    ''' before the focused control.
    ''' </summary>
    Private Sub frmTicketRecibo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub btnOpcionesDetalles_Click(sender As Object, e As EventArgs) Handles btnOpcionesDetalles.Click

    End Sub

    Private Sub txtTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotal.EditValueChanged

    End Sub
End Class
