' A user control that shows and edits the line items of one ticket, identified by
' IDTransaccionTicket, in a DevExpress grid. Inicializar runs first and reads the terminal
' configuration, the line limit and the profile's access rules. ListarDetalle then reloads the
' grid from SpViewDetalleTicket, formats it and pushes the total to frmTicket.OcxTicketFunciones1.
' Each edit (Insertar, Eliminar, MasMenos, Cantidad, Observacion, Complemento) works on the
' focused row, calls SpDetalleTicket with an operation code, shows Mensaje and stops when
' Procesado is false, and otherwise relists and raises an event. DBNull flags in the shared
' vgConfiguracionesTPV row are overwritten in place with defaults.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Docking2010

Public Class ocxTicketDetalle

    'CLASES
    Dim CSistema As New CSistema
    Dim CData As New CData
    ''' <summary>
    ''' Starts as the plain column name and becomes a SQL alias expression in Inicializar when
    ''' TicketMostrarObservacion is on.
    ''' </summary>
    Dim vProducto As String = "Producto"

    'Eventos
    Event ProductoInsertado(ByVal IDProducto As Integer, ByVal ID As Integer, ByVal Cantidad As Decimal)
    ''' <summary>
    ''' All three values are read from the focused row before the delete, because ListarDetalle
    ''' afterwards moves the focus to the last row.
    ''' </summary>
    Event ProductoEliminado(ByVal IDProducto As Integer, ByVal ID As Integer, ByVal Cantidad As Decimal)
    Event ProductoModificado(ByVal IDProducto As Integer, ByVal ID As Integer)
    ''' <summary>
    ''' Raised at the end of every ListarDetalle, so it also follows each successful insert, delete
    ''' or change.
    ''' </summary>
    Event ListadoActualizado()

    'Variables
    Property IDTransaccionTicket As Integer
    ''' <summary>
    ''' Only the ticket-level observation save in ButtonEdit1_Leave sends this value.
    ''' </summary>
    Property IDTransaccionCaja As Integer
    Property IDDeposito As Integer
    ''' <summary>
    ''' Written by ListarDetalle as the sum of the grid's Total column after each reload.
    ''' </summary>
    Property Total As Decimal
    Property IDProducto As Decimal
    ''' <summary>
    ''' Maximum number of lines per ticket, where 0 means no limit. It is loaded in Inicializar and
    ''' falls back to 0 if the query throws.
    ''' </summary>
    Property CantidadDetalleItem As Integer
    ''' <summary>
    ''' Copied into ButtonEdit1 once, during Inicializar.
    ''' </summary>
    Property ObservacionTicket As String
    Property MostrarObservacion As Boolean

    'PROPIEDADES
    Sub Inicializar()

        'Formato de tamaños
        CambiarFormato()

        dgvDetalle.Appearance.Row.ForeColor = Color.Black
        dgvDetalle.Appearance.Row.BackColor = Color.WhiteSmoke
        dgvDetalle.Appearance.Row.BackColor2 = Color.WhiteSmoke
        dgvDetalle.Appearance.FocusedRow.ForeColor = Color.Blue
        dgvDetalle.Appearance.FocusedRow.BackColor = Color.WhiteSmoke
        dgvDetalle.Appearance.FocusedRow.BackColor2 = Color.WhiteSmoke

        Try
            ' Any exception here leaves the limit at 0, so a failed lookup disables the per-ticket
            ' line check in Insertar.
            CantidadDetalleItem = CSistema.ExecuteScalar("Select TicketCantidadDetalle from VConfiguracionesTPV Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal & " ", "", 10, True, True)
        Catch ex As Exception
            CantidadDetalleItem = 0
        End Try

        ControlarAcceso()

        ButtonEdit1.EditValue = ObservacionTicket

        ' Both items are hidden first, and the license type then reveals at most one of them.
        AsignarMascotaToolStripMenuItem.Visible = False
        AsignarPersonalToolStripMenuItem.Visible = False

        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.VETERINARIA
                AsignarMascotaToolStripMenuItem.Visible = True
            Case ENUMLicenciaTipo.SALON
                AsignarPersonalToolStripMenuItem.Visible = True
        End Select

        ' The DBNull value is replaced in the shared configuration row itself, so later reads here
        ' and in ListarDetalle get a Boolean.
        If IsDBNull(vgConfiguracionesTPV("TicketMostrarObservacion")) = True Then
            vgConfiguracionesTPV("TicketMostrarObservacion") = False
        End If

        MostrarObservacion = CBool(vgConfiguracionesTPV("TicketMostrarObservacion"))

        If vgConfiguracionesTPV("TicketMostrarObservacion") = True Then
            vProducto = " 'Producto'=Descripcion "
        End If


        ' ListarDetalle uses the same vgLicenciaMonedaSistema > 0 test to fill lblTotalMonedaLocal
        ' inside this panel.
        If vgLicenciaMonedaSistema > 0 Then
            flpCotizacion.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' With HabilitarResolucionBaja on, the total label, first column and grid rows are shrunk to
    ''' 7pt. Otherwise the rows use 10pt. The focused-row font takes its family from the row font so
    ''' both stay the same typeface.
    ''' </summary>
    Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            lblTotal.Font = New Font(lblTotal.Font.Name, 12, FontStyle.Bold)
            TableLayoutPanel1.ColumnStyles.Item(0).Width = 223
            btnOpcionesDetalle.ButtonInterval = 1
            dgvDetalle.Appearance.Row.Font = New Font(dgvDetalle.Appearance.Row.Font.Name, 7, FontStyle.Regular)
            dgvDetalle.Appearance.FocusedRow.Font = New Font(dgvDetalle.Appearance.Row.Font.Name, 7, FontStyle.Bold)
        Else
            dgvDetalle.Appearance.Row.Font = New Font(dgvDetalle.Appearance.Row.Font.Name, 10, FontStyle.Regular)
            dgvDetalle.Appearance.FocusedRow.Font = New Font(dgvDetalle.Appearance.Row.Font.Name, 10, FontStyle.Bold)
        End If

    End Sub

    Sub ControlarAcceso()

        ' Reads the access rows for the current profile on frmTicket. Only the controls "Eliminar"
        ' and "Menos" are acted on, and other rows are ignored. With no rows, the designer's
        ' settings stay as they are.
        Dim Sql As String = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmTicket'"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Sql, "", 30, True, True, True)

        For Each row As DataRow In dt.Rows
            Select Case row("Control").ToString
                Case "Eliminar"
                    ' One Habilitar value drives both the button's visibility and the context-menu
                    ' item's enabled state.
                    btnOpcionesDetalle.Buttons("Eliminar").Properties.Visible = row("Habilitar")
                    EliminarToolStripMenuItem.Enabled = row("Habilitar")
                Case "Menos"
                    btnOpcionesDetalle.Buttons("Menos").Properties.Visible = row("Habilitar")
            End Select
        Next

    End Sub

    'FUNCIONES PROPIAS
    Sub ListarDetalle()

        ' Full reload: the grid is rebuilt from scratch on every call, so any focus or selection
        ' is lost and reset at the end.
        Dim Sql As String = "Exec SpViewDetalleTicket"

        CSistema.ConcatenarParametro(Sql, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        ' The observation and KDS flags are passed through, so the stored procedure shapes the
        ' returned columns to match.
        CSistema.ConcatenarParametro(Sql, "@TicketMostrarObservacion", vgConfiguracionesTPV("TicketMostrarObservacion"), False)
        CSistema.ConcatenarParametro(Sql, "@KDS", vgConfiguracionesTPV("KDSActivado"), False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(Sql, "", 30, True, True, True)

        ' Rows are ordered by ID with CData.OrderDataTable before binding, so the last grid row,
        ' focused at the end, follows that order.
        CData.OrderDataTable(dt, "ID", True)

        CSistema.dtToGrid(dgvDetalle, dt)

        'Formato de Columnas
        dgvDetalle.Columns("Cantidad").Caption = "Cant."
        dgvDetalle.Columns("PrecioUnitario").Caption = "P. Uni."
        dgvDetalle.Columns("CodigoBarra").Caption = "Cod. Barras"
        dgvDetalle.Columns("KDS").Caption = " "

        dgvDetalle.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("CodigoBarra").Width = 120
        dgvDetalle.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("Cantidad").Width = 35
        dgvDetalle.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("PrecioUnitario").Width = 70
        dgvDetalle.Columns("Total").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("Total").Width = 80

        ' The KDS column is visible at 30px and centred only for restaurant licenses with
        ' KDSActivado on. Otherwise its width is set to 0 and fixed, which collapses it.
        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.RESTAURANT
                If CBool(vgConfiguracionesTPV("KDSActivado")) = True Then
                    dgvDetalle.Columns("KDS").OptionsColumn.FixedWidth = True
                    dgvDetalle.Columns("KDS").Width = 30
                    CSistema.DataGridColumnasCentradas(dgvDetalle, {"KDS"})
                Else
                    dgvDetalle.Columns("KDS").OptionsColumn.FixedWidth = True
                    dgvDetalle.Columns("KDS").Width = 0
                End If
            Case Else
                dgvDetalle.Columns("KDS").OptionsColumn.FixedWidth = True
                dgvDetalle.Columns("KDS").Width = 0
        End Select


        'Agrandar Filas
        dgvDetalle.RowHeight = 50


        'No permitir seleccionar varias filas a la misma vez
        dgvDetalle.OptionsSelection.MultiSelect = False
        'No Mostrar rectangulo indicador de Foco de celda
        dgvDetalle.OptionsSelection.EnableAppearanceFocusedCell = False
        'Permitir mostrar Color de Seleccion de fila con Foco
        dgvDetalle.OptionsSelection.EnableAppearanceFocusedRow = True
        'MantenerColor de Seleccion de Celdas cuando pierde Foco
        dgvDetalle.OptionsSelection.EnableAppearanceHideSelection = False
        'Ocultar indicador de filas
        dgvDetalle.OptionsView.ShowIndicator = False

        ' Base visible columns; optional ones are appended below according to the configuration.
        ' Each ReDim Preserve Columnas(Columnas.Length) adds one slot, because the VB bound is the
        ' last index. Example: with Codigo and CodigoBarra both on, the array grows from 5 to 7,
        ' ending "Codigo","CodigoBarra".
        Dim Columnas As String() = {"Producto", "Cantidad", "PrecioUnitario", "Total", "KDS"}

        ' Missing flags get defaults written back into the shared row. TicketMostrarCodigoBarra
        ' defaults to True, and the others default to False.
        If IsDBNull(vgConfiguracionesTPV("TicketMostrarCodigo")) = True Then
            vgConfiguracionesTPV("TicketMostrarCodigo") = False
        End If

        If IsDBNull(vgConfiguracionesTPV("TicketMostrarCodigoBarra")) = True Then
            vgConfiguracionesTPV("TicketMostrarCodigoBarra") = True
        End If

        If IsDBNull(vgConfiguracionesTPV("TicketMostrarPersonal")) = True Then
            vgConfiguracionesTPV("TicketMostrarPersonal") = False
        End If

        If IsDBNull(vgConfiguracionesTPV("TicketMostrarMascota")) = True Then
            vgConfiguracionesTPV("TicketMostrarMascota") = False
        End If

        If IsDBNull(vgConfiguracionesTPV("TicketMostrarMascota")) = True Then
            vgConfiguracionesTPV("TicketMostrarMascota") = False
        End If

        If vgConfiguracionesTPV("TicketMostrarCodigo") = True Then
            ReDim Preserve Columnas(Columnas.Length)
            Columnas(Columnas.Length - 1) = "Codigo"
        End If

        If vgConfiguracionesTPV("TicketMostrarCodigoBarra") = True Then
            ReDim Preserve Columnas(Columnas.Length)
            Columnas(Columnas.Length - 1) = "CodigoBarra"
        End If

        If vgConfiguracionesTPV("TicketMostrarPersonal") = True Then
            ReDim Preserve Columnas(Columnas.Length)
            Columnas(Columnas.Length - 1) = "Personal"
        End If

        If vgConfiguracionesTPV("TicketMostrarMascota") = True Then
            ReDim Preserve Columnas(Columnas.Length)
            Columnas(Columnas.Length - 1) = "Mascota"
        End If

        ' Only the names gathered in Columnas are handed to DataGridColumnasVisibles, so the order
        ' of the appends above is the order in the list.
        CSistema.DataGridColumnasVisibles(dgvDetalle, Columnas)

        ' Uses the same vgLicenciaMonedaSistema switch as CalcularTotales, which keeps the grid
        ' and txtTotal formatted alike.
        If vgLicenciaMonedaSistema = 0 Then
            CSistema.DataGridColumnasNumericas(dgvDetalle, {"PrecioUnitario", "Total"}, False, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgvDetalle, {"PrecioUnitario", "Total"}, True, 2)
        End If

        CSistema.DataGridColumnasCentradas(dgvDetalle, {"Personal"})

        ' When decimal quantities are allowed, Cantidad is formatted with 2 decimals and widened
        ' from 35 to 55 so the digits fit.
        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
            CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad"}, True, 2)
            dgvDetalle.Columns("Cantidad").Width = 55
        Else
            CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad"}, False, 2)
        End If

        ' CalcularTotales only fills txtTotal. The Total property is set on the next line from the
        ' same column sum and then pushed to the ticket form's functions control.
        CalcularTotales()

        Total = CSistema.gridSumColumn(dgvDetalle, "Total")

        frmTicket.OcxTicketFunciones1.Total = Total

        If vgLicenciaMonedaSistema > 0 Then
            ' Converts with the day's rate. Example: Total 10 and vgCotizacionDelDia 7000 give
            ' "Gs. " followed by the formatted 70000.
            lblTotalMonedaLocal.Text = "Gs. " & CSistema.FormatoMoneda(Total * vgCotizacionDelDia, False)
        End If

        ' Scrolls to and focuses the last row, so edits that follow without a click act on that
        ' row.
        dgvDetalle.MakeRowVisible(dgvDetalle.RowCount - 1)
        dgvDetalle.FocusedRowHandle = dgvDetalle.RowCount - 1

        RaiseEvent ListadoActualizado()

    End Sub

    ''' <summary>
    ''' Deletes the focused line through SpDetalleTicket with operation DEL. It does nothing when no
    ''' row is selected or when the IDProducto cell is not numeric.
    ''' </summary>
    Sub Eliminar()

        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If IsNumeric(CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")) = False Then
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        Dim ID As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Dim Cantidad As Decimal = CSistema.DataGridGetCellValue(dgvDetalle, "Cantidad")
        Dim Sql As String = "Exec SpDetalleTicket "

        'Parametros
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@ID", ID, False)
        ' The quantity is sent formatted with 2 decimals; Insertar uses 4.
        CSistema.ConcatenarParametro(Sql, "@Cantidad", CSistema.FormatoNumeroBaseDatos(Cantidad, True, 2), False)
        CSistema.ConcatenarParametro(Sql, "@IDDepositoOperacion", IDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@Operacion", "DEL", False)
        CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing
        ' A False result from ExecuteToDataTable exits without a message. Only a returned row with
        ' Procesado false is reported to the user.
        If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The grid is relisted before the event fires, so handlers see the updated grid and Total.
        ListarDetalle()

        'Lanzar Evento
        RaiseEvent ProductoEliminado(IDProducto, ID, Cantidad)

    End Sub

    Sub MasMenos(vOperacion As String)

        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If IsNumeric(CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")) = False Then
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        Dim ID As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Dim Kilo As Boolean = CSistema.DataGridGetCellValue(dgvDetalle, "Kilo")

        If Kilo = True Then
            Exit Sub
        End If

        Dim Sql As String = "Exec SpDetalleTicket "

        'Parametros
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@ID", ID, False)

        CSistema.ConcatenarParametro(Sql, "@IDDepositoOperacion", IDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@Operacion", vOperacion, False)
        CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ListarDetalle()

        'Lanzar Evento
        RaiseEvent ProductoModificado(IDProducto, ID)

    End Sub

    ''' <summary>
    ''' Sets a quantity on the focused line. vCantidad stays 1 unless vDefinirCantidad opens
    ''' frmTicketProductoCantidad, which receives the row's Kilo flag. Cancelling that form
    ''' (Procesado false) leaves the line unchanged. The option button calls this with "CANTIDAD"
    ''' and True.
    ''' </summary>
    Sub Cantidad(vOperacion As String, Optional vDefinirCantidad As Boolean = False)

        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If IsNumeric(CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")) = False Then
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        Dim ID As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Dim Kilo As Boolean = CSistema.DataGridGetCellValue(dgvDetalle, "Kilo")
        Dim vCantidad As Decimal = 1

        If vDefinirCantidad = True Then
            Dim frm As New frmTicketProductoCantidad
            frm.Kilo = Kilo
            FGMostrarFormulario(Me.ParentForm, frm, "Cantidad", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)
            If frm.Procesado = False Then
                Exit Sub
            End If
            vCantidad = frm.Cantidad
        End If

        Dim Sql As String = "Exec SpDetalleTicket "

        'Parametros
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@ID", ID, False)

        CSistema.ConcatenarParametro(Sql, "@IDDepositoOperacion", IDDeposito, False)
        ' 2 decimals here, as in Eliminar, against 4 in Insertar.
        CSistema.ConcatenarParametro(Sql, "@Cantidad", CSistema.FormatoNumeroBaseDatos(vCantidad, True, 2), False)
        CSistema.ConcatenarParametro(Sql, "@Operacion", vOperacion, False)
        CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ListarDetalle()

        'Lanzar Evento
        RaiseEvent ProductoModificado(IDProducto, ID)

    End Sub

    ''' <summary>
    ''' Replaces the focused line's observation with operation OBS, after
    ''' frmTicketDetalleObservacion receives the ticket, product and line IDs. Insertar also calls
    ''' this when the stored procedure returns ExigirObservacion. At that point it acts on the row
    ''' that ListarDetalle focused last.
    ''' </summary>
    Sub Observacion()

        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If IsNumeric(CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")) = False Then
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        Dim ID As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Dim Sql As String

        Dim frm As frmTicketDetalleObservacion
        frm = New frmTicketDetalleObservacion
        frm.IDTransaccion = IDTransaccionTicket
        frm.IDProducto = IDProducto
        frm.ID = ID
        ' The form is shown through FGMostrarFormulario and its Procesado is read straight
        ' afterwards, so a cancel exits before any SQL is built.
        FGMostrarFormulario(Me.ParentForm, frm, "Observacion", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        Sql = "Exec SpDetalleTicket "

        'Parametros
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@ID", ID, False)
        CSistema.ConcatenarParametro(Sql, "@Observacion", frm.Observacion, False)
        CSistema.ConcatenarParametro(Sql, "@IDDepositoOperacion", IDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@Operacion", "OBS", False)
        CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ListarDetalle()

        'Lanzar Evento
        RaiseEvent ProductoModificado(IDProducto, ID)

    End Sub

    Sub Complemento()

        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If IsNumeric(CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")) = False Then
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        Dim ID As Integer = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Dim Sql As String

        Dim ObservacionComplemento As String = ""

        Dim frm As New frmVentaComplemento
        frm.IDProducto = IDProducto
        FGMostrarFormulario(Me.ParentForm, frm, "Complemento", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm.Procesado = True Then
            ObservacionComplemento = frm.Complemento
        End If

        If frm.Procesado = False Then
            Exit Sub
        End If

        Sql = "Exec SpDetalleTicket "

        'Parametros
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@ID", ID, False)
        CSistema.ConcatenarParametro(Sql, "@Observacion", ObservacionComplemento, False)
        ' This parameter is the only difference from the Observacion call.
        CSistema.ConcatenarParametro(Sql, "@AnexarObservacion", "True", False)
        CSistema.ConcatenarParametro(Sql, "@IDDepositoOperacion", IDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@Operacion", "OBS", False)
        CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ListarDetalle()

        'Lanzar Evento
        RaiseEvent ProductoModificado(IDProducto, ID)

    End Sub

    ''' <summary>
    ''' Adds a product to the ticket. It either creates a new line (INS) or adds the quantity to an
    ''' identical existing line (AGRUPAR). The Integer optionals declared As Nothing hold 0, which
    ''' is what the grouping and the &gt;0 checks below compare against.
    ''' </summary>
    Sub Insertar(ByVal IDProducto As Integer, ByVal vCantidad As Decimal, Optional ByVal vPrecioUnitario As Decimal = 0,
                 Optional ByVal vObservacion As String = "", Optional ByVal vIDImpuesto As Integer = Nothing, Optional ByVal vPorcentajeDescuento As Decimal = 0,
                 Optional ByVal vDescuentoUnitario As Decimal = 0, Optional ByVal vIDPersonal As Integer = Nothing,
                 Optional ByVal vIDMascota As Integer = Nothing, Optional ByVal vIDGuarnicion As Integer = 0)

        'COMPROBACIONES
        Dim Agrupar As Boolean = False

        'Buscar si ya existe el mismo producto con las mismas caracteristicas
        Dim IDAgruparDetalle As Integer = 0

        ' Grouping defaults to on when the flag is DBNull, and the default is stored back into the
        ' shared row.
        If IsDBNull(vgConfiguracionesTPV("AgruparProductoIgual")) = True Then
            vgConfiguracionesTPV("AgruparProductoIgual") = True
        End If

        If vgConfiguracionesTPV("AgruparProductoIgual") = True Then

            'Si la linea esta en modo Devolucion la cantidad sera menor que 0, si esta en modo entrada positiva
            Dim vDetalle_IDProducto As Integer
            Dim vDetalle_Observacion As String
            Dim vDetalle_PrecioUnitario As Decimal
            For i As Integer = 0 To dgvDetalle.DataRowCount - 1
                vDetalle_IDProducto = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto", i)
                vDetalle_Observacion = CSistema.DataGridGetCellValue(dgvDetalle, "Observacion", i)
                vDetalle_PrecioUnitario = CSistema.DataGridGetCellValue(dgvDetalle, "PrecioUnitario", i)

                ' A match needs the same product, unit price and observation, together with no
                ' discount, no personal, mascota or guarnición, and a whole positive quantity.
                ' Example: a row with product 5, price 1000 and no observation; Insertar(5, 2,
                ' 1000) groups, but Insertar(5, 1.5, 1000) inserts because Truncate(1.5)=1. The
                ' default price 0 only matches lines priced 0.
                If IDProducto = vDetalle_IDProducto And vDetalle_PrecioUnitario = vPrecioUnitario And vPorcentajeDescuento = 0 And vObservacion = vDetalle_Observacion And vIDPersonal = 0 And
                    vIDMascota = 0 And vIDGuarnicion = 0 And Decimal.Truncate(vCantidad) = vCantidad And vCantidad > 0 Then
                    Agrupar = True
                    IDAgruparDetalle = CSistema.DataGridGetCellValue(dgvDetalle, "ID", i)
                    Exit For
                Else
                    ' A negative quantity can never match, so with grouping on and at least one
                    ' line, the first row visited sets the observation to "Devolucion", replacing
                    ' any value the caller passed.
                    If vCantidad < 0 Then
                        vObservacion = "Devolucion"
                    End If
                End If
            Next
        End If

        ' With no lines or with grouping off the loop above does not mark a return: a return with
        ' no observation gets it here, one given by the caller (frmDevolucion) is kept.
        If vCantidad < 0 And vObservacion = "" Then
            vObservacion = "Devolucion"
        End If

        ' The limit applies only to new lines. Example: with a limit of 10 and 10 rows, a new
        ' product is refused, but a quantity that groups into an existing line is still accepted.
        If CantidadDetalleItem > 0 And Agrupar = False Then
            If dgvDetalle.RowCount >= CantidadDetalleItem Then
                MessageBox.Show("Se ha exedido la cantidad de Items por Ticket", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        Dim Sql As String = "Exec SpDetalleTicket "

        'Parametros
        CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)

        ' The quantity keeps 4 decimals, and the discount percentage below keeps 7.
        CSistema.ConcatenarParametro(Sql, "@Cantidad", CSistema.FormatoNumeroBaseDatos(vCantidad, True, 4), False)
        CSistema.ConcatenarParametro(Sql, "@IDDepositoOperacion", IDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@Observacion", vObservacion, False)

        CSistema.ConcatenarParametro(Sql, "@IDImpuesto", vIDImpuesto, False)
        CSistema.ConcatenarParametro(Sql, "@PrecioUnitario", CSistema.FormatoMonedaBaseDatos(vPrecioUnitario, True), False)
        CSistema.ConcatenarParametro(Sql, "@PorcentajeDescuento", CSistema.FormatoNumeroBaseDatos(vPorcentajeDescuento, True, 7), False)
        CSistema.ConcatenarParametro(Sql, "@DescuentoUnitario", CSistema.FormatoMonedaBaseDatos(vDescuentoUnitario, True), False)

        ' These IDs are sent only when positive, so 0 leaves the parameter out entirely.
        If vIDPersonal > 0 Then
            CSistema.ConcatenarParametro(Sql, "@IDPersonal", vIDPersonal, False)
        End If

        If vIDMascota > 0 Then
            CSistema.ConcatenarParametro(Sql, "@IDMascota", vIDMascota, False)
        End If

        If vIDGuarnicion > 0 Then
            CSistema.ConcatenarParametro(Sql, "@IDGuarnicion", vIDGuarnicion, False)
        End If

        ' AGRUPAR needs the target line's @ID; INS sends none, and the stored procedure returns
        ' the new line's ID in dr.
        If Agrupar = False Then
            CSistema.ConcatenarParametro(Sql, "@Operacion", "INS", False)
        Else
            'Sumar
            CSistema.ConcatenarParametro(Sql, "@Operacion", "AGRUPAR", False)
            CSistema.ConcatenarParametro(Sql, "@ID", IDAgruparDetalle, False)
        End If

        CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing

        If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ListarDetalle()

        ' Checked after relisting, so the observation prompt runs on the freshly focused last row.
        If dr("ExigirObservacion") = True Then
            Observacion()
        End If

        'Lanzar Evento
        RaiseEvent ProductoInsertado(IDProducto, CInt(dr("ID")), vCantidad)

    End Sub

    ''' <summary>
    ''' Only the formatted Total reaches the screen, through txtTotal. The local Total is a string
    ''' that shadows the Total property, so this method never changes the property.
    ''' </summary>
    Sub CalcularTotales()

        'Totales
        Dim lcon As Boolean

        ' lcon follows whether a system currency is licensed; it matches the flag ListarDetalle
        ' passes for PrecioUnitario and Total.
        If vgLicenciaMonedaSistema = 0 Then
            lcon = False
        Else
            lcon = True
        End If

        Dim Total As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvDetalle, "Total"), lcon)
        Dim TotalImpuesto As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvDetalle, "TotalImpuesto"), True)
        Dim TotalDescuento As Decimal = CSistema.gridSumColumn(dgvDetalle, "TotalDescuento")
        Dim TotalAPagar As Decimal = CSistema.gridSumColumn(dgvDetalle, "Total") - TotalDescuento

        CSistema.CargarValorEnControl(Total, txtTotal)

    End Sub

    ''' <summary>
    ''' The Delete key on the grid goes straight to Eliminar, which performs its own selection
    ''' checks.
    ''' </summary>
    Private Sub GridControl1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyUp

        Select Case e.KeyCode
            Case Keys.Delete
                Eliminar()
        End Select

    End Sub

    ''' <summary>
    ''' Dispatches on the button caption text, so each Case string must equal the caption set on the
    ''' button exactly. ControlarAcceso looks the same buttons up by key instead.
    ''' </summary>
    Private Sub btnOpcionesDetalle_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalle.ButtonClick

        Select Case e.Button.Properties.Caption
            Case "Eliminar"
                Eliminar()
            Case "Mas"
                MasMenos("MAS")
            Case "Menos"
                MasMenos("MENOS")
            Case "Obs."
                Observacion()
            Case "Cantidad"
                Cantidad("CANTIDAD", True)
        End Select

    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EliminarToolStripMenuItem.Click
        Eliminar()
    End Sub

    Private Sub ObservacionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ObservacionToolStripMenuItem.Click
        Observacion()
    End Sub

    ''' <summary>
    ''' Saves the ticket-level observation with SpTicket, operation OBSERVACION, when the editor
    ''' loses focus with a value different from its old one. The grid is not relisted and no event
    ''' is raised.
    ''' </summary>
    Private Sub ButtonEdit1_Leave(sender As System.Object, e As System.EventArgs) Handles ButtonEdit1.Leave

        If ButtonEdit1.EditValue <> ButtonEdit1.OldEditValue Then
            ' Skips the save when both the new and old values are Nothing.
            If ButtonEdit1.EditValue IsNot Nothing OrElse ButtonEdit1.OldEditValue IsNot Nothing Then
                Dim Sql As String = "Exec SpTicket "
                CSistema.ConcatenarParametro(Sql, "@IDEntidad", vgIDEntidad, False)
                CSistema.ConcatenarParametro(Sql, "@IDTransaccion", IDTransaccionTicket, False)
                CSistema.ConcatenarParametro(Sql, "@IDTransaccionCaja", IDTransaccionCaja, False)
                CSistema.ConcatenarParametro(Sql, "@Observacion", Convert.ToString(ButtonEdit1.EditValue), False)
                CSistema.ConcatenarParametro(Sql, "@Operacion", "OBSERVACION", False)
                CSistema.ConcatenarParametro(Sql, "@IDUsuario", vgIDUsuario, False)
                CSistema.ConcatenarParametro(Sql, "@IDSucursal", vgIDSucursal, False)
                CSistema.ConcatenarParametro(Sql, "@IDDeposito", vgIDDeposito, False)
                CSistema.ConcatenarParametro(Sql, "@IDTerminal", vgIDTerminal, False)


                Dim dr As DataRow = Nothing
                If CSistema.ExecuteToDataTable(dr, Sql, "", 30) = False Then
                    Exit Sub
                End If

                If CBool(dr("Procesado")) = False Then
                    MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Exit Sub
            Else

                Exit Sub
            End If
        End If


    End Sub

    Private Sub ComplementoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComplementoToolStripMenuItem.Click
        Complemento()
    End Sub

    ''' <summary>
    ''' Rows whose ID cell is a negative number are drawn in bold Arial 10, red on light blue.
    ''' Negative row handles are skipped before any cell is read.
    ''' </summary>
    Private Sub dgvDetalle_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvDetalle.RowStyle

        If e.RowHandle < 0 Then
            Exit Sub
        End If

        Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = sender

        Dim ID As String = grid.GetRowCellValue(e.RowHandle, "ID").ToString

        If IsNumeric(ID) = True Then
            If CInt(ID) < 0 Then
                e.Appearance.BackColor = Color.LightBlue
                e.Appearance.ForeColor = Color.Red
                e.Appearance.Font = New Font("Arial", 10, FontStyle.Bold)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Colours only the KDS cell according to its text. The appearance is cleared first so that a
    ''' colour from an earlier row does not carry over, and any text not listed stays uncoloured.
    ''' </summary>
    Private Sub dgvDetalle_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles dgvDetalle.RowCellStyle

        If e.Column.FieldName <> "KDS" Then
            Exit Sub
        End If

        Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim Celda As String = Convert.ToString(grid.GetRowCellValue(e.RowHandle, e.Column))
        e.Appearance.BackColor = Nothing
        e.Appearance.ForeColor = Nothing
        e.Appearance.Options.UseBackColor = False
        e.Appearance.Options.UseForeColor = False

        Select Case Celda
            Case "*"
                e.Appearance.BackColor = Color.Red
                e.Appearance.ForeColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                e.Appearance.Options.UseForeColor = True
            Case "EE"
                e.Appearance.BackColor = Color.Khaki
                e.Appearance.ForeColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                e.Appearance.Options.UseForeColor = True
            Case "EP"
                e.Appearance.BackColor = Color.Orange
                e.Appearance.ForeColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                e.Appearance.Options.UseForeColor = True
            Case "TE"
                e.Appearance.BackColor = Color.LightGreen
                e.Appearance.ForeColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                e.Appearance.Options.UseForeColor = True
            Case "OK"
                e.Appearance.BackColor = Color.LightSkyBlue
                e.Appearance.ForeColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                e.Appearance.Options.UseForeColor = True
        End Select
    End Sub

    Private Sub btnOpcionesDetalle_ButtonUnchecked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalle.ButtonUnchecked

    End Sub

    Private Sub btnOpcionesDetalle_Click(sender As Object, e As EventArgs) Handles btnOpcionesDetalle.Click

    End Sub
End Class
