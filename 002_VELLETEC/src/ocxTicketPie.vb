''' <summary>
''' Footer of the sale screen: branch and depot, terminal, user and cash register on the left, the
''' ticket's line count and total on the right. frmTicket calls Inicializar once and
''' ActualizarTotales whenever the lines are listed again.
''' </summary>
Public Class ocxTicketPie

    Dim CSistema As New CSistema

    Sub Inicializar(ByVal IDTransaccionCaja As Integer)

        lblSucursal.Text = vgSucursal & " / " & vgDeposito
        lblTerminal.Text = "TERMINAL: " & vgTerminal
        lblUsuario.Text = "USUARIO: " & vgUsuario

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@IDTransaccion", IDTransaccionCaja)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Numero, FechaApertura From VCaja Where IDEntidad=@IDEntidad And IDTransaccion=@IDTransaccion", param)

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            lblCaja.Text = "CAJA: ---"
        Else
            lblCaja.Text = "CAJA: " & dt.Rows(0)("Numero").ToString & " - " & CDate(dt.Rows(0)("FechaApertura")).ToShortDateString
        End If

        ActualizarTotales(0, 0)

    End Sub

    Sub ActualizarTotales(ByVal Items As Integer, ByVal Total As Decimal)

        lblItems.Text = "ITEMS: " & Items
        lblTotal.Text = "TOTAL: " & CSistema.FormatoMoneda(Total.ToString, vgLicenciaMonedaSistema > 0)

    End Sub

End Class
