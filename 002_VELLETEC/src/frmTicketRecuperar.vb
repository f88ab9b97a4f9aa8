''' <summary>
''' Shows the tickets of one cash session as clickable tiles, filtered by state through radio
''' buttons, and either hands one chosen ticket back to the caller or runs bulk operations on the
''' checked tiles. The caller sets IDTransaccionCaja and calls Inicializar, which loads the state
''' colors from the INI file, checks Pendientes and applies the profile's access rules. A radio
''' handler stores TipoReporte and calls Listar, which rebuilds the tiles from the database.
''' Clicking a tile or choosing a quote sets IDTransaccionTicket and Procesado and closes the form.
''' The button panel routes to ProcesarTicket, which ends with another Listar.
''' </summary>
Public Class frmTicketRecuperar

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    'PROPIEDADES
    Public Property IDTransaccionCaja As Integer
    ''' <summary>
    ''' Result for the caller, set by a tile click or by Presupuesto; only meaningful when Procesado
    ''' is True.
    ''' </summary>
    Public Property IDTransaccionTicket As Integer
    ''' <summary>
    ''' Passed only to SpTicket in InsertarDetalle.
    ''' </summary>
    Public Property IDOperacion As Integer
    Public Property NumeroTicket As Integer
    ''' <summary>
    ''' True after Seleccionar and False after Salir, in both cases set before the form closes so
    ''' the caller can read it.
    ''' </summary>
    Public Property Procesado As Boolean
    Private Property TipoReporte As String

    Sub Inicializar()

        'BORDES
        rdbPendientes.FlatAppearance.BorderColor = Color.FromArgb(CInt(CArchivoInicio.IniGet(VGArchivoINI, Me.Name, rdbPendientes.Name + " COLOR", "-837")))
        rdbCancelados.FlatAppearance.BorderColor = Color.FromArgb(CInt(CArchivoInicio.IniGet(VGArchivoINI, Me.Name, rdbCancelados.Name + " COLOR", "-3145778")))
        rdbFacturado.FlatAppearance.BorderColor = Color.FromArgb(CInt(CArchivoInicio.IniGet(VGArchivoINI, Me.Name, rdbFacturado.Name + " COLOR", "-3413506")))
        rdbAnulados.FlatAppearance.BorderColor = Color.FromArgb(CInt(CArchivoInicio.IniGet(VGArchivoINI, Me.Name, rdbAnulados.Name + " COLOR", "-1376257")))

        ' Checking Pendientes raises its CheckedChanged handler, which runs the first Listar; if
        ' it was already checked, no event fires and nothing is listed.
        rdbPendientes.Checked = True

        'ACCESO
        ControlarAcceso()

    End Sub

    Sub ControlarAcceso()

        Dim vSQL As String
        Dim vDataTable As DataTable
        Dim vDataRow As DataRow

        ' Each returned row names one control and a Habilitar flag for this entity and profile;
        ' controls with no row keep their designer visibility.
        vSQL = "Select * From VAccesoPerfilTPV Where IDEntidad=" & VGIDEntidad & " And IDPerfil=" & VGIDPerfil & " And FormularioNombre='frmTicketRecuperar'"

        vDataTable = CSistema.ExecuteToDataTable(vSQL, "", 30, True, True, True)

        For Each vDataRow In vDataTable.Rows

            Select Case vDataRow("Control").ToString

                Case "Liberar"
                    ' Habilitar is converted implicitly to Boolean, and the button is looked up by
                    ' the same text that the Case matches.
                    btnOpciones.Buttons("Liberar").Properties.Visible = vDataRow("Habilitar")

                Case "Anular"
                    btnOpciones.Buttons("Anular").Properties.Visible = vDataRow("Habilitar")

                Case "Cancelar sin movimiento"
                    btnOpciones.Buttons("Cancelar sin movimiento").Properties.Visible = vDataRow("Habilitar")

                Case "Cobrar"
                    btnOpciones.Buttons("Cobrar").Properties.Visible = vDataRow("Habilitar")

                Case "Facturar"
                    btnOpciones.Buttons("Facturar").Properties.Visible = vDataRow("Habilitar")

                Case "Todos"
                    rdbTodos.Visible = vDataRow("Habilitar")

                Case "Pendientes"
                    rdbPendientes.Visible = vDataRow("Habilitar")

                Case "Cancelados"
                    rdbCancelados.Visible = vDataRow("Habilitar")

                Case "Facturados"
                    rdbFacturado.Visible = vDataRow("Habilitar")

                Case "Anulados"
                    rdbAnulados.Visible = vDataRow("Habilitar")

            End Select

        Next

    End Sub

    Sub Listar()

        ' The panel is hidden so it does not relayout once per tile. Disposing a control also
        ' removes it from its parent, so the loop always disposes index 0 until the collection is
        ' empty.
        FlowLayoutPanel1.Visible = False
        Do While FlowLayoutPanel1.Controls.Count > 0
            FlowLayoutPanel1.Controls(0).Dispose()
        Loop
        FlowLayoutPanel1.Controls.Clear()

        ' Newest ticket numbers come first because of the descending order below.
        Dim vConsulta As String = "Select *, 'Venta'=ComprobanteVenta From VTicket "
        Dim vWhere As String = " Where IDEntidad=" & VGIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja
        Dim vOrderBy As String = " Order By Numero Desc"
        Dim vControl As ocxTicketSeleccion
        Dim vDataRow As DataRow
        Dim vLista() As String
        Dim vDatatable As DataTable
        Dim vTotal As Decimal

        'LISTA
        ReDim vLista(2)

        vLista(0) = "Numero"
        vLista(1) = "Total"
        vLista(2) = "Estado"

        ' Example: Pendientes needs every flag at 0; Cancelados takes any of Cancelado, Cerrado or
        ' Credito when not annulled or invoiced; Anulados ignores the other flags.
        Select Case TipoReporte

            Case "Pendientes"
                vWhere = vWhere & " And (Cancelado=0 And Cerrado=0) And Facturado=0 And Anulado=0 And Credito=0"

            Case "Cancelados"
                vWhere = vWhere & " And (Cancelado=1 Or Cerrado=1 Or Credito=1) And Anulado=0 and Facturado=0 "

            Case "Facturados"
                vWhere = vWhere & " And (Facturado=1) And Anulado=0 "

            Case "Anulados"
                vWhere = vWhere & " And Anulado=1 "

        End Select

        'CONSULTA
        vDatatable = CSistema.ExecuteToDataTable(vConsulta & vWhere & vOrderBy, "", 30, True, True, True)

        'AGREGAMOS LOS CONTROLES
        For Each vDataRow In vDatatable.Rows

            ' Each row becomes one tile that keeps the whole row plus the fields used later for
            ' the stored-procedure calls.
            vControl = New ocxTicketSeleccion
            vControl.Registro = vDataRow
            vControl.Numero = vDataRow("Numero")
            vControl.IDTransaccion = vDataRow("IDTransaccion")
            vControl.BocaCobranza = vDataRow("BocaCobranza")
            vControl.BocaCobranzaImporte = vDataRow("BocaCobranzaTotal")

            'COLORES
            vControl.EspecificarColores(rdbPendientes.FlatAppearance.BorderColor, rdbCancelados.FlatAppearance.BorderColor, rdbFacturado.FlatAppearance.BorderColor, rdbAnulados.FlatAppearance.BorderColor)

            'ESTADO
            Select Case vDataRow("Estado").ToString.ToUpper

                Case "PENDIENTE"
                    vControl.Estado = ocxTicketSeleccion.ENUMEstadoTicket.Pendiente

                Case "CANCELADO", "CREDITO"
                    vControl.Estado = ocxTicketSeleccion.ENUMEstadoTicket.Cancelado

                Case "ANULADO"
                    vControl.Estado = ocxTicketSeleccion.ENUMEstadoTicket.Anulado

                Case "FACTURADO"
                    vControl.Estado = ocxTicketSeleccion.ENUMEstadoTicket.Facturado

            End Select

            vControl.Size = New Size(150, 150)
            vControl.Margin = New Padding(10)

            'EVENTOS
            AddHandler vControl.Seleccionado, AddressOf ctr_Seleccionado
            AddHandler vControl.CheckedChange, AddressOf ctr_Checkted

            'AGREGAMOS EL CONTROL
            FlowLayoutPanel1.Controls.Add(vControl)

            'INICIALIZAR EL CONTROL
            vControl.Inicializar()

        Next

        FlowLayoutPanel1.Visible = True

        ' The count equals the number of rows, because the panel was emptied first.
        lblRegistros.Text = FlowLayoutPanel1.Controls.Count & " Registros"

        ' Recomputes the selection label for the new tiles so the count from the previous listing
        ' does not linger.
        ctr_Checkted()

        'TOTALES
        vTotal = CSistema.dtSumColumn(vDatatable, "Total")

        ' Sums Total over the listed rows; the Boolean passed to FormatoMoneda depends on whether
        ' VGLicenciaMonedaSistema is above zero.
        If VGLicenciaMonedaSistema > 0 Then
            lblTotales.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(vDatatable, "Total"), True)
        Else
            lblTotales.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(vDatatable, "Total"), False)
        End If

    End Sub

    ''' <summary>
    ''' Handler for a tile's Seleccionado event; it carries the tile's IDTransaccion.
    ''' </summary>
    Private Sub ctr_Seleccionado(ByVal vIDTransaccion As Integer)

        IDTransaccionTicket = vIDTransaccion

        Seleccionar()

    End Sub

    ''' <summary>
    ''' Counts checked tiles. The typed loop variable relies on every panel child being an
    ''' ocxTicketSeleccion, which is all Listar adds. Example: three checked tiles show "3
    ''' seleccionados"; none hides the label.
    ''' </summary>
    Private Sub ctr_Checkted()

        Dim vCont As Integer
        Dim ctr As ocxTicketSeleccion

        For Each ctr In FlowLayoutPanel1.Controls

            If ctr.Checked = True Then
                vCont = vCont + 1
            End If

        Next

        If vCont > 0 Then
            lblRegistrosSeleccionados.Text = vCont & " seleccionados"
            lblRegistrosSeleccionados.Visible = True
        Else
            lblRegistrosSeleccionados.Text = ""
            lblRegistrosSeleccionados.Visible = False
        End If

    End Sub

    Sub Seleccionar()

        Procesado = True

        Me.Close()

    End Sub

    Sub Salir()

        Procesado = False

        Me.Close()

    End Sub

    ''' <summary>
    ''' An empty MensajeValidacion skips the confirmation; otherwise "No" is the default button and
    ''' cancels everything.
    ''' </summary>
    Sub ProcesarTicket(ByVal Operacion As String, ByVal MensajeValidacion As String)

        If MensajeValidacion <> "" Then
            If MessageBox.Show(MensajeValidacion, "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Bulk invoicing: ask for the detail text, sum the checked tiles, create one invoice
        ' through frmTicketVenta, then link every checked ticket to it.
        If Operacion = "FACTURARVARIOS" Then

            Dim vControl As ocxTicketSeleccion

            Dim vDetalleFactura As String
            Dim vTotal As Decimal
            Dim vIVA As Decimal

            Dim frmAsignarDetalleVenta As New frmAsignarDetalleVenta
            FGMostrarFormulario(Me, frmAsignarDetalleVenta, "Asignar Detalle de Venta", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, True, False, True)

            If frmAsignarDetalleVenta.Procesado = True Then
                vDetalleFactura = frmAsignarDetalleVenta.DetalleFactura
            Else
                ' Returning here skips Listar, so the tiles stay checked.
                Exit Sub
            End If

            For Each vControl In FlowLayoutPanel1.Controls

                If vControl.Checked Then

                    ' Example: checked tiles with totals 100 and 50 give a Total of 150; IVA adds
                    ' up the same way.
                    vTotal = vTotal + vControl.Total
                    vIVA = vIVA + vControl.IVA

                End If

            Next

            Dim frm As New frmTicketVenta
            frm.Varios = True
            frm.IDTransaccionCaja = IDTransaccionCaja
            ' Passed as formatted text, with False as the currency flag.
            frm.Total = CSistema.FormatoMoneda(vTotal, False)
            frm.IVA = CSistema.FormatoMoneda(vIVA, False)

            FGMostrarFormulario(Me, frm, "Asignar Detalle de Venta", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, True, False, True)

            If frm.Procesado = True Then
                ' Links the tickets before printing; it walks the same checked tiles that were
                ' summed.
                InsertarDetalle(frm.IDTransaccionFactura, vDetalleFactura)
                frm.Imprimir()
            Else
                Exit Sub
            End If

        Else

            Dim vControl As ocxTicketSeleccion
            Dim vSQL As String
            Dim vDataRow As DataRow

            ' One stored-procedure call per checked tile, each with the session, user, branch,
            ' warehouse and terminal.
            For Each vControl In FlowLayoutPanel1.Controls

                If vControl.Checked Then

                    vSQL = ""

                    Select Case Operacion

                        Case "LIBERAR"
                            vSQL = "Exec SpTicketLiberar "

                        Case "ANULAR"
                            vSQL = "Exec SpTicketAnular "

                        Case "CANCELAR SIN MOVI"
                            vSQL = "Exec SpTicketCancelarSinMovimiento "

                        Case "COBRAR"
                            vSQL = "Exec SpTicketCobrar "

                    End Select

                    ' Each call builds vSQL up with one named parameter after the procedure name.
                    CSistema.ConcatenarParametro(vSQL, "@IDTransaccion", vControl.IDTransaccion, False)
                    CSistema.ConcatenarParametro(vSQL, "@IDTransaccionCaja", IDTransaccionCaja, False)
                    CSistema.ConcatenarParametro(vSQL, "@IDUsuario", vgIDUsuario, False)
                    CSistema.ConcatenarParametro(vSQL, "@IDSucursal", vgIDSucursal, False)
                    CSistema.ConcatenarParametro(vSQL, "@IDDeposito", vgIDDeposito, False)
                    CSistema.ConcatenarParametro(vSQL, "@IDTerminal", vgIDTerminal, False)

                    vDataRow = Nothing
                    ' Each procedure returns a row with Procesado and Mensaje. If execution fails,
                    ' the method returns without Listar and the tiles already handled stay
                    ' handled.
                    If CSistema.ExecuteToDataTable(vDataRow, vSQL, "", 30) = False Then
                        Exit Sub
                    End If

                    ' A rejected ticket shows its message and stops the loop; earlier tickets stay
                    ' processed and Listar still runs.
                    If CBool(vDataRow("Procesado")) = False Then
                        MessageBox.Show(vDataRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit For
                    End If

                End If

            Next

        End If

        ' Rebuilds the tiles so processed tickets move to their new state filter and the checks
        ' are cleared.
        Listar()

    End Sub

    ''' <summary>
    ''' Calls SpTicket with operation FACTURARVARIOSDETALLE for every checked tile, tying it to
    ''' invoice IDTransaccionVenta with the user's detail text. Failures stop the loop the same way
    ''' as in ProcesarTicket.
    ''' </summary>
    Sub InsertarDetalle(ByVal IDTransaccionVenta As Integer, ByVal Detalle As String)

        Dim vControl As ocxTicketSeleccion
        Dim vSQL As String
        Dim vDataRow As DataRow

        For Each vControl In FlowLayoutPanel1.Controls

            If vControl.Checked Then

                vSQL = "Exec SpTicket"
                CSistema.ConcatenarParametro(vSQL, "@IDTransaccionVenta", IDTransaccionVenta, False)
                CSistema.ConcatenarParametro(vSQL, "@DetalleVenta", Detalle, False)
                CSistema.ConcatenarParametro(vSQL, "@IDTransaccion", vControl.IDTransaccion, False)
                CSistema.ConcatenarParametro(vSQL, "@IDTransaccionCaja", IDTransaccionCaja, False)
                CSistema.ConcatenarParametro(vSQL, "@Operacion", "FACTURARVARIOSDETALLE", False)
                CSistema.ConcatenarParametro(vSQL, "@IDOperacion", IDOperacion, False)
                CSistema.ConcatenarParametro(vSQL, "@IDUsuario", vgIDUsuario, False)
                CSistema.ConcatenarParametro(vSQL, "@IDSucursal", vgIDSucursal, False)
                CSistema.ConcatenarParametro(vSQL, "@IDDeposito", vgIDDeposito, False)
                CSistema.ConcatenarParametro(vSQL, "@IDTerminal", vgIDTerminal, False)

                vDataRow = Nothing
                If CSistema.ExecuteToDataTable(vDataRow, vSQL, "", 30) = False Then
                    Exit Sub
                End If

                If CBool(vDataRow("Procesado")) = False Then
                    MessageBox.Show(vDataRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit For
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Toggle: if any tile is unchecked, all get checked; if all are checked, all get cleared.
    ''' Example: 2 of 3 checked leads to 3 checked; 3 of 3 leads to none. An empty panel changes
    ''' nothing.
    ''' </summary>
    Sub SeleccionarTodo()

        Dim vMarcarComoSel As Boolean = False
        Dim ctr As ocxTicketSeleccion

        For Each ctr In FlowLayoutPanel1.Controls

            If ctr.Checked = False Then
                vMarcarComoSel = True
                Exit For
            Else
                vMarcarComoSel = False
            End If

        Next

        For Each ctr In FlowLayoutPanel1.Controls

            If vMarcarComoSel = True Then
                ctr.Checked = True
            Else
                ctr.Checked = False
            End If

        Next

    End Sub

    ''' <summary>
    ''' Picks a quote ticket of the same session; when one is chosen, it becomes the result and the
    ''' form closes like a tile click.
    ''' </summary>
    Sub Presupuesto()

        Dim frm As New frmTicketPresupuesto
        frm.IDTransaccionCaja = IDTransaccionCaja

        FGMostrarFormulario(Me, frm, "", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDTransaccionTicket = frm.IDTransaccion

        Seleccionar()

    End Sub

    ''' <summary>
    ''' Dispatches on the button caption, so captions must match these strings exactly.
    ''' </summary>
    Private Sub btnOpciones_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Liberar"
                ProcesarTicket("LIBERAR", "Desea liberar los registros seleccionados?")

            Case "Anular"
                ProcesarTicket("ANULAR", "Desea anular los registros seleccionados?")

            Case "Cancelar sin movimiento"
                ProcesarTicket("CANCELAR SIN MOVI", "")

            Case "Cobrar"
                ProcesarTicket("COBRAR", "Desea cobrar automaticamente los registros seleccionados?")

            Case "Facturar"
                ProcesarTicket("FACTURARVARIOS", "Desea facturar los registros seleccionados?")

            Case "Presupuesto"
                Presupuesto()

        End Select

    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button losing the check as well, so each handler acts only on
    ''' the one gaining it. Only Cancelados shows Facturar.
    ''' </summary>
    Private Sub rdbTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbTodos.CheckedChanged

        If rdbTodos.Checked = True Then
            btnOpciones.Buttons("Facturar").Properties.Visible = False
            TipoReporte = "Todos"
            Listar()
        End If

    End Sub

    Private Sub rdbCancelados_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbCancelados.CheckedChanged

        If rdbCancelados.Checked = True Then
            btnOpciones.Buttons("Facturar").Properties.Visible = True
            TipoReporte = "Cancelados"
            Listar()
        End If

    End Sub

    Private Sub rdbAnulados_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbAnulados.CheckedChanged

        If rdbAnulados.Checked = True Then
            btnOpciones.Buttons("Facturar").Properties.Visible = False
            TipoReporte = "Anulados"
            Listar()
        End If

    End Sub

    Private Sub rdbPendientes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbPendientes.CheckedChanged

        If rdbPendientes.Checked = True Then
            btnOpciones.Buttons("Facturar").Properties.Visible = False
            TipoReporte = "Pendientes"
            Listar()
        End If

    End Sub

    Private Sub rdbFacturado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbFacturado.CheckedChanged
        If rdbFacturado.Checked = True Then
            btnOpciones.Buttons("Facturar").Properties.Visible = False
            TipoReporte = "Facturados"
            Listar()
        End If
    End Sub

    ''' <summary>
    ''' Salir reports Procesado as False to the caller.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel2.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Salir"
                Salir()
        End Select
    End Sub

    Private Sub rdbPendientes_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rdbPendientes.MouseDown, rdbFacturado.MouseDown, rdbCancelados.MouseDown, rdbAnulados.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            EstablecerColor(sender)
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen color in the INI file under the button's name and relists, so every tile
    ''' is rebuilt with the new color.
    ''' </summary>
    Public Sub EstablecerColor(ByVal rdb As RadioButton)

        ColorDialog1.Color = rdb.FlatAppearance.BorderColor

        ' Cancelling the dialog leaves the color, the INI file and the tiles unchanged.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        rdb.FlatAppearance.BorderColor = ColorDialog1.Color

        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, rdb.Name + " COLOR", ColorDialog1.Color.ToArgb())
        Listar()

    End Sub

    Private Sub lklSeleccionarTodo_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklSeleccionarTodo.OpenLink
        SeleccionarTodo()
    End Sub

End Class
