''' <summary>
''' A user control that shows one ticket: Inicializar fills its labels from the Registro row, and
''' the ticket's state picks its background color. EspecificarColores must run before Estado is set,
''' because the Estado setter applies the color at once and never reapplies it later. Clicking the
''' control or most of its labels raises Seleccionado with IDTransaccion. Hovering switches the
''' border between flat and 3D. The check box keeps Checked in sync and raises CheckedChange.
''' </summary>
Public Class ocxTicketSeleccion

    Dim CSistema As New CSistema

    Public Property IDTransaccion As Integer
    Public Property Registro As DataRow
    Public Property Numero As Integer

    Public Property ColorPendiente As Color
    Public Property ColorCancelado As Color
    Public Property ColorFacturado As Color
    Public Property ColorAnulado As Color
    Public Property Total As Decimal
    Public Property IVA As Decimal


    Public Property BocaCobranza As Boolean = False
    Public Property BocaCobranzaImporte As Decimal


    Private Property CheckedValue As Boolean
    Property Checked() As Boolean
        Get
            Return CheckedValue
        End Get
        Set(value As Boolean)
            CheckedValue = value
            CheckEdit1.Checked = value
        End Set
    End Property

    Enum ENUMEstadoTicket
        Pendiente = 2
        Anulado = 3
        Cancelado = 4
        Facturado = 5
    End Enum

    Private EstadoValue As ENUMEstadoTicket
    Public Property Estado() As ENUMEstadoTicket
        Get
            Return EstadoValue
        End Get
        Set(value As ENUMEstadoTicket)
            EstadoValue = value
            ' Recolors straight away; if no colors were given yet, the background gets a default
            ' Color value.
            SetColor()
        End Set
    End Property

    Public Sub Inicializar()

        lblNumero.Text = Numero
        lblCliente.Text = Registro("Cliente")
        lblFecha.Text = Registro("Fecha")
        ' Keeps hours and minutes only: "14:35:20" becomes "14:35". The value needs at least one
        ' ":" or the index (1) fails.
        lblHora.Text = Registro("Hora").ToString.Split(":")(0) & ":" & Registro("Hora").ToString.Split(":")(1)
        Total = Registro("Total")
        IVA = Registro("TotalIva")
        ' Only a positive amount is added, e.g. Total 100 with BocaCobranzaImporte 15 shows 115.
        ' IVA is left as read from the row.
        If BocaCobranzaImporte > 0 Then
            Total = Total + BocaCobranzaImporte
        End If

        lblTotal.Text = CSistema.FormatoMoneda(Total.ToString, False)

        ' Overwrites the text formatted just above, passing True instead of False, whenever the
        ' licence value is positive.
        If vgLicenciaMonedaSistema > 0 Then
            lblTotal.Text = CSistema.FormatoMoneda(Total.ToString, True)
        End If

        lblEstado.Text = Registro("Estado")

        lblBocaCobranza.Visible = BocaCobranza

        Me.Cursor = Cursors.Hand

    End Sub

    Public Sub EspecificarColores(vPendiente As Color, vCancelado As Color, vFacturado As Color, vAnulado As Color)

        ColorPendiente = vPendiente
        ColorCancelado = vCancelado
        ColorFacturado = vFacturado
        ColorAnulado = vAnulado

    End Sub

    Private Sub SetColor()

        ' A state outside the four enum values leaves BackColor unchanged.
        Select Case Estado

            Case ENUMEstadoTicket.Pendiente
                Me.BackColor = ColorPendiente

            Case ENUMEstadoTicket.Facturado
                Me.BackColor = ColorFacturado

            Case ENUMEstadoTicket.Cancelado
                Me.BackColor = ColorCancelado

            Case ENUMEstadoTicket.Anulado
                Me.BackColor = ColorAnulado


        End Select

    End Sub

    'Cuando se selecciona
    Public Event Seleccionado(ByVal vIDTransaccion As Integer)
    Public Event CheckedChange()

    ''' <summary>
    ''' lblCliente and CheckEdit1 are not in this list, so clicking them does not select the ticket.
    ''' </summary>
    Private Sub ocxTicketSeleccion_Click(sender As Object, e As EventArgs) Handles Me.Click, lblNumeroTitulo.Click, lblFecha.Click, lblHora.Click, lblTotal.Click, pnlNumero.Click, lblEstado.Click, lblNumero.Click
        RaiseEvent Seleccionado(IDTransaccion)
    End Sub

    Private Sub ocxTicketSeleccion_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave, lblNumeroTitulo.MouseLeave, lblNumero.MouseLeave, CheckEdit1.MouseLeave, lblFecha.MouseLeave, lblHora.MouseLeave, lblTotal.MouseLeave, lblEstado.MouseLeave, lblCliente.MouseLeave

        Me.BorderStyle = Windows.Forms.BorderStyle.FixedSingle

    End Sub

    Private Sub ocxTicketSeleccion_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter, lblNumeroTitulo.MouseEnter, lblNumero.MouseEnter, CheckEdit1.MouseEnter, lblFecha.MouseEnter, lblHora.MouseEnter, lblTotal.MouseEnter, lblEstado.MouseEnter, lblCliente.MouseEnter
        Me.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged

        ' Copies a user toggle into the backing field so the Checked getter matches the box.
        Checked = CheckEdit1.Checked
        RaiseEvent CheckedChange()

    End Sub

End Class
