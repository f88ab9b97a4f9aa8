' Covers charging a sale ticket. The constructor opens the sale screen and scans one product with
' a count of 2, which gives the 19000 ticket every test charges, and Dispose hands its ID to
' Terminar. Each test registers with AlAbrir the actions for the payment dialogs that COBRAR
' opens, presses COBRAR, and then checks the saved payments through Pagos, the ticket state
' through Estado and the warnings through Avisos.
Imports System.Data.SqlClient

''' <summary>Cobro del ticket: la forma de pago que abre COBRAR en la pantalla de venta, con un ticket
''' de dos arroces (19.000).</summary>
Public Class PagoTests
    Implements IDisposable

    ReadOnly frm As frmTicket
    ReadOnly ID As Integer

    Public Sub New()
        Preparar()
        frm = AbrirVenta()
        Escanear(frm, "7840001000042", 2)
        ID = IDTicket(frm)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Terminar(ID)
    End Sub

    Private Function Pagos() As List(Of String)
        ' Rows come out in ID order, so the expected lists follow the order in which the payments
        ' were saved.
        Dim dt = New CSistema().ExecuteToDataTable("Select FormaPago, Tipo, Boleta, Importe, Entregado, Vuelto From VFormaPago Where IDEntidad=1 And IDTransaccion=" & ID & " Order By ID")
        ' Each row becomes "FormaPago Tipo Boleta Importe Entregado Vuelto" with the amounts
        ' written without decimals, e.g. "Efectivo Efectivo 0 9000 10000 1000".
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) String.Format("{0} {1} {2} {3:0} {4:0} {5:0}", r.ItemArray)).ToList
    End Function

    Private Sub Cliente(IDCliente As Integer)
        ' Sets the ticket's client straight through the stored procedure, with fixed values for
        ' caja, operation, user, branch, deposit and terminal.
        Ejecutar("Exec SpTicketCliente @IDEntidad=1, @IDTransaccion=@ID, @IDCliente=@C, @IDTransaccionCaja=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", ID), New SqlParameter("@C", IDCliente))
    End Sub

    <Fact>
    Public Sub CobroConTarjetaYEfectivoRegistraLosPagosYElVuelto()
        ' The card dialog opens with the whole 19000 balance proposed; taking 10000 on card leaves
        ' 9000 for cash.
        AlAbrir("frmFormaPagoTipoTarjeta", Sub(f)
                                               Dim t = DirectCast(f, frmFormaPagoTipoTarjeta)
                                               Assert.Equal(19000D, t.txtImporte.Value)
                                               t.txtImporte.EditValue = 10000
                                               t.txtBoleta.EditValue = "1234"
                                               t.btnAceptar.PerformClick()
                                           End Sub)
        ' The credit card button opens the card dialog handled above. With 9000 due and 10000
        ' handed over, the change is 1000, written with a dot as the thousands separator.
        AlAbrir("frmFormaPago", Sub(f)
                                    Dim p = DirectCast(f, frmFormaPago)
                                    p.btnTarjetaCredito.PerformClick()
                                    p.txtImporte.EditValue = 10000
                                    Assert.Equal("1.000", p.txtVuelto.EditValue)
                                    p.btnCobrar.PerformClick()
                                End Sub)
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' The card row has 10000 with voucher 1234 and no change; the cash row has 9000 charged,
        ' 10000 received and 1000 back.
        Assert.Equal({"Tarjeta Credito 1234 10000 10000 0", "Efectivo Efectivo 0 9000 10000 1000"}, Pagos())
        Assert.Equal("Cancelado", Estado(ID))
        Assert.Equal("VER PAGO", frm.OcxTicketFunciones1.btnCobrar.Text)
    End Sub

    'Pagos que no cierran, tarjeta mayor al saldo y ticket sin productos
    <Fact>
    Public Sub CobroRechazaTarjetaMayorAlSaldoPagoCortoYTicketVacio()
        ' The first amount, 25000, is above the 19000 balance and is refused; the second, 5000, is
        ' accepted.
        AlAbrir("frmFormaPagoTipoTarjeta", Sub(f)
                                               Dim t = DirectCast(f, frmFormaPagoTipoTarjeta)
                                               t.txtImporte.EditValue = 25000
                                               t.btnAceptar.PerformClick()
                                               t.txtImporte.EditValue = 5000
                                               t.btnAceptar.PerformClick()
                                           End Sub)
        AlAbrir("frmFormaPago", Sub(f)
                                    Dim p = DirectCast(f, frmFormaPago)
                                    ' The guard skips the payment entry when the dialog opens with
                                    ' nothing to charge. With 5000 on card and 1000 in cash the
                                    ' 19000 is not covered, so Cobrar is refused and Cancelar
                                    ' closes the dialog.
                                    If p.Total > 0 Then
                                        p.btnTarjetaDebito.PerformClick()
                                        p.txtImporte.EditValue = 1000
                                    End If
                                    p.btnCobrar.PerformClick()
                                    p.btnCancelar.PerformClick()
                                End Sub)
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' A new ticket with no products, charged right away, gives the third warning, and the
        ' first ticket stays pending too.
        frm.OcxTicket1.btnNuevo.PerformClick()
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal({"Atencion: El importe debe ser mayor a cero y no superar el saldo!",
                      "Atencion: Especifique correctamente el importe cobrado!",
                      "Atencion: El ticket no tiene productos para cobrar!"}, Avisos())
        Assert.Empty(Pagos())
        Assert.Equal("Pendiente", Estado(ID))
        Assert.Equal("Pendiente", Estado(IDTicket(frm)))
    End Sub

    <Fact>
    Public Sub VentaACreditoExigeUnClienteYDejaElSaldo()
        AlAbrir("frmFormaPago", Sub(f)
                                    DirectCast(f, frmFormaPago).btnCredito.PerformClick()
                                    ' A refused credit sale leaves the dialog open, so it is
                                    ' cancelled only while it is still visible.
                                    If f.Visible Then DirectCast(f, frmFormaPago).btnCancelar.PerformClick()
                                End Sub)
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal({"Atencion: Seleccione un cliente para la venta a credito!"}, Avisos())
        Cliente(2)
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' After Cliente(2) the same button is accepted: the ticket is on credit with its whole
        ' 19000 as balance and no payment rows.
        Assert.Equal("Credito", Estado(ID))
        Assert.Equal(19000D, CDec(Valor("Select Saldo From VTicket Where IDEntidad=1 And IDTransaccion=" & ID)))
        Assert.Empty(Pagos())
    End Sub

    <Fact>
    Public Sub PresupuestoPideElClienteYGuardaElTicketComoPresupuesto()
        ' Yes answers both questions listed in the expected warnings: turning the ticket into a
        ' quote and assigning a client now.
        Respuesta = DialogResult.Yes
        ' The client search takes the row found for PEREZ, whose name is then read back from
        ' VTicket.
        AlAbrir("frmClienteSeleccionar", Sub(f)
                                             Dim c = DirectCast(f, frmClienteSeleccionar)
                                             c.txtBusqueda.EditValue = "PEREZ"
                                             c.btnBuscar.PerformClick()
                                             Pulsar(c.WindowsUIButtonPanel1, "Aceptar")
                                         End Sub)
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnPresupuesto.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal("Presupuesto", Estado(ID))
        Assert.Equal("JUAN PEREZ", Valor("Select Cliente From VTicket Where IDEntidad=1 And IDTransaccion=" & ID))
        Assert.Equal({"Presupuesto: Desea convertir el Ticket Actual como Presupuesto?", "Atencion: El Ticket no tiene un cliente Asociado! Desea asignarlo ahora?"}, Avisos())
    End Sub

    <Fact>
    Public Sub PagoRegistradoSeAnulaConMotivo()
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        ' The first press charges the ticket; with a payment saved, the later press opens
        ' frmPagoRegistrado instead.
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Respuesta = DialogResult.Yes
        AlAbrir("frmPagoRegistrado", Sub(f)
                                         Dim p = DirectCast(f, frmPagoRegistrado)
                                         Assert.Equal(1, p.dgvFormaPago.RowCount)
                                         ' The first Anular, with no observation, only gives the
                                         ' reason warning; the second, with one, voids the
                                         ' payment.
                                         Pulsar(p.btnOpciones, "Anular")
                                         p.txtObservacion.EditValue = "ERROR DE CAJA"
                                         Pulsar(p.btnOpciones, "Anular")
                                         Assert.Equal("Anulado", p.txtEstado.EditValue)
                                         Pulsar(p.btnOpciones, "Salir")
                                     End Sub)
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal("Anulado", Estado(ID))
        Assert.Contains("Atencion: Ingrese una motivo de anulacion en la observación!", Avisos())
    End Sub

    <Fact>
    Public Sub ReestablecerQuitaLosPagosCargadosYElTotalVaAlEfectivo()
        ' Accepting the card dialog as it opens takes the full balance, which the total then shows
        ' as 19.000.
        AlAbrir("frmFormaPagoTipoTarjeta", Sub(f) DirectCast(f, frmFormaPagoTipoTarjeta).btnAceptar.PerformClick())
        AlAbrir("frmFormaPago", Sub(f)
                                    Dim p = DirectCast(f, frmFormaPago)
                                    p.btnTarjetaDebito.PerformClick()
                                    Assert.Equal("19.000", p.txtTotalFormaPago.EditValue)
                                    ' Reestablecer removes the loaded rows; with nothing paid the
                                    ' change reads -19000, the full amount still due.
                                    p.btnReestablecer.PerformClick()
                                    Assert.Equal(0, p.dgvFormaPago.RowCount)
                                    Assert.Equal("-19000", p.txtVuelto.EditValue.ToString)
                                    p.btnCobrar.PerformClick()
                                End Sub)
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal({"Efectivo Efectivo 0 19000 19000 0"}, Pagos())
    End Sub

    ''' <summary>Un pedido guardado, abierto en frmPedido: la fecha que muestra es la del pedido, no la de entrada.</summary>
    <Fact>
    Public Sub PedidoCargadoMuestraLaFechaDelPedido()
        ' A bare Transaccion row gives the order its ID, read back with LAST_INSERT_ID in the same
        ' batch.
        Dim IDPedido As Integer = Valor("Insert Into Transaccion (IDEntidad, IDUsuario, IDSucursal, IDDeposito, IDTerminal) Values (1, 1, 1, 1, 1); Select LAST_INSERT_ID()")
        Try
            ' Fecha and FechaEntrada differ, so the assertion tells which of the two the form
            ' shows.
            Ejecutar("Insert Into Pedido (IDTransaccion, IDEntidad, Numero, Fecha, FechaEntrada, IDSucursal, IDDeposito, IDVendedor) Values (@ID, 1, 0, '2026-03-02', '2026-03-09', 1, 1, 1)", New SqlParameter("@ID", IDPedido))
            Dim Pedido As New frmPedido
            Pedido.Show()
            Pedido.CargarOperacion(IDPedido)
            Assert.Equal(#3/2/2026#, CDate(Pedido.txtFecha.EditValue))
        Finally
            ' The order row goes before its Transaccion, and both deletes sit in Finally so a
            ' failed assertion leaves no rows.
            Ejecutar("Delete From Pedido Where IDTransaccion=@ID", New SqlParameter("@ID", IDPedido))
            Ejecutar("Delete From Transaccion Where IDTransaccion=@ID", New SqlParameter("@ID", IDPedido))
        End Try
    End Sub

End Class
