''' <summary>
''' Today's exchange rate of the system currency (vgLicenciaMonedaSistema), asked by
''' frmPrincipal.Caja when VCotizacion has none for today. It proposes the latest known rate
''' (FCotizacionAlDia), saves the one entered in table Cotizacion (dated now), which VCotizacion reads, and
''' leaves it in vgCotizacionDelDia.
''' </summary>
Public Class frmCotizacion

    Dim CSistema As New CSistema

    ''' <summary>
    ''' True only after the rate is inserted. Cancelar and closing the window leave it False.
    ''' </summary>
    Public Property Procesado As Boolean

    Sub Inicializar()

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDMoneda", SqlDbType.Int) With {.Value = vgLicenciaMonedaSistema}}
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Descripcion From VMoneda Where IDEntidad=@IDEntidad And ID=@IDMoneda", param)

        ' The label always shows today's date, with the currency's description in front when
        ' VMoneda finds the system currency.
        lblMoneda.Text = "Fecha: " & Date.Today.ToShortDateString
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            lblMoneda.Text = dt.Rows(0)("Descripcion").ToString & " - " & lblMoneda.Text
        End If

        CSistema.ConfigurarSpinEditDecimal(txtCotizacion)
        ' The proposed value comes from CotizacionDelDia for the system currency, and the user can
        ' overwrite it before saving.
        txtCotizacion.EditValue = CSistema.CotizacionDelDia(vgLicenciaMonedaSistema, 0)
        txtCotizacion.Focus()

    End Sub

    Sub Guardar()

        ' Zero and negative rates are rejected, so a stored rate is always above zero.
        If txtCotizacion.Value <= 0 Then
            MessageBox.Show("Ingrese una cotizacion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtCotizacion.Focus()
            Exit Sub
        End If

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDMoneda", SqlDbType.Int) With {.Value = vgLicenciaMonedaSistema},
                                                New SqlClient.SqlParameter("@Cotizacion", SqlDbType.Decimal) With {.Value = txtCotizacion.Value}}
        ' A Nothing result counts as failure. The form then stays open, and both
        ' vgCotizacionDelDia and Procesado are left as they were.
        If CSistema.ExecuteToDataTable("Insert Into Cotizacion (IDEntidad, IDMoneda, Cotizacion) Values (@IDEntidad, @IDMoneda, @Cotizacion)", param) Is Nothing Then
            Exit Sub
        End If

        ' The global is updated only after the insert, so it never holds a rate that was not
        ' stored.
        vgCotizacionDelDia = txtCotizacion.Value
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmCotizacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Guardar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub frmCotizacion_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter only moves focus to the next control. Saving needs F8 or the button.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Guardar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
