' Declares the ticket control's events and exposes its client RUC, price list, cash register and
' seller document as properties. Each setter stores the value and then shows it on a matching
' label, so assigning a property keeps the stored value and the on-screen text in step. Getters
' return the stored value, not the label text.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class ocxTicket
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "EVENTOS "

    ''' <summary>
    ''' Each event uses its own delegate type, so handlers must match that type's signature.
    ''' </summary>
    Public Event TicketGenerado As TicketGeneradoEventHandler
    Public Event TicketCancelado As TicketCanceladoEventHandler
    Public Event TicketConsultando As TicketConsultandoEventHandler
    Public Event TicketCargado As TicketCargadoEventHandler
    Public Event TicketCobrado As TicketCobradoEventHandler
    Public Event TicketImpreso As TicketImpresoEventHandler
    Public Event TicketFacturado As TicketFacturadoEventHandler

    Public Event TicketClienteSeleccionado As TicketClienteSeleccionadoEventHandler
    Public Event TicketListaPrecioSeleccionado As TicketListaPrecioSeleccionadoEventHandler
    Public Event TicketVendedorSeleccionado As TicketVendedorSeleccionadoEventHandler
    Public Event TicketDeliverySeleccionado As TicketDeliverySeleccionadoEventHandler

#End Region

#Region "VARIABLES"



    Public Property TicketClienteRUC As Object
        Get
            Return TicketClienteRUCValue
        End Get
        Set(value As Object)
            ' The field is written before the label, so the getter already returns the new value
            ' if setting the label text fails.
            TicketClienteRUCValue = value
            lblCliente.Text = value
        End Set
    End Property


    Public Property TicketListaPrecio As Object
        Get
            Return TicketListaPrecioValue
        End Get
        Set(value As Object)
            TicketListaPrecioValue = value
            lblListaPrecio.Text = value
        End Set
    End Property

    Public Property TicketCaja As Object
        Get
            Return TicketCajaValue
        End Get
        Set(value As Object)
            TicketCajaValue = value
            lblCaja.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Seller document storage is a String, so any Object assigned through the public property is
    ''' converted to text.
    ''' </summary>
    Private Property TicketVendedorNroDocumentoValue As String

    Public Property TicketVendedorNroDocumento As Object
        Get
            Return TicketVendedorNroDocumentoValue
        End Get
        Set(value As Object)
            ' For example, assigning 12345 stores "12345" and shows that same text on lblVendedor.
            TicketVendedorNroDocumentoValue = value
            lblVendedor.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the delivery value as a String, with no label-updating property wrapper.
    ''' </summary>
    Private Property TicketDeliveryValue As String

#End Region

End Class
