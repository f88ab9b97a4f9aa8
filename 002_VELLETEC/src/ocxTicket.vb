' Defines the designer-managed half of a DevExpress user control that shows one ticket: it
' declares the text edits, buttons, labels and layout panels the control is built from, plus
' auto-properties that hold the current ticket's identifiers, names and data rows. The child
' controls are WithEvents fields, so any Handles clause on them is attached and detached
' automatically when a field is reassigned. Dispose releases the designer's component container
' before handing off to the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxTicket
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza al método Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from a finalizer, and
        ' only if it was ever created; otherwise it stays Nothing and is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in both paths, so the base control always releases its own handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly read or replace these controls directly.
    ''' </summary>
    Friend WithEvents txtTicket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAnterior As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUltimo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSiguiente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNuevo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnListaPrecio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtFecha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHora As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblListaPrecio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCaja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDatos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHerramientas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEstado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnFactura As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFactura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnVendedor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMesa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMesa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDelivery As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDelivery As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVendedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReportes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTerminal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton

    'CLASES

    'EVENTOS

    'PROPIEDADES 
    Property TicketIDTransaccionCaja As Integer
    ''' <summary>
    ''' Integer auto-properties start at 0 and the Boolean at False until a caller assigns them, so
    ''' those are the values a fresh control reports.
    ''' </summary>
    Property TicketIDTransaccion As Integer

    ''' <summary>
    ''' These hold DataRow references, not copies, and are Nothing until set; edits made through
    ''' them change the row inside its owning DataTable.
    ''' </summary>
    Property TicketRegistro As DataRow
    Property TicketDetalle As DataRow

    Property TicketIDOperacion As Integer
    Property TicketIDSucursal As Integer
    Property TicketIDDeposito As Integer

    Property TicketIDVendedor As Integer
    Property TicketVendedor As String

    Property TicketIDCliente As Integer
    Property TicketCliente As String
    Property TicketInvitado As Boolean

    ''' <summary>
    ''' These private fields start as Nothing and can be reached only from inside this class.
    ''' </summary>
    Private TicketClienteRUCValue As String

    Property TicketIDListaPrecio As Integer
    Private TicketListaPrecioValue As String

    Private TicketCajaValue As String


End Class
