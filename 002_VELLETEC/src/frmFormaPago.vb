''' <summary>
''' Takes payment for a ticket or receipt and sends it to the database as a series of
''' stored-procedure calls. Card, document and transfer entries are gathered by child forms into
''' dtTarjeta and dtDocumento. ListarFormaPago rebuilds them into dtFormaPago and the grid, whose
''' Importe sum fills txtTotalFormaPago, and CalcularTotales turns cash, applied payments and the
''' total into change. Cobrar sends each grid row, then the cash remainder, then the final
''' SpTicketCobrar call, and the shared PagosEnviados flag keeps a repeated Cobrar from resending
''' payments. Credit-ticket and budget paths close the form instead, and Procesado is set True only
''' just before the form closes on a successful path.
''' </summary>
Public Class frmFormaPago

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Set True by Cobrar once the card, document and cash calls have been issued. While it is
    ''' True, a repeated Cobrar skips them and only repeats SpTicketCobrar.
    ''' </summary>
    Dim PagosEnviados As Boolean
    
    'PROPIEDADES
    Public Property IDTransaccion As Integer
    Public Property IDTransaccionCaja As Integer
    Public Property IDOperacion As Integer
    ''' <summary>
    ''' Stays False on cancel, Escape and every failure path; only Cobrar, TicketCredito and
    ''' Presupuesto set it True, immediately before Me.Close.
    ''' </summary>
    Public Property Procesado As Boolean
    ''' <summary>
    ''' Amount to be charged. It is shown in txtTotal and, when a system currency license is set,
    ''' multiplied by the day's rate for the local-currency label.
    ''' </summary>
    Public Property Total As Decimal
    Public Property NumeroRecibo As Integer
    Public Property IDVendedor As Integer
    ''' <summary>
    ''' Cleared and rebuilt from dtDocumento and dtTarjeta on every ListarFormaPago call, so edits
    ''' made directly to it do not survive.
    ''' </summary>
    Public Property dtFormaPago As DataTable
    Public Property dtCheques As DataTable
    Public Property dtChequesTercero As DataTable
    Public Property dtEfectivo As DataTable
    Public Property dtDocumento As DataTable
    Public Property dtTarjeta As DataTable
    ''' <summary>
    ''' Its columns come from a literal select rather than a view; it is only emptied in Reset and
    ''' is not read anywhere else here.
    ''' </summary>
    Public Property dtDescuento As DataTable


    'FUNCIONES
    Sub Inicializar()

        'Importes
        txtTotal.EditValue = CSistema.FormatoMoneda(Total, False)
        ' The three amount boxes are read-only, so they change only through code: txtTotal from
        ' Total, txtTotalFormaPago from ListarFormaPago, and txtVuelto from CalcularTotales.
        txtTotal.Properties.ReadOnly = True

        'Importes
        txtTotalFormaPago.Properties.ReadOnly = True

        'Importes
        txtVuelto.Properties.ReadOnly = True

        OcxBilletes3.Inicializar()
        ' CargarInformacion must run before any method touches the data tables, since it is what
        ' creates them.
        CargarInformacion()

        'DATAGRID
        CSistema.DataGridFormat(dgvFormaPago, CSistema.NUMFormatoGrilla.FORMAPAGO)

        'Formato de los Decimales
        txtImporte.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' "N0" shows whole numbers with group separators. Cotizacion runs after this and may
        ' reconfigure txtImporte as a decimal spin edit, so its setting wins when a currency
        ' license is present.
        txtImporte.Properties.DisplayFormat.FormatString = "N0"
        txtImporte.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        txtImporte.Properties.EditFormat.FormatString = "N0"

        'Cotizacion
        Call Cotizacion()

    End Sub

    ''' <summary>
    ''' Does nothing when vgLicenciaMonedaSistema is 0, leaving the rate panel in its designed
    ''' state. Otherwise it shows the day's rate and the local-currency equivalent; for example, a
    ''' Total of 10 at a rate of 7000 shows "Gs. " followed by 70000 formatted.
    ''' </summary>
    Sub Cotizacion()

        If vgLicenciaMonedaSistema = 0 Then
            Exit Sub
        End If

        flpCotizacion.Visible = True
        picCotizacion.Image = vgBandera
        lblCotizacion.Text = "Cotizacion: Gs. " & CSistema.FormatoMoneda(vgCotizacionDelDia, False)
        lblTotalMonedaLocal.Text = "Gs. " & CSistema.FormatoMoneda((Total * vgCotizacionDelDia), False)

        ' Reformats txtTotal with the True flag of FormatoMoneda, the same flag Reset,
        ' CalcularTotales and ListarFormaPago switch to when the license is set.
        CSistema.ConfigurarSpinEditDecimal(txtImporte)

        'Importes
        txtTotal.EditValue = CSistema.FormatoMoneda(Total, True)

    End Sub

    Sub CargarInformacion()

        'CARGAR ESTRUCTURAS
        dtEfectivo = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleEfectivo Where IDEntidad=" & vgIDEntidad & "").Clone
        dtDocumento = CSistema.ExecuteToDataTable("Select Top(0) * From VFormaPagoDocumento Where IDEntidad=" & vgIDEntidad & "").Clone
        dtFormaPago = CSistema.ExecuteToDataTable("Select Top(0) * From VFormaPago Where IDEntidad=" & vgIDEntidad & " Order By  ID ASC").Clone
        dtTarjeta = CSistema.ExecuteToDataTable("Select Top(0) * From VFormaPagoTarjeta Where IDEntidad=" & vgIDEntidad & " ").Clone
        dtDescuento = CSistema.ExecuteToDataTable("Select Top(0)'' As 'Observacion', 0.00 as 'Porcentaje', 0 as 'Importe'", "", 30, False).Clone

        ' Terminal settings in vgConfiguracionesTPV decide whether the credit button and the
        ' banknote panel are offered.
        If vgConfiguracionesTPV("HabilitarTicketCredito") = False Then
            btnCredito.Enabled = False
        End If

        If vgConfiguracionesTPV("MostrarBilletesFormaPago") = False Then
            OcxBilletes3.Visible = False
        End If

        ' In receipt mode, the credit and cancel buttons are disabled after the configuration
        ' checks above, so they stay off whatever the settings say; Escape in frmFormaPago_KeyUp
        ' still closes the form.
        If NumeroRecibo > 0 Then
            btnCredito.Enabled = False
            btnCancelar.Enabled = False
        End If

    End Sub
    Sub Reset()

        ' Discards every gathered payment. The grid is bound by ListarFormaPago and is not rebound
        ' here.
        dtDescuento.Rows.Clear()
        dtFormaPago.Rows.Clear()
        dtEfectivo.Rows.Clear()
        dtDocumento.Rows.Clear()
        dtTarjeta.Rows.Clear()

        ' Zeroing these boxes fires their EditValueChanged handlers, which already call
        ' CalcularTotales. The explicit call below also covers the case where a value did not
        ' change.
        txtImporte.EditValue = 0
        txtTotalFormaPago.EditValue = 0
        txtTotal.EditValue = CSistema.FormatoMoneda(Total, False)
        If vgLicenciaMonedaSistema > 0 Then
            txtTotal.EditValue = CSistema.FormatoMoneda(Total, True)
        End If

        CalcularTotales()

    End Sub
    Sub Cobrar()

        ' Never assigned in this method, so SpTicketCobrar always receives the Decimal default of
        ' 0.
        Dim TotalDescuento As Decimal

        ' A negative change means the total is not covered. The charge is blocked only if
        ' something was entered. When cash and applied payments are both 0, execution continues
        ' and the whole total is charged as exact cash; for example, a total of 50000 gives
        ' TotalCuenta 50000, and Entrega becomes 50000.
        If txtVuelto.EditValue < 0 Then

            If txtImporte.EditValue > 0 Or txtTotalFormaPago.EditValue > 0 Then
                MessageBox.Show("Especifique correctamente el importe cobrado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        End If

        '-----
        Dim SQL As String = ""
        Dim dtResultado As DataRow = Nothing
        ' The part left for cash after card and document payments. For example, a total of 100000
        ' with 60000 applied gives a TotalCuenta of 40000.
        Dim TotalCuenta As Decimal = txtTotal.EditValue - txtTotalFormaPago.EditValue
        Dim Entrega As Decimal = txtImporte.EditValue
        Dim Aplicado As Decimal = txtTotalFormaPago.EditValue

        ' Non-cash payments are sent only when some exist and have not been sent by an earlier
        ' Cobrar on this form.
        If Aplicado > 0 And PagosEnviados = False Then

            ' Rejects applied payments that exceed the total before any procedure is called, so
            ' nothing is sent for this attempt.
            If TotalCuenta < 0 Then
                MessageBox.Show("El monto supera al total de la compra!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Each row is dispatched by its FormaPago text. ListarFormaPago writes only
            ' "Documento" or "Tarjeta" there, so every listed row matches exactly one of the two
            ' blocks below.
            For i = 0 To dgvFormaPago.RowCount - 1

                '***************************************
                '   TARJETA
                '***************************************
                If CSistema.DataGridGetCellValue(dgvFormaPago, "FormaPago", i) = "Tarjeta" Then
                    SQL = "Exec SpPagoTarjeta"
                    If NumeroRecibo = 0 Then
                        CSistema.ConcatenarParametro(SQL, "@Operacion", "TICKET")
                    Else
                        CSistema.ConcatenarParametro(SQL, "@Operacion", "RECIBO")
                        CSistema.ConcatenarParametro(SQL, "@Recibo", NumeroRecibo)
                    End If
                    CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
                    CSistema.ConcatenarParametro(SQL, "@Importe", CSistema.DataGridGetCellValue(dgvFormaPago, "Importe", i))
                    ' @Importe is this row's amount, while @Total is the sum of all applied
                    ' payments, repeated on every row's call.
                    CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(Aplicado))
                    ' The card type goes by the Tipo text: "Credito" sends 2 and "Debito" sends 1.
                    ' Any other text sends no @IDTipoTarjeta at all.
                    If CSistema.DataGridGetCellValue(dgvFormaPago, "Tipo", i) = "Credito" Then
                        CSistema.ConcatenarParametro(SQL, "@IDTipoTarjeta", 2)
                    End If
                    If CSistema.DataGridGetCellValue(dgvFormaPago, "Tipo", i) = "Debito" Then
                        CSistema.ConcatenarParametro(SQL, "@IDTipoTarjeta", 1)
                    End If
                    CSistema.ConcatenarParametro(SQL, "@Boleta", CSistema.DataGridGetCellValue(dgvFormaPago, "Boleta", i))

                    CSistema.ConcatenarParametro(SQL, "@Observacion", CSistema.DataGridGetCellValue(dgvFormaPago, "Observacion", i))

                    CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
                    CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
                    CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
                    CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
                    CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

                    ' dtResultado receives this call's row and is overwritten by the next call.
                    ' Only the row returned by SpTicketCobrar is read.
                    CSistema.ExecuteToDataTable(dtResultado, SQL)
                End If

                '***************************************
                '   DOCUMENTO
                '***************************************
                If CSistema.DataGridGetCellValue(dgvFormaPago, "FormaPago", i) = "Documento" Then
                    SQL = "Exec SpPagoDocumento"
                    If NumeroRecibo = 0 Then
                        CSistema.ConcatenarParametro(SQL, "@Operacion", "TICKET")
                    Else
                        CSistema.ConcatenarParametro(SQL, "@Operacion", "RECIBO")
                        CSistema.ConcatenarParametro(SQL, "@Recibo", NumeroRecibo)
                    End If

                    CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
                    CSistema.ConcatenarParametro(SQL, "@Importe", CSistema.DataGridGetCellValue(dgvFormaPago, "Importe", i))
                    CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(Aplicado))
                    ' Transfers also land in dtDocumento, so they are sent through SpPagoDocumento
                    ' with whatever Tipo the document form stored.
                    CSistema.ConcatenarParametro(SQL, "@TipoDocumento", CSistema.DataGridGetCellValue(dgvFormaPago, "Tipo", i))
                    CSistema.ConcatenarParametro(SQL, "@IDTipoComprobante", CSistema.DataGridGetCellValue(dgvFormaPago, "IDTipoComprobante", i))
                    CSistema.ConcatenarParametro(SQL, "@Boleta", CSistema.DataGridGetCellValue(dgvFormaPago, "Boleta", i))
                    CSistema.ConcatenarParametro(SQL, "@Observacion", CSistema.DataGridGetCellValue(dgvFormaPago, "Observacion", i))

                    CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
                    CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
                    CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
                    CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
                    CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

                    CSistema.ExecuteToDataTable(dtResultado, SQL)
                End If

            Next
        End If

        '***************************************
        '   EFECTIVO
        '***************************************
        If TotalCuenta > 0 And PagosEnviados = False Then


            ' An empty cash box is taken as exact payment of the remainder.
            If Entrega = 0 Then
                Entrega = TotalCuenta
            End If

            SQL = "Exec SpEfectivo"
            If NumeroRecibo = 0 Then
                CSistema.ConcatenarParametro(SQL, "@Operacion", "TICKET")
            Else
                CSistema.ConcatenarParametro(SQL, "@Operacion", "RECIBO")
                CSistema.ConcatenarParametro(SQL, "@Recibo", NumeroRecibo)
            End If
            CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
            ' The remainder and the cash handed over are sent separately. For example, 40000 due
            ' with 50000 handed over sends @Total 40000 and @Entregado 50000.
            CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(TotalCuenta))
            CSistema.ConcatenarParametro(SQL, "@Entregado", CSistema.FormatoMonedaBaseDatos(Entrega))
            CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
            CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
            CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
            CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
            CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

            CSistema.ExecuteToDataTable(dtResultado, SQL)
        End If

        ' Set before the final call, so a failed SpTicketCobrar execution does not cause the
        ' payments above to be sent again on the next attempt.
        PagosEnviados = True

        SQL = "Exec SpTicketCobrar "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja)
        CSistema.ConcatenarParametro(SQL, "@TotalDescuento", TotalDescuento)
        CSistema.ConcatenarParametro(SQL, "@IDVendedor", IDVendedor)
        ' The final call uses COBRAR for tickets and COBRORECIBO with the receipt number for
        ' receipts, matching the TICKET/RECIBO choice made for the payment calls.
        If NumeroRecibo = 0 Then
            CSistema.ConcatenarParametro(SQL, "@Operacion", "COBRAR")
        Else
            CSistema.ConcatenarParametro(SQL, "@Operacion", "COBRORECIBO")
            CSistema.ConcatenarParametro(SQL, "@Recibo", NumeroRecibo)
        End If
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        'Ejecutar
        If CSistema.ExecuteToDataTable(dtResultado, SQL) = False Then
            ' The form stays open with Procesado False. The payment calls above have already been
            ' sent, and pressing COBRAR again only repeats this call.
            Exit Sub
        End If

        ' The procedure answers with a row holding Procesado and Mensaje, and Mensaje is shown to
        ' the user when Procesado is false.
        If CBool(dtResultado("Procesado")) = False Then
            ' A refused charge drops the payments sent above, so COBRAR sends them again.
            PagosEnviados = False
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Procesado is set before Close so it is already True during the form's closing.
        Procesado = True
        Me.Close()

    End Sub
    ''' <summary>
    ''' Closes the form without touching Procesado, so it stays at whatever value it had.
    ''' </summary>
    Sub Cancelar()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Change is computed as cash plus applied payments minus total. For example, a total of 100000
    ''' with 60000 applied and 50000 cash gives 10000. The box values can be formatted strings, and
    ''' the arithmetic converts them at run time through late binding.
    ''' </summary>
    Sub CalcularTotales()

        Dim Vuelto As Decimal = (txtImporte.EditValue + txtTotalFormaPago.EditValue) - txtTotal.EditValue

        If Vuelto < 0 Then
            ' A negative change is stored as a raw number, so Cobrar's "< 0" test compares a
            ' number; a zero or positive value is shown formatted.
            txtVuelto.EditValue = Vuelto
        Else
            txtVuelto.EditValue = CSistema.FormatoMoneda(Vuelto, False)
            If vgLicenciaMonedaSistema > 0 Then
                txtVuelto.EditValue = CSistema.FormatoMoneda(Vuelto, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the card form for the amount still uncovered. For example, a total of 100000 with
    ''' 30000 cash and 20000 applied offers 50000. The return value is an untyped Boolean that the
    ''' button handlers ignore.
    ''' </summary>
    Function Tarjeta(ByVal Credito As Boolean)

        Dim frm As New frmFormaPagoTipoTarjeta
        frm.IDTransaccion = IDTransaccion
        frm.IDTransaccionCaja = IDTransaccionCaja

        frm.Credito = Credito

        ' When cash plus applied payments already reach the total, no card form opens and False is
        ' returned.
        If txtImporte.EditValue + txtTotalFormaPago.EditValue < txtTotal.EditValue Then
            frm.Total = (txtTotal.EditValue - txtImporte.EditValue) - txtTotalFormaPago.EditValue
        Else
            MessageBox.Show("El monto a pagar ya cancela la compra!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        frm.IDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "PAGOS Y COBROS CON TARJETA", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Return False
        End If

        ' Only the first row of the child form's table is imported, one card payment per dialog.
        If frm.dtTipoTarjeta.Rows.Count > 0 Then
            dtTarjeta.ImportRow(frm.dtTipoTarjeta.Rows(0))
        End If

        ' Rebuilding the list refreshes the grid and txtTotalFormaPago, which in turn recalculates
        ' the change.
        ListarFormaPago()

        Return True
    End Function
    Sub Cheque()

    End Sub
    ''' <summary>
    ''' Same flow as Tarjeta, using the document form and dtDocumento.
    ''' </summary>
    Function Documento()

        Dim frm As New frmFormaPagoTipoDocumento
        frm.IDTransaccion = IDTransaccion
        frm.IDTransaccionCaja = IDTransaccionCaja

        If txtImporte.EditValue + txtTotalFormaPago.EditValue < txtTotal.EditValue Then
            frm.Total = (txtTotal.EditValue - txtImporte.EditValue) - txtTotalFormaPago.EditValue
        Else
            MessageBox.Show("El monto a pagar ya cancela la compra!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        frm.IDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "PAGOS Y COBROS CON DOCUMENTO", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Return False
        End If

        If frm.dtTipoDocumento.Rows.Count > 0 Then
            dtDocumento.ImportRow(frm.dtTipoDocumento.Rows(0))
        End If

        ListarFormaPago()

        Return True
    End Function
    ''' <summary>
    ''' Reuses the document form with Transferencia set, so transfers are stored in dtDocumento and
    ''' are listed and sent as "Documento" rows.
    ''' </summary>
    Sub Transferencia()

        Dim frm As New frmFormaPagoTipoDocumento
        frm.IDTransaccion = IDTransaccion
        frm.IDTransaccionCaja = IDTransaccionCaja
        frm.Transferencia = True

        If txtImporte.EditValue + txtTotalFormaPago.EditValue < txtTotal.EditValue Then
            frm.Total = (txtTotal.EditValue - txtImporte.EditValue) - txtTotalFormaPago.EditValue
        Else
            MessageBox.Show("El monto a pagar ya cancela la compra!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        frm.IDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "PAGOS Y COBROS CON DOCUMENTO", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        If frm.dtTipoDocumento.Rows.Count > 0 Then
            dtDocumento.ImportRow(frm.dtTipoDocumento.Rows(0))
        End If

        ListarFormaPago()

    End Sub

    ''' <summary>
    ''' Builds the list with documents first and cards after, numbering the rows from Rows.Count +
    ''' 1. For example, two documents and one card get the IDs 1, 2 and 3. Card rows leave
    ''' IDTipoComprobante empty.
    ''' </summary>
    Sub ListarFormaPago()

        dtFormaPago.Rows.Clear()
        For Each VRow As DataRow In dtDocumento.Rows
            Dim NewRow As DataRow = dtFormaPago.NewRow
            NewRow("ID") = dtFormaPago.Rows.Count + 1
            NewRow("FormaPago") = "Documento"
            NewRow("Tipo") = VRow("Tipo").ToString
            NewRow("IDTipoComprobante") = VRow("IDTipoComprobante").ToString
            NewRow("Boleta") = VRow("Boleta").ToString
            NewRow("Importe") = VRow("Importe").ToString
            NewRow("Observacion") = VRow("Observacion").ToString

            dtFormaPago.Rows.Add(NewRow)
        Next

        For Each VRow As DataRow In dtTarjeta.Rows
            Dim NewRow As DataRow = dtFormaPago.NewRow
            NewRow("ID") = dtFormaPago.Rows.Count + 1
            NewRow("FormaPago") = "Tarjeta"
            NewRow("Tipo") = VRow("Tipo").ToString
            NewRow("Boleta") = VRow("Boleta").ToString
            NewRow("Importe") = VRow("Importe").ToString
            NewRow("Observacion") = VRow("Observacion").ToString

            dtFormaPago.Rows.Add(NewRow)
        Next

        ' The column layout below is reapplied on every rebuild because the grid is rebound here
        ' each time.
        CSistema.dtToGrid(dgvFormaPago, dtFormaPago)

        '*************************************************************
        '   INDICES
        '*************************************************************
        dgvFormaPago.Columns("ID").VisibleIndex = 1
        dgvFormaPago.Columns("FormaPago").VisibleIndex = 2
        dgvFormaPago.Columns("Tipo").VisibleIndex = 3
        dgvFormaPago.Columns("Boleta").VisibleIndex = 4
        dgvFormaPago.Columns("Importe").VisibleIndex = 5
        dgvFormaPago.Columns("Observacion").VisibleIndex = 6

        '*************************************************************
        '   FORMATO
        '*************************************************************

        dgvFormaPago.Columns("ID").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("ID").Width = 50

        dgvFormaPago.Columns("FormaPago").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("FormaPago").Width = 110

        dgvFormaPago.Columns("Tipo").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Tipo").Width = 100

        dgvFormaPago.Columns("Boleta").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Boleta").Width = 100

        dgvFormaPago.Columns("Importe").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Importe").Width = 100

        dgvFormaPago.Columns("Observacion").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Observacion").Width = 150

        dgvFormaPago.Columns("ID").Visible = True
        dgvFormaPago.Columns("FormaPago").Visible = True
        dgvFormaPago.Columns("Tipo").Visible = True
        dgvFormaPago.Columns("Boleta").Visible = True
        dgvFormaPago.Columns("Importe").Visible = True
        dgvFormaPago.Columns("Observacion").Visible = True

        dgvFormaPago.RowHeight = 50
        dgvFormaPago.OptionsSelection.MultiSelect = False 'Bloquea la seleccion multiple
        dgvFormaPago.OptionsSelection.EnableAppearanceFocusedCell = False 'True quita el color gris de las celdas
        dgvFormaPago.OptionsSelection.EnableAppearanceFocusedRow = True 'Mantiene el color azul de las columnas
        dgvFormaPago.OptionsSelection.EnableAppearanceHideSelection = False 'True quita el efecto gris al perder foco
        dgvFormaPago.OptionsView.ShowIndicator = False 'Quita la columna indicadora
        dgvFormaPago.OptionsView.ShowHorzLines = False 'Quita la grilla horizontal
        dgvFormaPago.OptionsView.ShowVertLines = False 'Quita la grilla vertical
        dgvFormaPago.Columns("FormaPago").Caption = "Forma Pago"

        CSistema.DataGridColumnasVisibles(dgvFormaPago, {"ID", "Importe", "Boleta", "FormaPago", "Tipo", "Observacion"})
        CSistema.DataGridColumnasNumericas(dgvFormaPago, {"ID", "Importe", "Boleta"})

        If vgLicenciaMonedaSistema > 0 Then
            CSistema.DataGridColumnasNumericas(dgvFormaPago, {"Importe"}, True)
        End If

        ' Scrolls to and focuses the payment just added, which is always the last row.
        dgvFormaPago.MakeRowVisible(dgvFormaPago.RowCount - 1)
        dgvFormaPago.FocusedRowHandle = dgvFormaPago.RowCount - 1

        For i = 0 To dgvFormaPago.Columns.Count - 1
            dgvFormaPago.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Next

        ' Setting this box fires txtTotalFormaPago_EditValueChanged, so the change is recalculated
        ' after every payment added.
        txtTotalFormaPago.EditValue = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvFormaPago, "Importe"), False)
        If vgLicenciaMonedaSistema > 0 Then
            txtTotalFormaPago.EditValue = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvFormaPago, "Importe"), True)
        End If


    End Sub

    '************************************
    '           TICKET CREDITO
    '************************************
    Sub TicketCredito()

        ' Converts the ticket to credit in a single procedure call, with no payment calls. On
        ' success it closes the form with Procesado True.
        Dim SQL As String = "Exec SpTicketCredito"
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        'Ejecutar
        Dim dt As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dt, SQL) = False Then
            Exit Sub
        End If

        ' Reports the procedure's Mensaje and keeps the form open when the database refuses the
        ' conversion.
        If CBool(dt("Procesado")) = False Then
            MessageBox.Show(dt("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Procesado = False
            Exit Sub
        End If

        Procesado = True
        Me.Close()

    End Sub

    Sub Presupuesto()

        ' The default button is No, so pressing Enter on the prompt cancels.
        If MessageBox.Show("Desea convertir el Ticket Actual como Presupuesto?", "Presupuesto", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' Repeats SpTicketPresupuesto until it stops asking for a client. The cases are: Procesado
        ' false without AsignarCliente shows an error; AsignarCliente true asks for a client and
        ' retries; any other result leaves the loop as success.
        While True
            
            Dim SQL As String = "Exec SpTicketPresupuesto"
            CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
            CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja)
            CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
            CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
            CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
            CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
            CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

            'Ejecutar
            Dim dt As DataRow = Nothing
            ' A failed execution leaves the form open and Procesado unchanged.
            If CSistema.ExecuteToDataTable(dt, SQL) = False Then
                Exit Sub
            End If

            If CBool(dt("Procesado")) = False And CBool(dt("AsignarCliente")) = False Then

                MessageBox.Show(dt("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Procesado = False
                Exit Sub

            End If

            If CBool(dt("AsignarCliente")) = False Then
                Exit While
            End If

            ' Declining to assign a client ends the conversion with Procesado False and the form
            ' still open.
            If MessageBox.Show("El Ticket no tiene un cliente Asociado! Desea asignarlo ahora?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Procesado = False
                Exit Sub
            End If

            'Importante!!! Evitar que abra la forma de pagos, porque asigna sin necesidad de cobrar.
            Dim frm As New frmClienteSeleccionar
            frm.Venta = True
            FGMostrarFormulario(Me, frm, "Cliente", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

            ' Cancelling the client selection, or failing to save the client, exits without
            ' retrying and without changing Procesado.
            If frm.Procesado = False Then
                Exit Sub
            End If

            If ActualizarCliente(frm.IDCliente) = False Then
                Exit Sub
            End If

        End While

        Procesado = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True only when SpTicketCliente both executes and answers Procesado true; a refusal
    ''' shows its Mensaje and returns False.
    ''' </summary>
    Private Function ActualizarCliente(ByVal vCliente As Integer) As Boolean

        ' Assigning the function name sets the return value, so each Exit Function below returns
        ' False.
        ActualizarCliente = False

        Dim SQL As String = "Exec SpTicketCliente "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@IDCliente", vCliente)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        'Ejecutar
        Dim dt As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dt, SQL) = False Then
            Exit Function
        End If

        If CBool(dt("Procesado")) = False Then
            MessageBox.Show(dt("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If

        '*******************************************
        '   TODO SALIO BIEN
        '*******************************************
        ActualizarCliente = True

    End Function

    '************************************
    '           EVENTOS
    '************************************
    Private Sub frmFormaPago_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' All setup happens on Load, so the properties must be set before the form is shown.
        Call Inicializar()

    End Sub

    Private Sub ocxBilletes3_BilletePresionado(valor As Decimal) Handles OcxBilletes3.BilletePresionado
        ' Each banknote pressed adds its value to the cash amount, and the resulting
        ' EditValueChanged event recalculates the change.
        txtImporte.EditValue = txtImporte.EditValue + valor
    End Sub

    Private Sub btnReestablecer_Click(sender As Object, e As EventArgs) Handles btnReestablecer.Click
        Call Reset()
    End Sub

    Private Sub btnCobrar_Click(sender As Object, e As EventArgs) Handles btnCobrar.Click
        Call Cobrar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Call Cancelar()
    End Sub

    ''' <summary>
    ''' Enter moves to the next control, F8 charges and Escape closes without setting Procesado,
    ''' including in receipt mode where btnCancelar is disabled.
    ''' </summary>
    Private Sub frmFormaPago_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.F8
                Cobrar()

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnTarjetaDebito_Click(sender As Object, e As EventArgs) Handles btnTarjetaDebito.Click
        ' Debit and credit share Tarjeta and differ only in the Credito flag passed to the card
        ' form.
        Call Tarjeta(False)
    End Sub

    Private Sub btnCheque_Click(sender As Object, e As EventArgs)
        Call Cheque()
    End Sub

    Private Sub btnDocumento_Click(sender As Object, e As EventArgs) Handles btnDocumento.Click
        Call Documento()
    End Sub


    Private Sub txtImporte_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporte.EditValueChanged
        CalcularTotales()
    End Sub

    Private Sub btnCredito_Click(sender As Object, e As EventArgs) Handles btnCredito.Click
        Call TicketCredito()
    End Sub

    Private Sub txtTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotal.EditValueChanged
        CalcularTotales()
    End Sub

    Private Sub txtTotalFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalFormaPago.EditValueChanged
        CalcularTotales()
    End Sub

    Private Sub btnTarjetaCredito_Click(sender As Object, e As EventArgs) Handles btnTarjetaCredito.Click
        Call Tarjeta(True)
    End Sub

    Private Sub btnTransferencia_Click(sender As Object, e As EventArgs) Handles btnTransferencia.Click
        Call Transferencia()
    End Sub

    Private Sub btnPresupuesto_Click(sender As Object, e As EventArgs) Handles btnPresupuesto.Click
        Call Presupuesto()
    End Sub


End Class
