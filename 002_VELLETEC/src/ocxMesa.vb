''' <summary>
''' A user control that shows one table in a seating layout, with its number and seat count, and
''' switches between a green free look and a red look that shows a ticket and total. Inicializar
''' needs Numero, Sillas and Color set first. Configurar and Limpiar update the labels through
''' CMHilo, passing ParentForm. A double-click raises MesaSeleccionada with the current IDMesa and
''' Ticket.
''' </summary>
Public Class ocxMesa

    Dim CSistema As New CSistema
    Dim CMHilo As New CMHilo

#Region "Eventos"

    Event MesaSeleccionada(ByVal IDMesa As Integer, ByVal Ticket As Integer)

#End Region

#Region "Propiedades"

    Property IDMesa As Integer
    Property Numero As Integer
    Property Sillas As Integer
    Property Color As Integer
    Property IDTransaccionTicket As Integer
    Property Ticket As Integer
    Property Total As Decimal
    Property FechaHora As DateTime
    Property Libre As Boolean = True
    Property Seleccionado As Boolean = False

#End Region

#Region "Funciones"

    Public Sub Inicializar()

        lblNumero.Text = CSistema.FormatDobleDigito(Numero)
        lblSilla.Text = "Sillas: " & Sillas

        'Color
        SetColor()

    End Sub

    Sub SetColor()
        ' FromArgb on one Integer reads it as 32-bit ARGB with alpha in the top byte, so
        ' &HFF00FF00 gives opaque green and 0 gives fully transparent black.
        Me.BackColor = System.Drawing.Color.FromArgb(Me.Color)
    End Sub

    Public Sub Limpiar()

        CMHilo.XLabelText(Me.ParentForm, lblTicket, "Ticket Nro: ---")
        CMHilo.XLabelText(Me.ParentForm, lblTotal, "0")
        CMHilo.XLabelText(Me.ParentForm, lblTiempo, "---")
        CMHilo.PanelBackColor(Me.ParentForm, pnlEstado, System.Drawing.Color.GreenYellow)
        CMHilo.XLabelForeColor(Me.ParentForm, lblNumero, System.Drawing.Color.GreenYellow)
        CMHilo.XLabelForeColor(Me.ParentForm, lblNumeroTitulo, System.Drawing.Color.GreenYellow)

        ' Assigning Nothing to these value types stores their defaults: 0, 0, 0D and
        ' DateTime.MinValue.
        IDTransaccionTicket = Nothing
        Ticket = Nothing
        Total = Nothing
        FechaHora = Nothing

        Libre = True

    End Sub

    ''' <summary>
    ''' Reads Ticket and Total as they stand, so set them before calling.
    ''' </summary>
    Public Sub Configurar()

        CMHilo.XLabelText(Me.ParentForm, lblTicket, "Ticket Nro: " & CSistema.FormatDobleDigito(Ticket))
        CMHilo.XLabelText(Me.ParentForm, lblTotal, CSistema.FormatoMoneda(Total, False))
        CMHilo.XLabelText(Me.ParentForm, lblTiempo, "---")
        CMHilo.PanelBackColor(Me.ParentForm, pnlEstado, System.Drawing.Color.Red)
        CMHilo.XLabelForeColor(Me.ParentForm, lblNumero, System.Drawing.Color.Red)
        CMHilo.XLabelForeColor(Me.ParentForm, lblNumeroTitulo, System.Drawing.Color.Red)

    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' The control and its labels all feed this one handler. A double-click on any of them selects
    ''' the table.
    ''' </summary>
    Private Sub ocxMesa_DoubleClick(sender As Object, e As System.EventArgs) Handles MyBase.DoubleClick, lblNumeroTitulo.DoubleClick, lblNumero.DoubleClick, lblTotal.DoubleClick, lblTiempo.DoubleClick, lblTicket.DoubleClick, lblSilla.DoubleClick
        RaiseEvent MesaSeleccionada(IDMesa, Ticket)
    End Sub

#End Region

    Private Sub ocxMesa_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub chkSeleccion_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSeleccion.CheckedChanged
        ' EditValue is an Object and is converted to Boolean implicitly.
        Seleccionado = chkSeleccion.EditValue
    End Sub
End Class
