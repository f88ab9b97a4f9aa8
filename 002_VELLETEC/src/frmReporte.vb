' Hosts a set of report user controls in one panel and lets the user pick one from a grouped list
' loaded from the database. Inicializar loads and styles that list, adds every report control
' hidden to pnlReporte, and removes list entries the current license or profile may not use. Each
' time the focused list row changes, MostrarReporte shows the control whose type name matches the
' row's "Reporte" cell. The field ctr and the print link pclGridControl hold the shown report and
' its grid, and the Preview and Export buttons read them, so they reflect whatever MostrarReporte
' last selected. Exporting walks the control tree and exports each GridControl it finds.
Imports System.Windows.Forms.Control
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks

Public Class frmReporte

    'CLASES
    Dim CSistema As New CSistema
    Dim CReporte As New CReporte
    'PRINT PREVIEW
    Dim ctr As New Control
    ''' <summary>
    ''' Its only link is pclGridControl, added in Inicializar; Preview hands this whole printing
    ''' system to the preview form.
    ''' </summary>
    Dim printingSystem1 As PrintingSystem = New PrintingSystem()
    ''' <summary>
    ''' MostrarReporte repoints its Component at the selected report's GridControl1, so it always
    ''' prints the current report's grid.
    ''' </summary>
    Dim pclGridControl As PrintableComponentLink = New PrintableComponentLink()
    ''' <summary>
    ''' MostrarReporte sets this to ChartControl1 only for reports that have a chart; it is not one
    ''' of printingSystem1's links.
    ''' </summary>
    Dim pclChartControl As PrintableComponentLink = New PrintableComponentLink()
    'EXPORTAR PLANTILLAS

    Private WithEvents ocxExportarGrid As New ocxExportarGrid
    'REPORTES

    Dim ocxReporteVentaProducto As New ocxReporteVentaProducto
    ''' <summary>
    ''' One instance of each report control lives as long as the form; CargarReportes puts them in
    ''' pnlReporte and MostrarReporte only switches their visibility, so filters entered in a report
    ''' survive switching away and back.
    ''' </summary>
    Dim ocxReporteExtractoProducto As New ocxReporteExtractoProducto
    Dim ocxReporteProductoCliente As New ocxReporteProductoCliente
    Dim ocxReporteExistenciaValorizada As New ocxReporteExistenciaValorizada
    Dim ocxReporteExistenciaDeposito As New ocxReporteExistenciaDeposito
    Dim ocxReporteProductosMasMenosVendidos As New ocxReporteProductosMasMenosVendidos
    Dim ocxReporteListadoVenta As New ocxReporteListadoVenta
    Dim ocxListaPrecioProducto As New ocxListaPrecioProducto
    Dim ocxReporteVentaVendedor As New ocxReporteVentaVendedor
    Dim ocxReporteListadoClienteSaldo As New ocxReporteListadoClienteSaldo
    Dim ocxReporteListadoRecibo As New ocxReporteListadoRecibo
    Dim ocxReporteLibroVenta As New ocxReporteLibroVenta
    Dim ocxReporteDelivery As New ocxReporteDelivery
    Dim ocxReporteFormaPago As New ocxReporteFormaPago
    Dim ocxReporteTicketDetallado As New ocxReporteTicketDetallado
    ''' <summary>
    ''' Added to the panel only when the license type is SPAMASCOTA.
    ''' </summary>
    Dim ocxReporteHistorialMascota As New ocxReporteHistorialMascota
    Dim ocxReportePersonal As New ocxReportePersonal
    Dim ocxReporteCompraVenta As New ocxReporteCompraVenta
    Dim ocxReporteMovimientoStock As New ocxReporteMovimientoStock
    Dim ocxRG90Venta As New ocxRG90Venta
    Dim ocxReporteCompra As New ocxReporteCompra
    Dim ocxReporteReposicionSugerida As New ocxReporteReposicionSugerida
    Dim ocxReporteLibroCompra As New ocxReporteLibroCompra
    Dim ocxReporteProducto As New ocxReporteProducto
    Dim ocxReporteResumenCaja As New ocxReporteResumenCaja
    Dim ocxReporteVentaUsuario As New ocxReporteVentaUsuario

    ''' <summary>
    ''' Order matters: the list must be loaded before OcultarReporte can delete rows from it, and
    ''' CargarReportes must fill pnlReporte before ControlarAcceso walks that panel's controls.
    ''' </summary>
    Public Sub Inicializar()

        'CARGA EL DEPOSITO
        CSistema.SqlToDataGrid(dgvReporte, "Select * From VReporteTPV ", "", 30, False)
        ' Only Descripcion is shown; the Reporte and Grupo columns stay in the data for lookups
        ' and grouping.
        CSistema.DataGridColumnasVisibles(dgvReporte, {"Descripcion"})
        With dgvReporte
            .Appearance.Row.Font = New Font(.Appearance.Row.Font.Name, 10)
            .Appearance.FocusedRow.Font = New Font(.Appearance.Row.Font.Name, 10, FontStyle.Bold)
            .Appearance.FocusedCell.ForeColor = Color.Black
            .Appearance.FocusedCell.BackColor = Color.GreenYellow
            .Appearance.FocusedCell.BackColor2 = Color.GreenYellow
            .Appearance.HideSelectionRow.Font = New Font(.Appearance.Row.Font.Name, 10, FontStyle.Bold)
            .Appearance.HideSelectionRow.ForeColor = Color.Black
            .Appearance.HideSelectionRow.BackColor = Color.GreenYellow
            .Appearance.HideSelectionRow.BackColor2 = Color.GreenYellow
            .RowHeight = 50
            ' Group rows show only the group value, without the column caption.
            .GroupFormat = "{1}"
            .GroupRowHeight = 30
            .OptionsView.ShowColumnHeaders = False
            .OptionsView.ShowIndicator = False
            .OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
            .OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
            .OptionsView.RowAutoHeight = False
            ' Grouping by Grupo and expanding every group lists each report under its heading with
            ' no clicks needed.
            .Columns("Grupo").Group()
            .ExpandAllGroups()
        End With

        ' Starts with the list column visible at its 250-pixel width.
        PanelReportes(False)

        CargarReportes()

        ' Only the grid link is added, so preview documents contain the grid and no chart.
        printingSystem1.Links.AddRange(New Object() {pclGridControl})

        ControlarAcceso()

        ' Resetting ctr before MostrarReporte("") means no report is current; no case matches the
        ' empty string, so lblTitulo stays "---" and the panel loop hides each report control
        ' whose Name differs from ctr's.
        ctr = New Control

        MostrarReporte("")

        ' Stops at the first handle with no data row. When the pet history entry is found,
        ' OcultarReporte keeps it for SPAMASCOTA (True does nothing) and deletes it for other
        ' licenses, matching CargarReportes, which adds that control only for SPAMASCOTA.
        For i As Integer = 0 To dgvReporte.RowCount - 1
            If dgvReporte.GetDataRow(i) Is Nothing Then
                Exit For
            Else
                If dgvReporte.GetDataRow(i)("Reporte").ToString = "ocxReporteHistorialMascota" Then
                    If vgLicenciaTipo = ENUMLicenciaTipo.SPAMASCOTA Then
                        OcultarReporte(True, ocxReporteHistorialMascota.GetType.Name)
                    Else
                        OcultarReporte(False, ocxReporteHistorialMascota.GetType.Name)
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads the access rows for this entity, profile and form, then, for each control in
    ''' pnlReporte, lets the first row whose ControlNombre equals the control's Name decide whether
    ''' the list entry with that type name stays. Controls with no row are left listed. Example: a
    ''' row with ControlNombre 'ocxReporteCompra' and Habilitar False deletes the list row whose
    ''' Reporte is 'ocxReporteCompra'.
    ''' </summary>
    Sub ControlarAcceso()

        Dim Sql As String = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmReporte'"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Sql, "", 30, True, True, True)

        ' This loop variable is local and hides the ctr field, which stays unchanged here.
        For Each ctr As Control In pnlReporte.Controls
            Dim Filas() As DataRow = dt.Select("ControlNombre='" & ctr.Name.ToString & "'")

            Dim i As Integer = 0
            ' The body ends with Exit While, so it runs at most once and only the first matching
            ' access row counts.
            While i < Filas.Length
                Dim oRow As DataRow
                oRow = Filas(i)
                ' Habilitar from the database is converted implicitly to Boolean.
                OcultarReporte(oRow("Habilitar"), ctr.GetType.Name)
                Exit While
            End While

        Next

    End Sub

    ''' <summary>
    ''' Finds the first list row whose Reporte equals the control name and deletes it when Habilitar
    ''' is False; True leaves the list as it is. Only the first match is handled, and a name with no
    ''' row changes nothing.
    ''' </summary>
    Sub OcultarReporte(Habilitar As Boolean, control As String)

        For i As Integer = 0 To dgvReporte.RowCount - 1
            If dgvReporte.GetDataRow(i) Is Nothing Then
            Else
                Dim Reporte As String = dgvReporte.GetDataRow(i)("Reporte").ToString
                ' Case-insensitive, so 'OCXREPORTECOMPRA' matches 'ocxReporteCompra'.
                If Reporte.ToUpper <> control.ToUpper Then
                    Continue For
                Else
                    If Habilitar = False Then
                        dgvReporte.DeleteRow(i)
                    End If
                    Exit For
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Hiding the controls before adding them keeps any report from showing until MostrarReporte
    ''' picks one.
    ''' </summary>
    Sub CargarReportes()

        ocxReporteVentaProducto.Visible = False
        ocxReporteExtractoProducto.Visible = False
        ocxReporteProductoCliente.Visible = False
        ocxReporteExistenciaValorizada.Visible = False
        ocxReporteExistenciaDeposito.Visible = False
        ocxReporteProductosMasMenosVendidos.Visible = False
        ocxListaPrecioProducto.Visible = False
        ocxReporteVentaVendedor.Visible = False
        ocxReporteListadoClienteSaldo.Visible = False
        ocxReporteListadoRecibo.Visible = False
        ocxReporteDelivery.Visible = False
        ocxReporteFormaPago.Visible = False
        ocxReporteTicketDetallado.Visible = False
        ocxReporteHistorialMascota.Visible = False
        ocxReportePersonal.Visible = False
        ocxReporteCompraVenta.Visible = False
        ocxReporteMovimientoStock.Visible = False
        ocxRG90Venta.Visible = False
        ocxReporteCompra.Visible = False
        ocxReporteReposicionSugerida.Visible = False
        ocxReporteLibroCompra.Visible = False
        ocxReporteProducto.Visible = False
        ocxReporteResumenCaja.Visible = False
        ocxReporteVentaUsuario.Visible = False

        ' This adding order is the order in which ControlarAcceso, MostrarReporte, Preview and
        ' Exportar enumerate pnlReporte.Controls.
        pnlReporte.Controls.Add(ocxReporteVentaProducto)
        pnlReporte.Controls.Add(ocxReporteExtractoProducto)
        pnlReporte.Controls.Add(ocxReporteProductoCliente)
        pnlReporte.Controls.Add(ocxReporteExistenciaValorizada)
        pnlReporte.Controls.Add(ocxReporteExistenciaDeposito)
        pnlReporte.Controls.Add(ocxReporteProductosMasMenosVendidos)
        pnlReporte.Controls.Add(ocxReporteListadoVenta)
        pnlReporte.Controls.Add(ocxListaPrecioProducto)
        pnlReporte.Controls.Add(ocxReporteVentaVendedor)
        pnlReporte.Controls.Add(ocxReporteListadoClienteSaldo)
        pnlReporte.Controls.Add(ocxReporteListadoRecibo)
        pnlReporte.Controls.Add(ocxReporteLibroVenta)
        pnlReporte.Controls.Add(ocxReporteDelivery)
        pnlReporte.Controls.Add(ocxReporteFormaPago)
        pnlReporte.Controls.Add(ocxReporteTicketDetallado)
        pnlReporte.Controls.Add(ocxReportePersonal)
        pnlReporte.Controls.Add(ocxReporteCompraVenta)
        pnlReporte.Controls.Add(ocxReporteMovimientoStock)
        pnlReporte.Controls.Add(ocxRG90Venta)
        pnlReporte.Controls.Add(ocxReporteCompra)
        pnlReporte.Controls.Add(ocxReporteReposicionSugerida)
        pnlReporte.Controls.Add(ocxReporteLibroCompra)
        pnlReporte.Controls.Add(ocxReporteProducto)
        pnlReporte.Controls.Add(ocxReporteResumenCaja)
        pnlReporte.Controls.Add(ocxReporteVentaUsuario)

        ' For other license types this control is not in pnlReporte.Controls, so ControlarAcceso
        ' never checks it and MostrarReporte never shows it.
        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.SPAMASCOTA
                pnlReporte.Controls.Add(ocxReporteHistorialMascota)
        End Select


    End Sub

    ''' <summary>
    ''' Reporte is a class name taken from the list. A matching case points pclGridControl at that
    ''' report's grid, sets ctr and the title. The panel loop then shows and fills the control whose
    ''' Name equals ctr.Name and hides the rest. An unknown name leaves the title at "---" and ctr
    ''' at its previous value.
    ''' </summary>
    Sub MostrarReporte(ByVal Reporte As String)

        ' Placeholder title that stays when no case below matches.
        lblTitulo.Text = "---"

        Select Case Reporte
            ' Cases compare against GetType.Name, so the list's Reporte values must be exact class
            ' names; unlike OcultarReporte, this match is case-sensitive.
            Case ocxReporteVentaProducto.GetType.Name
                pclGridControl.Component = ocxReporteVentaProducto.GridControl1
                pclChartControl.Component = ocxReporteVentaProducto.ChartControl1
                ctr = ocxReporteVentaProducto
                lblTitulo.Text = "Ventas por Producto"
            Case ocxReporteExtractoProducto.GetType.Name
                pclGridControl.Component = ocxReporteExtractoProducto.GridControl1
                pclChartControl.Component = ocxReporteExtractoProducto.ChartControl1
                ctr = ocxReporteExtractoProducto
                lblTitulo.Text = "Extracto de Movimiento de Producto"
            Case ocxReporteProductoCliente.GetType.Name
                pclGridControl.Component = ocxReporteProductoCliente.GridControl1
                pclChartControl.Component = ocxReporteProductoCliente.ChartControl1
                ctr = ocxReporteProductoCliente
                lblTitulo.Text = "Ventas por Cliente"
            Case ocxReporteExistenciaValorizada.GetType.Name
                pclGridControl.Component = ocxReporteExistenciaValorizada.GridControl1
                pclChartControl.Component = ocxReporteExistenciaValorizada.ChartControl1
                ctr = ocxReporteExistenciaValorizada
                lblTitulo.Text = "Existencia Valorizada"
            Case ocxReporteExistenciaDeposito.GetType.Name
                ' Reports from here on have no chart, so pclChartControl keeps whatever component
                ' it was given last.
                pclGridControl.Component = ocxReporteExistenciaDeposito.GridControl1
                ctr = ocxReporteExistenciaDeposito
                lblTitulo.Text = "Existencia en Deposito"
            Case ocxReporteProductosMasMenosVendidos.GetType.Name
                pclGridControl.Component = ocxReporteProductosMasMenosVendidos.GridControl1
                ctr = ocxReporteProductosMasMenosVendidos
                lblTitulo.Text = "Productos Mas y Menos Vendidos"

            Case ocxReporteListadoVenta.GetType.Name
                pclGridControl.Component = ocxReporteListadoVenta.GridControl1
                ctr = ocxReporteListadoVenta
                lblTitulo.Text = "Listado de Ventas"

            Case ocxListaPrecioProducto.GetType.Name
                pclGridControl.Component = ocxListaPrecioProducto.GridControl1
                ctr = ocxListaPrecioProducto
                lblTitulo.Text = "Lista de Precios"

            Case ocxReporteVentaVendedor.GetType.Name
                pclGridControl.Component = ocxReporteVentaVendedor.GridControl1
                ctr = ocxReporteVentaVendedor
                lblTitulo.Text = "Venta por Vendedor"

            Case ocxReporteListadoClienteSaldo.GetType.Name
                pclGridControl.Component = ocxReporteListadoClienteSaldo.GridControl1
                ctr = ocxReporteListadoClienteSaldo
                lblTitulo.Text = "Cuentas a Cobrar"

            Case ocxReporteListadoRecibo.GetType.Name
                pclGridControl.Component = ocxReporteListadoRecibo.GridControl1
                ctr = ocxReporteListadoRecibo
                lblTitulo.Text = "Listado de Recibos"

            Case ocxReporteLibroVenta.GetType.Name
                pclGridControl.Component = ocxReporteLibroVenta.GridControl1
                ctr = ocxReporteLibroVenta
                lblTitulo.Text = "Listado Venta"

            Case ocxReporteDelivery.GetType.Name
                pclGridControl.Component = ocxReporteDelivery.GridControl1
                ctr = ocxReporteDelivery
                lblTitulo.Text = "Delivery"

            Case ocxReporteFormaPago.GetType.Name
                pclGridControl.Component = ocxReporteFormaPago.GridControl1
                ctr = ocxReporteFormaPago
                lblTitulo.Text = "Forma de Pago"

            Case ocxReporteTicketDetallado.GetType.Name
                pclGridControl.Component = ocxReporteTicketDetallado.GridControl1
                ctr = ocxReporteTicketDetallado
                lblTitulo.Text = "Ticket Detallado"

            Case ocxReporteHistorialMascota.GetType.Name
                pclGridControl.Component = ocxReporteHistorialMascota.GridControl1
                ctr = ocxReporteHistorialMascota
                lblTitulo.Text = "Historial de Mascotas"

            Case ocxReportePersonal.GetType.Name
                pclGridControl.Component = ocxReportePersonal.GridControl1
                ctr = ocxReportePersonal
                lblTitulo.Text = "Ventas por Personal"
            Case ocxReporteCompraVenta.GetType.Name
                pclGridControl.Component = ocxReporteCompraVenta.GridControl1
                ' Of all the reports, only this one, ocxReporteMovimientoStock and ocxRG90Venta
                ' are re-initialized each time they are selected.
                ocxReporteCompraVenta.Inicializar()
                ctr = ocxReporteCompraVenta
                lblTitulo.Text = "Compras Vs Ventas"

            Case ocxReporteMovimientoStock.GetType.Name
                pclGridControl.Component = ocxReporteMovimientoStock.GridControl1
                ocxReporteMovimientoStock.Inicializar()
                ctr = ocxReporteMovimientoStock
                lblTitulo.Text = "Movimientos de Stock"

            Case ocxRG90Venta.GetType.Name
                pclGridControl.Component = ocxRG90Venta.GridControl1
                ocxRG90Venta.Inicializar()
                ctr = ocxRG90Venta
                lblTitulo.Text = "RG 90 Registro Comprobantes de Ventas"

            Case ocxReporteCompra.GetType.Name
                pclGridControl.Component = ocxReporteCompra.GridControl1
                ctr = ocxReporteCompra
                lblTitulo.Text = "Compras"

            Case ocxReporteReposicionSugerida.GetType.Name
                pclGridControl.Component = ocxReporteReposicionSugerida.GridControl1
                ctr = ocxReporteReposicionSugerida
                lblTitulo.Text = "Reposicion Sugerida"

            Case ocxReporteLibroCompra.GetType.Name
                pclGridControl.Component = ocxReporteLibroCompra.GridControl1
                ctr = ocxReporteLibroCompra
                lblTitulo.Text = "Libro Compra"

            Case ocxReporteProducto.GetType.Name
                pclGridControl.Component = ocxReporteProducto.GridControl1
                ctr = ocxReporteProducto
                lblTitulo.Text = "Producto"

            Case ocxReporteResumenCaja.GetType.Name
                pclGridControl.Component = ocxReporteResumenCaja.GridControl1
                ctr = ocxReporteResumenCaja
                lblTitulo.Text = "Resumen de Caja x Mes"

            Case ocxReporteVentaUsuario.GetType.Name
                pclGridControl.Component = ocxReporteVentaUsuario.GridControl1
                ctr = ocxReporteVentaUsuario
                lblTitulo.Text = "Ventas por Usuario"


        End Select

        ' Any exception while toggling visibility is caught and ignored, so the title and link
        ' changes above remain in place.
        Try
            For Each ctr1 As Control In pnlReporte.Controls
                ' Controls are matched by Name, not by reference.
                If ctr1.Name = ctr.Name Then
                    ctr1.Visible = True
                    ctr1.Dock = DockStyle.Fill
                Else
                    ctr1.Visible = False
                End If
            Next
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The report name passed to the preview form is the type name of the visible panel control, or
    ''' "sin nombre" if none is visible. The document is built from pclGridControl, so it shows the
    ''' grid MostrarReporte linked last. It is then displayed in frmPrintPReview through the shared
    ''' printingSystem1.
    ''' </summary>
    Sub Preview()
        Dim SoloGrid As New DevExpress.XtraGrid.Views.Grid.GridView

        Dim nombre As String = "sin nombre"

        For Each c As Object In pnlReporte.Controls
            ' c is typed Object, so Visible is read late-bound; if several controls were visible,
            ' the last one in panel order would give the name.
            If c.Visible = True Then


                SoloGrid = ocxReporteVentaProducto.dgv
                nombre = c.GetType.Name

            End If
        Next

        Dim frm As New frmPrintPReview

        frm.WindowState = FormWindowState.Maximized
        ' The document is built before the printing system is handed over so the preview opens
        ' with pages already created.
        pclGridControl.CreateDocument()
        frm.printingSystem1 = printingSystem1
        frm.NombreReporte = nombre

        FGMostrarFormulario(Me, frm, "Preview", FormBorderStyle.SizableToolWindow, FormStartPosition.CenterScreen, True, False, False, True)
    End Sub

    ''' <summary>
    ''' Depth-first recursive walk starting at ctr, or at frm when ctr is Nothing: children are
    ''' visited first, then the object itself is exported if it is a GridControl. Xls goes through
    ''' CReporte.ExportarGridView, while other targets call the first view's Export with Path.
    ''' btnExportar passes the current report, so only its grids go to Xls; the export option
    ''' handler passes the whole form.
    ''' </summary>
    Sub Exportar(ByVal frm As DevExpress.XtraEditors.XtraForm, Optional opcion As ExportTarget = ExportTarget.Xls, Optional ByVal ctr As System.Windows.Forms.Control = Nothing, Optional ByVal Path As String = "")

        Dim SoloGridControl As New DevExpress.XtraGrid.GridControl
        Dim objeto = Nothing

        If ctr Is Nothing Then
            objeto = frm
        Else
            objeto = ctr
        End If

        ' objeto has no declared type, so Controls and GetType are resolved late-bound on whatever
        ' control is being visited.
        If objeto.controls.Count > 0 Then
            For Each ctr1 As Control In objeto.Controls
                Exportar(frm, opcion, ctr1, Path)
            Next
        End If

        Dim nombre As String = objeto.GetType.Name

        ' Exact type-name match: a control derived from GridControl under a different class name
        ' is skipped.
        If nombre = "GridControl" Then
            SoloGridControl = objeto
        Else
            Exit Sub
        End If

        If opcion = ExportTarget.Xls Then
            CReporte.ExportarGridView(SoloGridControl)
        Else
            ' Views(0) is the grid's first view; Path is passed on unchanged.
            SoloGridControl.Views(0).Export(opcion, Path)
        End If


    End Sub

    ''' <summary>
    ''' Collapses the list column to 0 or restores it to 250 pixels, and swaps the two buttons so
    ''' that only the opposite action is offered.
    ''' </summary>
    Sub PanelReportes(ByVal Ocultar As Boolean)

        If Ocultar = True Then
            btnOcultarPanel.Visible = False
            btnMostrarPanel.Visible = True
            TableLayoutPanel2.ColumnStyles.Item(0).Width = 0
        Else
            btnOcultarPanel.Visible = True
            btnMostrarPanel.Visible = False
            TableLayoutPanel2.ColumnStyles.Item(0).Width = 250
        End If

    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' All setup happens on Load through Inicializar.
    ''' </summary>
    Private Sub frmReporte_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    ''' <summary>
    ''' Every focus change in the list shows the report named in the focused row's Reporte cell.
    ''' </summary>
    Private Sub dgvReporte_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvReporte.FocusedRowChanged

        Dim Reporte As String = CSistema.DataGridGetCellValue(dgvReporte, "Reporte")

        MostrarReporte(Reporte)

    End Sub

    ''' <summary>
    ''' The chosen option is passed on as the export target, and the whole form is searched for
    ''' grids.
    ''' </summary>
    Private Sub ocxExportarGrid_OpcionSeleccionada(opcion As ocxExportarGrid.ENUMOpcion) Handles ocxExportarGrid.OpcionSeleccionada

        Exportar(Me, opcion)

    End Sub

    Private Sub btnPreview_Click(sender As System.Object, e As System.EventArgs) Handles btnPreview.Click
        Preview()
    End Sub

    ''' <summary>
    ''' Uses the default Xls target and limits the search to the current report control held in ctr.
    ''' </summary>
    Private Sub btnExportar_Click(sender As System.Object, e As System.EventArgs) Handles btnExportar.Click

        Exportar(Me, , ctr)

    End Sub

    Private Sub btnOcultarPanel_Click(sender As System.Object, e As System.EventArgs) Handles btnOcultarPanel.Click
        PanelReportes(True)
    End Sub

    Private Sub btnMostrarPanel_Click(sender As System.Object, e As System.EventArgs) Handles btnMostrarPanel.Click
        PanelReportes(False)
    End Sub

End Class
