' Sets up the ticket toolbar and creates new tickets. Inicializar runs a fixed sequence: hide the
' table column for non-restaurant licenses, apply the low-resolution layout (CambiarFormato),
' apply profile permissions (ControlarAcceso), disable buttons in guest mode, then show or hide
' buttons and their columns from the INI file. Later steps can override earlier ones because they
' write the same Enabled, Visible and ColumnStyles values. The steps read shared globals such as
' vgLicenciaTipo, vgConfiguracionesTPV and the vg* IDs. Generar sends those IDs to a stored
' procedure and hands the new transaction to CargarOperacion.
Imports DevExpress.XtraEditors
Partial Public Class ocxTicket
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        ' Column 4 is collapsed to zero width here, before CambiarFormato runs, so that method's
        ' non-restaurant branch skips index 4 to keep it collapsed.
        If vgLicenciaTipo <> ENUMLicenciaTipo.RESTAURANT Then
            TableLayoutPanel1.ColumnStyles(4).SizeType = SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(4).Width = 0
            btnMesa.Visible = False
            lblMesa.Visible = False
        End If

        CambiarFormato()

        ControlarAcceso()

        ' This runs after ControlarAcceso, so guest mode disables these four buttons even when the
        ' profile enables them.
        If TicketInvitado = True Then
            btnFactura.Enabled = False
            btnCaja.Enabled = False
            btnHerramientas.Enabled = False
            btnReportes.Enabled = False
        End If

        'Configuracion
        'Botones que se muestran en el ticket.
        Dim datos() As String = {"Vendedor", "Delivery", "Mesa", "Lista Precio", "Datos", "Reportes", "Opciones"}

        ' Each name is an INI key under the "TICKET BOTONES" section and picks one Select Case
        ' branch; a name with no matching branch would be read and ignored.
        For i As Integer = 0 To datos.Length - 1
            Dim col As Integer
            Dim colspan As Integer

            ' A missing key yields "True", so buttons stay visible unless the INI turns them off;
            ' the string is converted to Boolean by Visual Basic's implicit conversion.
            Dim Valor As Boolean = CArchivoInicio.IniGet(VGArchivoINI, "TICKET BOTONES", datos(i), "True")

            Select Case datos(i)

                Case "Vendedor"
                    btnVendedor.Visible = Valor
                    lblVendedor.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnVendedor)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnVendedor)
                    ' Visits every column the button spans, for example GetColumn 2 with span 2
                    ' gives columns 2 and 3. A visible button still passes through here, so its
                    ' columns are reset to a percent width.
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

                Case "Delivery"
                    btnDelivery.Visible = Valor
                    lblDelivery.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnDelivery)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnDelivery)
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

                Case "Mesa"
                    btnMesa.Visible = Valor
                    lblMesa.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnMesa)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnMesa)
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

                Case "Lista Precio"
                    btnListaPrecio.Visible = Valor
                    lblListaPrecio.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnListaPrecio)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnListaPrecio)
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

                Case "Datos"
                    btnDatos.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnDatos)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnDatos)
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

                Case "Reportes"
                    btnReportes.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnReportes)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnReportes)
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

                Case "Opciones"
                    btnHerramientas.Visible = Valor

                    'Ocultar las columnas que ocupa el boton
                    col = Me.TableLayoutPanel1.GetColumn(btnHerramientas)
                    colspan = Me.TableLayoutPanel1.GetColumnSpan(btnHerramientas)
                    For colh As Integer = col To col + colspan - 1
                        Me.SetTableColumnVisible(Me.TableLayoutPanel1, colh, Valor)
                    Next colh

            End Select


        Next


    End Sub

    Private Sub SetTableColumnVisible(tlp As TableLayoutPanel, col As Integer, visible As Boolean)
        ' A column index outside 0 to ColumnCount - 1 is ignored, so ColumnStyles is never indexed
        ' out of range.
        If col < 0 OrElse col >= tlp.ColumnCount Then Exit Sub

        'Desactivar visibilidad de los controles en esa columna
        For Each ctrl As Control In tlp.Controls
            Dim c As Integer = tlp.GetColumn(ctrl)
            Dim cSpan As Integer = tlp.GetColumnSpan(ctrl)
            ' Any control whose span covers the column is changed, not only the button. A label at
            ' column 1 spanning 3 is hidden when column 1, 2 or 3 is hidden.
            If col >= c AndAlso col < c + cSpan Then
                ctrl.Visible = visible
            End If
        Next

        If visible = False Then
            ' Establecer el ancho de la columna en 0
            tlp.ColumnStyles(col).SizeType = SizeType.Absolute
            tlp.ColumnStyles(col).Width = 0
        Else
            ' Restablecer el tamaño de la columna en porcentaje
            tlp.ColumnStyles(col).SizeType = SizeType.Percent
            ' Showing a column gives it an equal share rather than its earlier width. With 8
            ' columns each shown column gets 12.5 percent, which replaces any 68 set by
            ' CambiarFormato.
            tlp.ColumnStyles(col).Width = 100.0F / tlp.ColumnCount
        End If
    End Sub

    Sub CambiarFormato()
        ' A DBNull setting is written back as False in the shared configuration, so the comparison
        ' below and later reads see a Boolean.
        If IsDBNull(vgConfiguracionesTPV("HabilitarResolucionBaja")) = True Then
            vgConfiguracionesTPV("HabilitarResolucionBaja") = False
        End If

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then


            ' The loop starts at 1, so column 0 keeps its designer width.
            For i As Integer = 1 To TableLayoutPanel1.ColumnStyles.Count - 1

                ' Only the column width depends on i. The margin, font and size settings in this
                ' branch are applied again on every pass with the same values.
                If vgLicenciaTipo = ENUMLicenciaTipo.RESTAURANT Then
                    btnDelivery.Margin = New System.Windows.Forms.Padding(8, 3, 3, 3)
                    txtTicket.Margin = New System.Windows.Forms.Padding(3, 14, 3, 3)
                    CSistema.CambiarFuenteControl(btnTicket, 15, Drawing.FontStyle.Bold)
                    CSistema.CambiarFuenteControl(txtTicket, 15, Drawing.FontStyle.Bold)
                    CSistema.CambiarFuenteControl(txtFecha, 7, Drawing.FontStyle.Regular)
                    CSistema.CambiarFuenteControl(txtHora, 7, Drawing.FontStyle.Regular)
                    CSistema.CambiarFuenteControl(txtUsuario, 7, Drawing.FontStyle.Regular)
                    CSistema.CambiarFuenteControl(txtTerminal, 7, Drawing.FontStyle.Regular)
                    CSistema.CambiarFuenteControl(lblEstado, 7, Drawing.FontStyle.Regular)
                    btnAnterior.Size = New Drawing.Size(20, 46)
                    btnSiguiente.Size = New Drawing.Size(20, 46)
                    btnUltimo.Size = New Drawing.Size(25, 46)
                    btnNuevo.Size = New Drawing.Size(36, 46)
                    txtTicket.Size = New Drawing.Size(80, 33)
                    txtUsuario.Size = New Drawing.Size(40, 18)
                    txtUsuario.Size = New Drawing.Size(40, 18)
                    txtUsuario.Size = New Drawing.Size(40, 18)
                    ' SizeType is left as it is, so 68 is read in that column's existing unit,
                    ' absolute or percent.
                    TableLayoutPanel1.ColumnStyles(i).Width = 68.0F
                    lblEstado.Size = New Drawing.Size(80, 18)
                Else
                    If i <> 4 Then
                        TableLayoutPanel1.ColumnStyles(i).Width = 68.0F
                    End If
                End If

            Next

            ' Crear una nueva instancia de Font con el tamaño deseado
            Dim newFont As New System.Drawing.Font(btnReportes.Font.Name, 7)

            ' Cambiar el tamaño de fuente en los botones inferiores
            btnReportes.Font = newFont
            ' One Font object, 7 points in the family of btnReportes, is shared by all ten
            ' buttons.
            btnDatos.Font = newFont
            btnHerramientas.Font = newFont
            btnCaja.Font = newFont
            btnListaPrecio.Font = newFont
            btnCliente.Font = newFont
            btnFactura.Font = newFont
            btnMesa.Font = newFont
            btnDelivery.Font = newFont
            btnVendedor.Font = newFont

        End If


    End Sub

    Sub ControlarAcceso()


        Dim dt As DataTable
        Dim SQL As String

        ' The IDs are concatenated into the SQL text. The query returns one row per control of
        ' frmTicket for the current entity and profile.
        SQL = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmTicket'"
        dt = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        ' Each row sets Enabled for the control it names. Controls without a row keep their
        ' current state, names with no branch are ignored, and if a name appears twice the later
        ' row wins.
        For Each dtrTemp As DataRow In dt.Rows
            Dim Control As String = dtrTemp("Control").ToString
            If Control = "Ticket" Then
                ' The Habilitar column is converted implicitly to Boolean when assigned to
                ' Enabled.
                btnTicket.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Nuevo" Then
                btnNuevo.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Vendedor" Then
                btnVendedor.Enabled = dtrTemp("Habilitar")
                lblVendedor.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Comprobante" Then
                btnFactura.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Lista de Precio" Then
                btnListaPrecio.Enabled = dtrTemp("Habilitar")
                lblListaPrecio.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Cliente" Then
                btnCliente.Enabled = dtrTemp("Habilitar")
                lblCliente.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Opciones" Then
                btnHerramientas.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Datos" Then
                btnDatos.Enabled = dtrTemp("Habilitar")
            End If

            If Control = "Reportes" Then
                btnReportes.Enabled = dtrTemp("Habilitar")
            End If

        Next

    End Sub

    Sub CargarInformacion()

    End Sub

    ''' <summary>
    ''' The setter stores the value and also shows it in lblDelivery, so the label always shows the
    ''' last assigned value.
    ''' </summary>
    Property TicketDelivery As Object
        Get
            Return TicketDeliveryValue
        End Get
        Set(value As Object)
            TicketDeliveryValue = value
            lblDelivery.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Clears the date, time and user text boxes and hides txtNC. Other fields are left as they
    ''' are.
    ''' </summary>
    Public Sub InicializarControles()
        txtFecha.ResetText()
        txtHora.ResetText()
        txtUsuario.ResetText()
        txtNC.Visible = False

    End Sub

    ''' <summary>
    ''' Creates a new ticket through SpTicketGenerar, at table IDMesa when one is given, and loads
    ''' it on success.
    ''' </summary>
    Sub Generar(Optional ByVal IDMesa As Integer = 0)

        'Armamos el SQL
        Dim SQL As String = "Exec SpTicketGenerar "

        ' Each ConcatenarParametro call appends one named argument to the Exec text. vgIDDeposito
        ' is sent as both @IDDepositoOperacion and @IDDeposito.
        CSistema.ConcatenarParametro(SQL, "@IDSucursalOperacion", TicketIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", TicketIDTransaccionCaja, False)
        CSistema.ConcatenarParametro(SQL, "@IDDepositoOperacion", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", TicketIDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)
        ' With the default of 0, @IDMesa is still sent with the value 0.
        CSistema.ConcatenarParametro(SQL, "@IDMesa", IDMesa, False)

        'Ejecutamos
        Dim oRow As DataRow = Nothing
        ' When the call fails, this method shows nothing and keeps the current ticket.
        If CSistema.ExecuteToDataTable(oRow, SQL, "", 30) = False Then
        Else

            'Resultado
            If CBool(oRow("Procesado")) = False Then
                ' The procedure reports business failures through Procesado = False and a Mensaje
                ' text, not through an exception.
                MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                'Actualizar la transaccion y cargar la operacion
                TicketIDTransaccion = oRow("IDTransaccion")
                ' TicketIDTransaccion is set before the new transaction is loaded, so the
                ' control's state already points to the new ticket when CargarOperacion runs.
                CargarOperacion(oRow("IDTransaccion"))


            End If
        End If
    End Sub

End Class
