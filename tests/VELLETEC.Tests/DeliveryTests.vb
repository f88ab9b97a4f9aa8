' Exercises delivery staff maintenance and ticket delivery assignment on new tickets of the open
' cash session. Ticket creates a ticket and records it in Tickets. Dispose deletes every recorded
' ticket and any delivery person carrying this instance's unique name. Repartidor reads a ticket's
' assigned delivery, which is DBNull when the ticket is free.
Imports System.Data.SqlClient

''' <summary>Repartidores y delivery de tickets, sobre tickets nuevos de la caja abierta que se borran al final.</summary>
Public Class DeliveryTests
    Implements IDisposable

    ''' <summary>
    ''' Ticks mod 1,000,000,000 gives up to nine digits, so each instance uses a different name and
    ''' Dispose deletes only rows it created.
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    ReadOnly Tickets As New List(Of Integer)

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        Tickets.ForEach(AddressOf BorrarTicket)
        Ejecutar("Delete From Delivery Where IDEntidad=1 And Nombres=@N", New SqlParameter("@N", Nombre))
    End Sub

    ''' <summary>Un ticket nuevo de la caja abierta de esta terminal, del cliente 3 (con direccion), con una linea del producto 2.</summary>
    Private Function Ticket() As Integer
        ' Recorded before the update, so Dispose deletes the ticket even if a later step fails.
        Dim ID = TicketDeCaja(2)
        Tickets.Add(ID)
        Ejecutar("Update Ticket Set IDCliente=3 Where IDTransaccion=@ID", New SqlParameter("@ID", ID))
        Return ID
    End Function

    Private Function Repartidor(IDTicket As Integer) As Object
        Return Valor("Select IDDelivery From Ticket Where IDTransaccion=@ID", New SqlParameter("@ID", IDTicket))
    End Function

    <Fact>
    Public Sub RepartidorNuevoSeGuardaYSeElimina()
        Dim frm As New frmDelivery
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtNombres.EditValue = Nombre
        Pulsar(frm.btnBotones, "Guardar")
        Dim ID As Integer = Valor("Select ID From VDelivery Where IDEntidad=1 And Nombres=@N", New SqlParameter("@N", Nombre))
        Assert.Equal(ID, CInt(frm.dgv.GetFocusedRowCellValue("ID")))
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "ID", ID)
        ' Yes is set before pressing Eliminar to answer its confirmation.
        Respuesta = DialogResult.Yes
        Pulsar(frm.btnBotones, "Eliminar")
        Assert.Equal(0, Valor("Select Count(*) From VDelivery Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID)))
    End Sub

    <Fact>
    Public Sub DeliveryDelTicketConLosDatosDelClienteYLiberado()
        Dim ID = Ticket()
        Dim frm As New frmDeliveryTicket With {.IDTransaccionTicket = ID}
        frm.Show()
        Assert.Equal("COMERCIAL EJEMPLO S.A.", frm.txtCliente.EditValue)
        ' The first INS has no delivery chosen and must only warn. The message list must then hold
        ' that warning and nothing from the second INS.
        frm.Procesar("INS")
        frm.cbxDelivery.EditValue = 1
        frm.txtComentario.EditValue = "TOCAR TIMBRE"
        frm.Procesar("INS")
        Assert.Equal({"Atencion: Seleccione un delivery para continuar"}, Mensajes)
        Assert.Equal("PEDRO ACOSTA", frm.Delivery)
        Assert.Equal("TOCAR TIMBRE", Valor("Select Comentario From VTicketDelivery Where IDEntidad=1 And IDTransaccion=@ID And IDDelivery=1", New SqlParameter("@ID", ID)))
        ' A fresh form on the same ticket releases it, with Yes answering the confirmation.
        Dim Liberar As New frmDeliveryTicket With {.IDTransaccionTicket = ID}
        Liberar.Show()
        Respuesta = DialogResult.Yes
        Liberar.Procesar("LIBERAR")
        Assert.Equal(DBNull.Value, Repartidor(ID))
    End Sub

    <Fact>
    Public Sub AsignacionPorLoteAsignaYLiberaElTicket()
        Dim ID = Ticket()
        Dim frm As New frmDeliveryAsignacion With {.IDTransaccionCaja = Valor("Select IDTransaccionCaja From Ticket Where IDTransaccion=@ID", New SqlParameter("@ID", ID))}
        frm.Show()
        ' Only this ticket's row is marked, so other pending tickets of the session stay
        ' untouched.
        frm.dgvPendiente.SetRowCellValue(BuscarFila(frm.dgvPendiente, "IDTransaccion", ID), "Sel", True)
        frm.cbxDelivery.EditValue = 1
        frm.Asignar()
        Assert.Equal(1, Repartidor(ID))
        frm.dgvAsignados.SetRowCellValue(BuscarFila(frm.dgvAsignados, "IDTransaccion", ID), "Sel", True)
        frm.Liberar()
        Assert.Equal(DBNull.Value, Repartidor(ID))
    End Sub

End Class
