''' <summary>
''' Report of a cash register (ocxTicket "CAJA"): its opening, entries, exits and balance (VCaja),
''' the payments by kind, the cash movements and the products sold (SpViewTicketCajaFormaPago /
''' Movimiento / Producto, the same data as the closing printout). From here the register's cash
''' movements are recorded (frmMovimientoCaja), its report printed (CImpresionTicket.ImprimirCaja)
''' and the register closed (frmCierreCaja), after which the sale screen gives way to the main menu.
''' </summary>
Public Class frmReporteCaja

    Dim CSistema As New CSistema

    Public Property IDTransaccionCaja As Integer

    Dim CajaCerrada As Boolean = False

    Sub Inicializar()

        CSistema.DataGridFormat(dgvFormaPago, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.DataGridFormat(dgvMovimiento, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.REPORTE)
        Listar()

    End Sub

    ''' <summary>
    ''' A new array is built on every call, because an SqlParameter already added to one command's
    ''' collection cannot be added to another, and Listar runs four queries with these values.
    ''' </summary>
    Function Parametros() As SqlClient.SqlParameter()

        Return {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                New SqlClient.SqlParameter("@IDTransaccionCaja", SqlDbType.Int) With {.Value = IDTransaccionCaja}}

    End Function

    Sub Listar()

        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=@IDEntidad And IDTransaccion=@IDTransaccionCaja", Parametros)
        ' An unknown register leaves the labels, buttons and grids as they were.
        If dtCaja Is Nothing OrElse dtCaja.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dtCaja.Rows(0)
        ' Amounts show decimals only when vgLicenciaMonedaSistema is above zero; the same flag
        ' also formats all three grids.
        Dim Decimales As Boolean = vgLicenciaMonedaSistema > 0
        Dim Cerrado As Boolean = CBool(oRow("Cerrado"))

        lblTitulo.Text = "CAJA " & oRow("Comprobante").ToString & " - " & oRow("Terminal").ToString & If(Cerrado, " - CERRADA", " - ABIERTA")
        lblApertura.Text = "APERTURA: " & CDate(oRow("FechaApertura")).ToShortDateString & " " & oRow("HoraApertura").ToString
        lblUsuario.Text = "USUARIO: " & oRow("Usuario").ToString
        ' The closing date is converted only for a closed register; an open one shows Pendiente.
        lblCierre.Text = "CIERRE: " & If(Cerrado, CDate(oRow("FechaCierre")).ToShortDateString & " " & oRow("HoraCierre").ToString, "Pendiente")
        lblImporteApertura.Text = "IMPORTE INICIAL: " & CSistema.FormatoMoneda(oRow("ImporteApertura").ToString, Decimales)
        lblEntradaSalida.Text = "ENTRADAS: " & CSistema.FormatoMoneda(oRow("TotalEntrada").ToString, Decimales) & "   SALIDAS: " & CSistema.FormatoMoneda(oRow("TotalSalida").ToString, Decimales)
        lblSaldo.Text = "SALDO EN CAJA: " & CSistema.FormatoMoneda(oRow("SaldoCaja").ToString, Decimales)

        ' A closed register accepts no more movements and cannot be closed again, while printing
        ' and refreshing stay available.
        btnMovimiento.Enabled = Not Cerrado
        btnCierre.Enabled = Not Cerrado

        ' The three grids are filled from the same register parameters, each followed by the
        ' numeric format of its amount columns.
        CSistema.dtToGrid(dgvFormaPago, CSistema.ExecuteToDataTable("SpViewTicketCajaFormaPago", Parametros, "", True))
        CSistema.DataGridColumnasNumericas(dgvFormaPago, {"Cantidad", "Total"}, Decimales)

        CSistema.dtToGrid(dgvMovimiento, CSistema.ExecuteToDataTable("SpViewTicketCajaMovimiento", Parametros, "", True))
        CSistema.DataGridColumnasNumericas(dgvMovimiento, {"Total"}, Decimales)

        CSistema.dtToGrid(dgvProducto, CSistema.ExecuteToDataTable("SpViewTicketCajaProducto", Parametros, "", True))
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad", "Total"}, Decimales)

    End Sub

    Sub Movimiento()

        Dim frm As New frmMovimientoCaja
        frm.IDTransaccionCaja = IDTransaccionCaja
        FGMostrarFormulario(Me, frm, "Movimiento de Caja", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        ' This runs again once FGMostrarFormulario returns, so the entries, exits, balance and
        ' movement grid include anything that was recorded.
        Listar()

    End Sub

    Sub Imprimir()

        Dim oImpresionTicket As New CImpresionTicket
        oImpresionTicket.IDTransaccion = IDTransaccionCaja
        oImpresionTicket.FormPadre = Me
        oImpresionTicket.ImprimirCaja()

    End Sub

    Sub Cierre()

        Dim frm As New frmCierreCaja
        frm.IDTransaccionCaja = IDTransaccionCaja
        FGMostrarFormulario(Me, frm, "Cierre de Caja", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        ' Only a closing that reports Procesado ends the report; otherwise the report stays open
        ' and the register stays open.
        If frm.Procesado = False Then
            Exit Sub
        End If

        ' Set before Me.Close so that the FormClosed handler takes the application back to the
        ' main menu.
        CajaCerrada = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' A closed register takes no more tickets: the main menu becomes the main form and the sale
    ''' screen that opened this report closes, as when leaving the register.
    ''' </summary>
    Sub VolverAlMenu()

        ' Without an owner the report was not opened from a sale screen, so there is no screen to
        ' replace.
        If Me.Owner Is Nothing Then
            Exit Sub
        End If

        Dim frm As New frmPrincipal
        FGMostrarFormulario(New DevExpress.XtraEditors.XtraForm, frm, "Principal", FormBorderStyle.None, FormStartPosition.CenterScreen, False, False, False, True)
        ' The menu must be the application's main form before the sale screen closes, since
        ' closing the main form would otherwise end the application under the default shutdown
        ' mode.
        My.Application.ApplicationContext.MainForm = frm
        ' Closed once this report's own modal loop has ended.
        Dim Ticket As Form = Me.Owner
        Ticket.BeginInvoke(New MethodInvoker(AddressOf Ticket.Close))

    End Sub

    Private Sub frmReporteCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmReporteCaja_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Any other way of closing the report leaves CajaCerrada False and the sale screen in
        ' place.
        If CajaCerrada = True Then
            VolverAlMenu()
        End If
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnMovimiento_Click(sender As Object, e As EventArgs) Handles btnMovimiento.Click
        Movimiento()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    Private Sub btnCierre_Click(sender As Object, e As EventArgs) Handles btnCierre.Click
        Cierre()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmReporteCaja_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.F4
                Listar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
