' Lets the user pick products for a ticket from a barcode input, a searchable product grid, the
' OcxProductos1 favorites control and a context menu, and reports every choice through the
' ProductoSeleccionado event. Inicializar must run first: it reads the search mode, passes the
' cash transaction to the child controls, applies the profile's access rules and shows or hides
' panels by license type. In online mode a search queries the database when Enter is pressed;
' otherwise each keystroke filters the dtProducto cache that ActualizarListaProducto loads. Events
' from OcxMesas1 are passed on unchanged, and dgvKDS lists SpViewTPVKDS rows colored by their
' Estado.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab

Public Class ocxTicketProducto

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Every product path ends in this event. PorcentajeDescuento is nonzero only from
    ''' EstablecerDescuento, Observacion is set only by Complemento, and IDGuarnicion is set only by
    ''' AsignarGuarnicion. The other paths pass 0 or an empty string for these.
    ''' </summary>
    Public Event ProductoSeleccionado(ByVal IDProducto As Integer, ByVal Cantidad As Decimal, ByVal Precio As Decimal, PorcentajeDescuento As Decimal, IDPersonal As Integer, ByVal Kilo As Boolean, ByVal IDMascota As Integer, ByVal Observacion As String, ByVal IDGuarnicion As Integer)
    ''' <summary>
    ''' This event and the two after it are raised only to pass on the matching OcxMesas1 events
    ''' with the same arguments.
    ''' </summary>
    Public Event MesaSeleccionada(ByVal IDMesa As Integer, ByVal Ticket As Integer)
    Public Event MesaLiberar(ByVal IDMesa As Integer, ByVal IDTransaccionTicket As Integer)
    Public Event MesasCambiadas()

    ''' <summary>
    ''' Set once in Inicializar. When True, typing does not filter and Enter runs Listar against the
    ''' database. When False, txtBusqueda_TextChanged filters the cached dtProducto through Listar2.
    ''' </summary>
    Dim BusquedaProductoEnLinea As Boolean

    ''' <summary>
    ''' Must be set before Inicializar, which copies it into OcxProductos1. It is also sent to the
    ''' MAS VENDIDOS listing and to the SpViewTPVKDS query.
    ''' </summary>
    Public Property IDTransaccionCaja As Integer
    Public Property IDDeposito As Integer
    Public Property IDProducto As Integer
    Public Property Existencia As Decimal
    Public Property Cantidad As Decimal
    ''' <summary>
    ''' Cache filled by ActualizarListaProducto. Listar2 returns without doing anything while it is
    ''' Nothing, so offline search shows nothing until the list has been refreshed once.
    ''' </summary>
    Public Property dtProducto As DataTable
    Public Property Producto As DataRow
    ''' <summary>
    ''' Shared scratch value written by each selection path before the event is raised. In
    ''' CargarProducto it is used only when the barcode control reports a price of 0.
    ''' </summary>
    Public Property Precio As Decimal
    Public Property Seleccionado As Boolean
    ''' <summary>
    ''' Starts as True and is overwritten by ControlarAcceso when the profile has a "Visualizar
    ''' Stock" rule. Listar leaves the Stock column out when it is False.
    ''' </summary>
    Public Property VisualizarStock As Boolean = True

    'VARIABLES
    Dim IDClienteValue As Integer
    ''' <summary>
    ''' The setter passes the client to OcxCodigoBarra1 so barcode lookups use the same client. The
    ''' value also feeds every SpProductoBuscar call and the pet list.
    ''' </summary>
    Public Property IDCliente() As Integer
        Get
            Return IDClienteValue
        End Get
        Set(value As Integer)
            IDClienteValue = value
            OcxCodigoBarra1.IDCliente = value
        End Set
    End Property


    Dim IDListaPrecioValue As Integer
    ''' <summary>
    ''' The setter passes the list to OcxCodigoBarra1 only. OcxProductos1 receives the value just
    ''' once, in its Load handler, and the SpProductoListar and SpProductoBuscar calls read it each
    ''' time they run.
    ''' </summary>
    Public Property IDListaPrecio() As Integer
        Get
            Return IDListaPrecioValue
        End Get
        Set(value As Integer)
            IDListaPrecioValue = value
            OcxCodigoBarra1.IDListaPrecio = value
        End Set
    End Property

    Dim IDTransaccionValue As Integer
    ''' <summary>
    ''' The setter passes it to OcxCodigoBarra1. SeleccionarEnLista also hands it to
    ''' frmSeleccionarPrecioEspecial.
    ''' </summary>
    Public Property IDTransaccion() As Integer
        Get
            Return IDTransaccionValue
        End Get
        Set(value As Integer)
            IDTransaccionValue = value
            OcxCodigoBarra1.IDTransaccion = value
        End Set
    End Property

    ''' <summary>
    ''' Prepares the control for use. The setting read must come first because
    ''' BusquedaProductoEnLinea decides how every later search behaves. The license switch runs
    ''' after the default hiding so it can re-show panels.
    ''' </summary>
    Public Sub Inicializar()

        'Busqueda en Linea?
        Try

            ' A DBNull setting is written back as False into the shared configuration so later
            ' reads see a Boolean. Any exception, such as a missing entry, also leaves online
            ' search off.
            If IsDBNull(vgConfiguracionesTPV("BusquedaProductoEnLinea")) = True Then
                vgConfiguracionesTPV("BusquedaProductoEnLinea") = False
            End If

            BusquedaProductoEnLinea = vgConfiguracionesTPV("BusquedaProductoEnLinea")

        Catch ex As Exception
            BusquedaProductoEnLinea = False
        End Try

        ' Copies the current value, so IDTransaccionCaja has to be assigned before this method is
        ' called.
        OcxProductos1.IDTransaccionCaja = IDTransaccionCaja

        'OcxCodigoBarra
        OcxCodigoBarra1.PermitirInactivos = False
        ' The barcode flags are set before Nuevo so the reset runs with them in place.
        OcxCodigoBarra1.PermitirPrecioEspecial = True
        OcxCodigoBarra1.Nuevo()

        'Cargamos los controles
        CargarControles()

        'Mesas
        OcxMesas1.Inicializar()

        ' Controlar Acceso 
        ControlarAcceso()

        'Cambiar formato
        CambiarFormato()
        ' Tab pages 2 and 3 are hidden by default and made visible again only for the PIZZERIA
        ' license.
        XtraTabControl1.TabPages(2).PageVisible = False
        XtraTabControl1.TabPages(3).PageVisible = False

        ' A height of 0 collapses row 2 of the layout. The SPAMASCOTA case gives it 170 and fills
        ' the pet list, which reads the IDCliente current at that moment.
        TableLayoutPanel1.RowStyles(2).Height = 0


        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.SPAMASCOTA
                ListarMascotas()
                TableLayoutPanel1.RowStyles(2).Height = 170
            Case ENUMLicenciaTipo.PIZZERIA
                XtraTabControl1.TabPages(2).PageVisible = True
                XtraTabControl1.TabPages(3).PageVisible = True
        End Select

        'Damos formato al grid
        CSistema.DataGridFormat(dgvKDS, CSistema.NUMFormatoGrilla.REPORTE)

        'KDS
        dgvKDS.OptionsFind.AlwaysVisible = True
        ' The find panel stays open, highlights matches and can be closed by the user.
        dgvKDS.OptionsFind.HighlightFindResults = True
        dgvKDS.OptionsFind.ShowCloseButton = True

    End Sub


    ''' <summary>
    ''' With HabilitarResolucionBaja on, the quantity controls use 9 and 11 point fonts, layout
    ''' column 6 is narrowed to 120 and the product grid uses 8 point. Otherwise the grid uses 10
    ''' point. The header font is built from the row font's name before the row font itself is
    ''' replaced.
    ''' </summary>
    Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            lblCantidad.Font = New Font(lblCantidad.Font.Name, 9)
            txtCantidad.Font = New Font(txtCantidad.Font.Name, 11, FontStyle.Bold)
            chkAutomatico.Font = New Font(chkAutomatico.Font.Name, 9)
            TableLayoutPanel1.ColumnStyles(6).Width = 120

            'Font de grilla productos.
            dgvProducto.Appearance.HeaderPanel.Font = New Font(dgvProducto.Appearance.Row.Font.Name, 8, FontStyle.Bold)
            dgvProducto.Appearance.Row.Font = New Font(dgvProducto.Appearance.Row.Font.Name, 8, FontStyle.Regular)

        Else

            'Font de grilla productos.
            dgvProducto.Appearance.HeaderPanel.Font = New Font(dgvProducto.Appearance.Row.Font.Name, 10, FontStyle.Bold)
            dgvProducto.Appearance.Row.Font = New Font(dgvProducto.Appearance.Row.Font.Name, 10, FontStyle.Regular)

        End If

    End Sub

    Sub ActualizarListaProducto()

        dtProducto = CSistema.ExecuteToDataTable("Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & IDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='TODOS', @MostrarInsumo=0 ", "", 30, True, True, True)

        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select Top(1) * From VTicket Where IDEntidad=" & vgIDEntidad, "", 30, False, True, True)
        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select Top(1) * From VDetalleTicket Where IDEntidad=" & vgIDEntidad, "", 30, False, True, True)

        ' WriteXml uses the table name for the element of each row, so each table is named before
        ' it is written.
        dtProducto.TableName = "Producto"
        dtTicket.TableName = "Ticket"
        dtDetalleTicket.TableName = "DetalleTicket"

        ' WriteXml cannot create missing folders, so the directory is created first.
        If System.IO.Directory.Exists(vgCarpetaTemporal) = False Then
            System.IO.Directory.CreateDirectory(vgCarpetaTemporal)
        End If

        If System.IO.File.Exists(vgCarpetaTemporal) Then
            System.IO.File.Delete(vgCarpetaTemporal)
        End If

        dtProducto.WriteXml(vgCarpetaTemporal & "\" & "Producto" & ".XML")
        dtTicket.WriteXml(vgCarpetaTemporal & "\" & "Ticket" & ".XML")
        dtDetalleTicket.WriteXml(vgCarpetaTemporal & "\" & "DetalleTicket" & ".XML")

    End Sub

    ''' <summary>
    ''' Loads pets only under the SPAMASCOTA license, for the client currently in IDCliente. Other
    ''' license types do nothing.
    ''' </summary>
    Sub ListarMascotas()

        Select Case vgLicenciaTipo

            Case ENUMLicenciaTipo.PIZZERIA

            Case ENUMLicenciaTipo.SPAMASCOTA

                OcxMascotas1.IDCliente = IDCliente
                OcxMascotas1.ListarMascota()

            Case Else

        End Select

    End Sub

    'FUNCION: Para controlar los accesos permitidos para esta caja cargados en la Administracion
    Sub ControlarAcceso()

        ' Reads the access rows for the current entity, profile and the frmTicket form. Each row's
        ' Control text is matched exactly against three known names and Habilitar is applied to
        ' the matching controls. Controls with no row keep their designer state, and
        ' VisualizarStock stays True.
        Dim sql As String = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmTicket'"
        Dim dtAcceso As DataTable = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

        For Each oRow As DataRow In dtAcceso.Rows
            Select Case oRow("Control").ToString
                Case "Descuentos"
                    AplicarDescuentoToolStripMenuItem.Enabled = oRow("Habilitar")
                Case "Cambiar de Precio"
                    CambiarPrecioToolStripMenuItem.Enabled = oRow("Habilitar")
                Case "Visualizar Stock"
                    btnStock.Enabled = oRow("Habilitar")
                    StockToolStripMenuItem.Enabled = oRow("Habilitar")
                    VisualizarStock = oRow("Habilitar")
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Hides context menu item 1 when TicketCambiarPrecio is off. With the setting on, the item
    ''' keeps its designer visibility.
    ''' </summary>
    Sub CargarControles()

        'Cambiar precio
        If vgConfiguracionesTPV("TicketCambiarPrecio") = False Then
            ContextMenuStrip1.Items(1).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Returns the entry area to its start state: quantity 1, automatic mode on and an empty
    ''' barcode control. CargarProducto calls this after each successful load.
    ''' </summary>
    Sub Nuevo()

        'Cantidad
        txtCantidad.EditValue = 1

        chkAutomatico.IsOn = True

        'Codigo de Barra
        OcxCodigoBarra1.Nuevo()

    End Sub

    ''' <summary>
    ''' Finishes a barcode selection. It gets a price when the barcode has none, asks for staff when
    ''' required, checks the pet, then raises ProductoSeleccionado and resets. Any early exit skips
    ''' Nuevo, so the scanned product and quantity stay in place for another try.
    ''' </summary>
    Sub CargarProducto()

        'CODIGO DE BARRAS
        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        'Compfirmamos
        If txtCantidad.EditValue = 0 Then
            Exit Sub
        End If

        Dim dt As DataTable
        Dim IDPersonal As Integer = 0

        ' A barcode price of 0 means the user must type one. The product is looked up again by
        ' barcode and reference, and the dialog's NuevoPrecio is stored in Precio. The final event
        ' then picks Precio through If(OcxCodigoBarra1.Precio = 0, ...); for example, a 0 scan
        ' price with 15000 entered sends 15000.
        If OcxCodigoBarra1.Precio = 0 Then

            Dim frm As New frmEstablecerPrecio

            'Buscamos el precio para el codigo de barra
            dt = CSistema.ExecuteToDataTable("Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(Convert.ToString(OcxCodigoBarra1.Registro("CodigoBarra")), "'", "''") & "', @Referencia='" & Replace(Convert.ToString(OcxCodigoBarra1.Registro("Referencia")), "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente & ", @PermitirInactivos='False' ", "", 30, True, True, True)

            'Si no hay resultado salimos
            If dt Is Nothing Then
                Exit Sub
            Else
                If dt.Rows.Count = 0 Then
                    Exit Sub
                End If
            End If

            ' Only the first matching row is shown in the price dialog.
            frm.Producto = dt.Rows(0)
            frm.Guardar = True

            FGMostrarFormulario(Me.ParentForm, frm, "Establecer precio", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            If frm.Procesado = False Then
                Exit Sub
            End If

            Precio = frm.NuevoPrecio

        End If

        'Si requiere seleccion de personal
        If OcxCodigoBarra1.ExigirPersonal = True Then

            Dim frm As New frmSeleccionarPersonal
            frm.Producto = OcxCodigoBarra1.Registro

            'Seleccionamos el personal
            FGMostrarFormulario(Me.ParentForm, frm, "Seleccionar Personal", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            If frm.Seleccionado = False Then
                Exit Sub
            End If

            IDPersonal = frm.IDPersonal

        End If

        'Si requiere seleccion de mascota
        If OcxCodigoBarra1.ExigirMascota = True Then
            ' A product that requires a pet cannot be added until OcxMascotas1 has one selected
            ' (IDMascota other than 0).
            If OcxMascotas1.IDMascota = 0 Then
                MessageBox.Show("Seleccione una mascota para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If


        'Si el producto no es por kilo, cargamos los datos al input
        If OcxCodigoBarra1.ProductoKilo = False Then

            'Pasamos la cantidad de codigo de barra adicional, si esee caso
            If CBool(OcxCodigoBarra1.Registro("CodigoBarraAuxiliar")) = True Then
                txtCantidad.EditValue = OcxCodigoBarra1.Registro("CantidadPorCodigoBarra")
            End If

            ' In the non-kilo case the quantity is whatever txtCantidad holds, after the possible
            ' auxiliary override.
            RaiseEvent ProductoSeleccionado(OcxCodigoBarra1.IDProducto, txtCantidad.EditValue, If(OcxCodigoBarra1.Precio = 0, Precio, OcxCodigoBarra1.Precio), 0, IDPersonal, False, OcxMascotas1.IDMascota, "", 0)

        Else
            'Si es por kilo directamente mandamos los datos
            RaiseEvent ProductoSeleccionado(OcxCodigoBarra1.IDProducto, OcxCodigoBarra1.CantidadKilo, If(OcxCodigoBarra1.Precio = 0, Precio, OcxCodigoBarra1.Precio), 0, IDPersonal, True, OcxMascotas1.IDMascota, "", 0)

        End If

        'Limpiar formulario
        Nuevo()

    End Sub

    ''' <summary>
    ''' Builds the SpViewTPVKDS call with the KDSTPV report and the current cash transaction, binds
    ''' the result to dgvKDS, and shows only the listed columns. Ticket and Orden get a larger font.
    ''' </summary>
    Sub ListarKDS()

        Dim sql As String = "Exec SpViewTPVKDS"
        CSistema.ConcatenarParametro(sql, "@Reporte", "KDSTPV", False)
        CSistema.ConcatenarParametro(sql, "@IDTransaccionCaja", IDTransaccionCaja, False)

        'SQL
        CSistema.SqlToDataGrid(dgvKDS, sql, "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgvKDS, {"Ticket", "Orden", "Hora", "Cantidad", "Producto", "Estado", "Tipo", "Observacion"})
        CSistema.DataGridColumnasCentradas(dgvKDS, {"Ticket", "Orden", "Hora", "Estado", "Tipo", "Cantidad"})
        CSistema.DataGridColumnasNumericas(dgvKDS, {"Cantidad"}, False, 2)
        CSistema.DataGridColumnasFormato(dgvKDS, {"Orden", "Ticket"}, "", 12, True, Nothing, Nothing)
        CSistema.DataGridColumnasFormato(dgvKDS, {"Hora", "Cantidad"}, "", 10, True, Nothing, Nothing)

        dgvKDS.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Replaces the grid contents with a database query. CONSULTA searches with the text currently
    ''' in txtBusqueda, FAVORITOS lists favorites, and MAS VENDIDOS ranks products within
    ''' IDTransaccionCaja. Columns are cleared first so each result set rebuilds its own columns.
    ''' </summary>
    Sub Listar(Optional ByVal Busqueda As String = "", Optional ByVal Operacion As String = "CONSULTA")

        Dim sql As String = ""
        dgvProducto.Columns.Clear()

        Select Case Operacion
            Case "CONSULTA"
                sql = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & IDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Busqueda='" & Replace(Convert.ToString(txtBusqueda.EditValue), "'", "''") & "', @Tipo='CONSULTA', @MostrarInsumo=0  "
            Case "FAVORITOS"
                sql = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & IDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='FAVORITOS' "
            Case "MAS VENDIDOS"
                sql = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & IDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='MAS VENDIDOS', @IDTransaccionCaja=" & IDTransaccionCaja & " "
        End Select

        CSistema.SqlToDataGrid(dgvProducto, sql, "", 30, True)

        'Damos formato al grid
        dgvProducto.Appearance.Row.ForeColor = Color.Black
        dgvProducto.Appearance.Row.BackColor = Color.White
        dgvProducto.Appearance.Row.BackColor2 = Color.White

        ' The Stock column is shown only when the access rules allow it.
        If VisualizarStock = True Then
            CSistema.DataGridColumnasVisibles(dgvProducto, {"Descripcion", "Referencia", "CodigoBarra", "Stock", "Precio"})
        Else
            CSistema.DataGridColumnasVisibles(dgvProducto, {"Descripcion", "Referencia", "CodigoBarra", "Precio"})
        End If

        CSistema.DataGridColumnasNumericas(dgvProducto, {"Precio", "Stock"}, False, 2)

        'Agregamos la moneda del sistema en la columna precio
        If vgLicenciaMonedaSistema > 0 Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Precio"}, True, 2)
        End If

        CSistema.DataGridColumnasBestFill(dgvProducto, {"Descripcion"})

        ' With decimal quantities enabled, Stock is reformatted with 3 decimals instead of 2.
        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Stock"}, True, 3)
        End If

        dgvProducto.RowHeight = 30
        dgvProducto.OptionsSelection.MultiSelect = False
        dgvProducto.OptionsSelection.EnableAppearanceFocusedRow = True
        dgvProducto.OptionsSelection.EnableAppearanceHideSelection = False
        dgvProducto.OptionsView.ShowIndicator = False
        dgvProducto.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
        ' Focus moves to the grid so Enter, + and * reach dgvProducto_KeyUp right away.
        dgvProducto.Focus()

    End Sub

    ''' <summary>
    ''' Offline search over the cached dtProducto. It does nothing in online mode, before the cache
    ''' is loaded, or for fewer than 2 characters (for example "a" is ignored and "ab" filters).
    ''' FAVORITOS and MAS VENDIDOS still query the database.
    ''' </summary>
    Sub Listar2(Optional ByVal Busqueda As String = "", Optional ByVal Operacion As String = "CONSULTA")

        'Busqueda en linea
        If BusquedaProductoEnLinea = True Then
            Exit Sub
        End If

        If dtProducto Is Nothing Then
            Exit Sub
        End If

        If Busqueda.Length < 2 Then
            Exit Sub
        End If

        Dim sql As String = ""
        Dim Where As String = ""
        ' The filter runs on a copy so the cache keeps every product for the next keystroke.
        Dim dt As DataTable = dtProducto.Copy
        dgvProducto.Columns.Clear()

        Select Case Operacion
            Case "CONSULTA"
                ' Quotes are doubled because the words are embedded in a DataTable filter
                ' expression.
                Busqueda = Busqueda.Replace("'", "''")
                ' Split() with no arguments breaks on whitespace. Each word must appear in at
                ' least one of six columns, and all words must match. For example "coca 500" keeps
                ' rows where "coca" is in any of the six columns and "500" is also in any of them.
                Dim aBusqueda As String() = Busqueda.Split()
                If aBusqueda.Count = 1 Then
                    Where = "(Descripcion Like '%" & Busqueda & "%' Or CodigoBarra Like '%" & Busqueda & "%' Or Referencia Like '%" & Busqueda & "%' Or Clasificacion1 Like '%" & Busqueda & "%' Or Clasificacion2 Like '%" & Busqueda & "%' Or Clasificacion3 Like '%" & Busqueda & "%')"
                Else
                    For i As Integer = 0 To aBusqueda.Count - 1
                        If i = 0 Then
                            Where = "(Descripcion Like '%" & aBusqueda(i) & "%' Or CodigoBarra Like '%" & aBusqueda(i) & "%' Or Referencia Like '%" & aBusqueda(i) & "%' Or Clasificacion1 Like '%" & aBusqueda(i) & "%' Or Clasificacion2 Like '%" & aBusqueda(i) & "%' Or Clasificacion3 Like '%" & aBusqueda(i) & "%')"
                        Else
                            Where = Where & " And (Descripcion Like '%" & aBusqueda(i) & "%' Or CodigoBarra Like '%" & aBusqueda(i) & "%' Or Referencia Like '%" & aBusqueda(i) & "%' Or Clasificacion1 Like '%" & aBusqueda(i) & "%' Or Clasificacion2 Like '%" & aBusqueda(i) & "%' Or Clasificacion3 Like '%" & aBusqueda(i) & "%')"
                        End If
                    Next
                End If

                dt = CSistema.FiltrarDataTable(dt, Where)
                CSistema.dtToGrid(dgvProducto, dt)

            Case "FAVORITOS"
                sql = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & IDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='FAVORITOS' "
                CSistema.SqlToDataGrid(dgvProducto, sql, "", 30, True)
            Case "MAS VENDIDOS"
                sql = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & IDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='MAS VENDIDOS', @IDTransaccionCaja=" & IDTransaccionCaja & " "
                CSistema.SqlToDataGrid(dgvProducto, sql, "", 30, True)
        End Select

        'Damos formato al grid
        dgvProducto.Appearance.Row.ForeColor = Color.Black
        dgvProducto.Appearance.Row.BackColor = Color.White
        dgvProducto.Appearance.Row.BackColor2 = Color.White
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Precio", "Stock"}, False, 2)
        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Stock"}, True, 3)
        End If
        ' Visibility is decided by each column's Name against this list, and every other column is
        ' hidden.
        Dim ListaSeleccionar As String() = {"Descripcion", "Referencia", "CodigoBarra", "Stock", "Precio"}
        For Each col As GridColumn In dgvProducto.Columns
            If ListaSeleccionar.Contains(col.Name) = True Then
                col.Visible = True
            Else
                col.Visible = False
            End If
        Next

        ' Above 100 rows, fixed widths are set instead of calling BestFitColumns.
        If dgvProducto.RowCount > 100 Then
            dgvProducto.Columns("Descripcion").Width = 180
            dgvProducto.Columns("Referencia").Width = 90
            dgvProducto.Columns("CodigoBarra").Width = 85
            dgvProducto.Columns("Stock").Width = 50
            dgvProducto.Columns("Precio").Width = 120
        Else
            dgvProducto.BestFitColumns()
        End If


        dgvProducto.RowHeight = 30
        dgvProducto.OptionsSelection.MultiSelect = False
        dgvProducto.OptionsSelection.EnableAppearanceFocusedRow = True
        dgvProducto.OptionsSelection.EnableAppearanceHideSelection = False
        dgvProducto.OptionsView.ShowIndicator = False
        dgvProducto.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

    End Sub

    ''' <summary>
    ''' Adds the focused grid product. Staff and garnish products are handed off entirely to
    ''' AsignarPersonal and AsignarGuarnicion. Otherwise the price comes from the special price
    ''' dialog or the grid; a quantity prompt appears for kilo items or when vDefinirCantidad is
    ''' True; half sales may split into two lines; and a zero price is asked for last.
    ''' </summary>
    Sub SeleccionarEnLista(Optional ByVal vDefinirCantidad As Boolean = False, Optional ByVal vDefinirVentaPorMitad As Boolean = False)

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")

        ' The quantity stays 1 unless a dialog below changes it.
        Dim decCantidad As Decimal = 1
        Dim bolExigirPersonal As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ExigirPersonal")

        If bolExigirPersonal = True Then
            AsignarPersonal()
            Exit Sub
        End If

        Dim bolGuarnicion As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Guarnicion")

        If bolGuarnicion = True Then
            AsignarGuarnicion()
            Exit Sub
        End If

        Dim bolExigirMascota As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ExigirMascota")

        If bolExigirMascota = True Then
            If OcxMascotas1.IDMascota = 0 Then
                MessageBox.Show("Seleccione una mascota para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        Dim bolPrecioEspecial As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "PrecioEspecial")

        'Precio Especial
        If bolPrecioEspecial = True Then
            Dim frm As New frmSeleccionarPrecioEspecial
            frm.IDProducto = IDProducto
            frm.IDTransaccion = IDTransaccion

            FGMostrarFormulario(Me.ParentForm, frm, "Precio Especial", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

            If frm.Procesado = False Then
                Exit Sub
            End If

            Precio = frm.PrecioUnitario
            decCantidad = frm.Total
            vDefinirCantidad = False
        Else
            'Precio comenzando por los kilos
            If IsDBNull(dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo")) = False Then
                If dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo") = True Then
                    vDefinirCantidad = True
                End If
            End If

            ' The price is read from the cell text. If conversion fails, Precio becomes 0, which
            ' triggers the price dialog further down.
            Try
                Precio = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Precio").ToString

            Catch ex As Exception
                Precio = 0
            End Try

            If vDefinirCantidad = True Then
                Dim frm As New frmTicketProductoCantidad()
                frm.Kilo = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo")
                frm.Cantidad = 1

                FGMostrarFormulario(Me.ParentForm, frm, "Cantidad", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

                If frm.Procesado = False Then
                    Exit Sub
                End If

                decCantidad = frm.Cantidad

            End If


            Dim bolHabilitarVentaPorMitad As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "HabilitarVentaPorMitad")

            If bolHabilitarVentaPorMitad = True Then

                Dim ofrm As New frmVentaPorMitad
                ofrm.IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")
                ofrm.Producto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Descripcion")
                ofrm.Precio = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Precio").ToString
                ofrm.Cantidad = 1

                FGMostrarFormulario(Me.ParentForm, ofrm, "Cantidad", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

                If ofrm.Procesado = False Then
                    Exit Sub
                End If

                decCantidad = ofrm.Cantidad

                ' A second product splits the sale into two lines of 0.5 each. The secondary line
                ' uses the main price unless VentaPorMitadPrecioMaximo is False, in which case it
                ' uses its own price. For example, with 60000 and 50000 the lines total 60000 when
                ' the setting is on and 55000 when it is off. Both lines pass staff 0, pet 0 and
                ' Kilo False.
                If ofrm.IDProductoSecundario > 0 Then

                    Dim PrecioSecundario As Decimal = 0
                    Precio = ofrm.Precio
                    PrecioSecundario = Precio

                    'Asignamos la mitad
                    decCantidad = 0.5

                    'Verificamos si se requiere el precio maximo
                    If vgConfiguracionesTPV("VentaPorMitadPrecioMaximo") = False Then
                        PrecioSecundario = ofrm.PrecioProductoSecundario
                    End If

                    'Enviamos el Principal
                    RaiseEvent ProductoSeleccionado(ofrm.IDProducto, decCantidad, Precio, 0, 0, False, 0, "", 0)

                    'Enviamos el Secundario
                    RaiseEvent ProductoSeleccionado(ofrm.IDProductoSecundario, decCantidad, PrecioSecundario, 0, 0, False, 0, "", 0)

                    'Salimos
                    Exit Sub

                Else
                    ' Without a second product, the dialog's quantity is kept and the normal flow
                    ' continues.
                    decCantidad = ofrm.Cantidad
                End If

            End If

            'Precio
            If Precio = 0 Then
                Dim frm As New frmEstablecerPrecio
                Dim dt As DataTable

                'Buscamos el precio para el codigo de barra
                dt = CSistema.ExecuteToDataTable("Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "CodigoBarra").ToString, "'", "''") & "', @Referencia='" & Replace(dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Referencia").ToString, "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente & ", @PermitirInactivos='False' ", "", 30, True, True, True)

                'Si no hay resultado salimos
                If dt Is Nothing Then
                    Exit Sub
                Else
                    If dt.Rows.Count = 0 Then
                        Exit Sub
                    End If
                End If

                frm.Producto = dt.Rows(0)
                frm.Guardar = True

                FGMostrarFormulario(Me.ParentForm, frm, "Establecer precio", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

                If frm.Procesado = False Then
                    Exit Sub
                Else
                    Precio = frm.NuevoPrecio
                End If

            End If

        End If

        ' The Kilo flag is taken from the focused row, so the row must not change while the
        ' dialogs are open.
        RaiseEvent ProductoSeleccionado(IDProducto, decCantidad, Precio, 0, 0, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, "", 0)

    End Sub

    ''' <summary>
    ''' Lets the user override the price. The product row is fetched by barcode and reference
    ''' through the DataRow overload, which returns False when nothing is found. Then it asks for
    ''' the new price, then the quantity (with Kilo read from the Producto table), then staff if
    ''' required. Any cancel stops without raising the event.
    ''' </summary>
    Sub EstablecerPrecio()

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim CodigoBarra As String = CSistema.DataGridGetCellValue(dgvProducto, "CodigoBarra")
        Dim Referencia As String = CSistema.DataGridGetCellValue(dgvProducto, "Referencia")
        Dim Buscar As String = "Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(CodigoBarra, "'", "''") & "', @Referencia='" & Replace(Referencia, "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente

        Dim drProducto As DataRow = Nothing

        If CSistema.ExecuteToDataTable(drProducto, Buscar, "", 30) = False Then
            Exit Sub
        End If

        Dim frm As New frmEstablecerPrecio
        frm.Producto = drProducto

        FGMostrarFormulario(Me.ParentForm, frm, "Establecer precio", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")
        Precio = frm.NuevoPrecio

        Dim frm2 As New frmTicketProductoCantidad()
        frm2.Kilo = CSistema.ExecuteScalar("Select Kilo from Producto where IDEntidad=" & vgIDEntidad & " And ID = " & IDProducto, "", 10, True, True)
        frm2.Cantidad = 1

        FGMostrarFormulario(Me.ParentForm, frm2, "Cantidad", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm2.Procesado = False Then
            Exit Sub
        End If

        Cantidad = frm2.Cantidad

        Dim bolExigirPersonal As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ExigirPersonal")
        Dim IDPersonal As Integer = 0

        If bolExigirPersonal = True Then

            ' The staff dialog receives the chosen price and quantity as well as the product row.
            Dim frm3 As New frmSeleccionarPersonal
            frm3.Producto = drProducto
            frm3.Precio = Precio
            frm3.Cantidad = Cantidad

            'Seleccionamos el personal
            FGMostrarFormulario(Me.ParentForm, frm3, "Seleccionar Personal", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            If frm3.Seleccionado = False Then
                Exit Sub
            End If

            IDPersonal = frm3.IDPersonal

        End If

        RaiseEvent ProductoSeleccionado(IDProducto, Cantidad, Precio, 0, IDPersonal, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, "", 0)

    End Sub

    ''' <summary>
    ''' Asks only for a quantity. The price comes from the SpProductoBuscar row for the current list
    ''' and client, not from the grid cell. No staff is asked for, and 0 is passed.
    ''' </summary>
    Sub EstablecerCantidad()

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim CodigoBarra As String = CSistema.DataGridGetCellValue(dgvProducto, "CodigoBarra")
        Dim Referencia As String = CSistema.DataGridGetCellValue(dgvProducto, "Referencia")
        Dim Buscar As String = "Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(CodigoBarra, "'", "''") & "', @Referencia='" & Replace(Referencia, "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente

        Dim drProducto As DataRow = Nothing
        If CSistema.ExecuteToDataTable(drProducto, Buscar, "", 30) = False Then
            Exit Sub
        End If

        IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")
        Precio = drProducto("Precio")

        Dim frm As New frmTicketProductoCantidad()
        frm.Kilo = CSistema.ExecuteScalar("Select Kilo from Producto where IDEntidad=" & vgIDEntidad & " And ID = " & IDProducto, "", 10, True, True)
        frm.Cantidad = 1

        FGMostrarFormulario(Me.ParentForm, frm, "Cantidad", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm.Procesado = False Then
            Exit Sub
        End If

        Cantidad = frm.Cantidad

        RaiseEvent ProductoSeleccionado(IDProducto, Cantidad, Precio, 0, 0, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, "", 0)

    End Sub

    ''' <summary>
    ''' Used for products that require staff and from the menu. The staff dialog returns the price
    ''' and quantity along with IDPersonal, and those values are what get sent.
    ''' </summary>
    Sub AsignarPersonal()

        Dim CodigoBarra As String = ""
        Dim Referencia As String = ""
        Dim drProducto As DataRow = Nothing

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        CodigoBarra = CSistema.DataGridGetCellValue(dgvProducto, "CodigoBarra")
        Referencia = CSistema.DataGridGetCellValue(dgvProducto, "Referencia")
        drProducto = Nothing
        Dim sql As String = "Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(CodigoBarra, "'", "''") & "', @Referencia='" & Replace(Referencia, "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente

        If CSistema.ExecuteToDataTable(drProducto, sql, "", 30) = False Then
            Exit Sub
        End If

        Dim frm As New frmSeleccionarPersonal
        frm.Producto = drProducto

        'Seleccionamos el personal
        FGMostrarFormulario(Me.ParentForm, frm, "Seleccionar Personal", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

        IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")

        Precio = frm.Precio
        Cantidad = frm.Cantidad

        RaiseEvent ProductoSeleccionado(IDProducto, Cantidad, Precio, 0, frm.IDPersonal, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, "", 0)

    End Sub

    ''' <summary>
    ''' Asks for a garnish and sends one unit at the price from the lookup row. This is the only
    ''' path that sends a nonzero IDGuarnicion.
    ''' </summary>
    Sub AsignarGuarnicion()

        Dim CodigoBarra As String = ""
        Dim Referencia As String = ""
        Dim drProducto As DataRow = Nothing

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        CodigoBarra = CSistema.DataGridGetCellValue(dgvProducto, "CodigoBarra")
        Referencia = CSistema.DataGridGetCellValue(dgvProducto, "Referencia")
        drProducto = Nothing
        Dim sql As String = "Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(CodigoBarra, "'", "''") & "', @Referencia='" & Replace(Referencia, "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente

        If CSistema.ExecuteToDataTable(drProducto, sql, "", 30) = False Then
            Exit Sub
        End If

        Dim frm As New frmSeleccionarGuarnicion
        frm.Producto = drProducto

        'Seleccionamos la guarnicion
        FGMostrarFormulario(Me.ParentForm, frm, "Seleccionar Guarnicion", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

        IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")

        Precio = drProducto("Precio")
        Cantidad = 1

        RaiseEvent ProductoSeleccionado(IDProducto, Cantidad, Precio, 0, 0, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, "", frm.IDGuarnicion)

    End Sub

    ''' <summary>
    ''' Opens the stock dialog for the focused product. The local IDProducto hides the property, so
    ''' the property is left unchanged.
    ''' </summary>
    Sub VizualizarStock()

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.DataGridGetCellValue(dgvProducto, "ID")

        Dim frm As New frmProductoStock
        frm.IDProducto = IDProducto

        FGMostrarFormulario(Me.ParentForm, frm, "Stock", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    ''' <summary>
    ''' Order: discount dialog, then quantity (Kilo read from VProducto), then staff if required.
    ''' The price comes from the lookup row and the discount is sent as frm.PorcentajeDescuento.
    ''' </summary>
    Sub EstablecerDescuento()

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim CodigoBarra As String = CSistema.DataGridGetCellValue(dgvProducto, "CodigoBarra")
        Dim Referencia As String = CSistema.DataGridGetCellValue(dgvProducto, "Referencia")
        Dim Buscar As String = "Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & Replace(CodigoBarra, "'", "''") & "', @Referencia='" & Replace(Referencia, "'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente

        Dim drProducto As DataRow = Nothing
        If CSistema.ExecuteToDataTable(drProducto, Buscar, "", 30) = False Then
            Exit Sub
        End If

        Dim frm As New frmEstablecerDescuento
        frm.Producto = drProducto

        FGMostrarFormulario(Me.ParentForm, frm, "Establecer Descuento", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")

        Dim frm2 As New frmTicketProductoCantidad()
        frm2.Kilo = CSistema.ExecuteScalar("Select Kilo from VProducto where IDEntidad=" & vgIDEntidad & " And  ID = " & IDProducto, "", 10, True, True)
        frm2.Cantidad = 1

        FGMostrarFormulario(Me.ParentForm, frm2, "Cantidad", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm2.Procesado = False Then
            Exit Sub
        End If

        Cantidad = frm2.Cantidad
        Precio = drProducto("Precio")

        Dim bolExigirPersonal As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ExigirPersonal")
        Dim IDPersonal As Integer = 0

        If bolExigirPersonal = True Then

            Dim frm3 As New frmSeleccionarPersonal
            frm3.Producto = drProducto
            frm3.Precio = Precio
            frm3.Cantidad = Cantidad

            'Seleccionamos el personal
            FGMostrarFormulario(Me.ParentForm, frm3, "Seleccionar Personal", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            If frm3.Seleccionado = False Then
                Exit Sub
            End If

            IDPersonal = frm3.IDPersonal

        End If

        RaiseEvent ProductoSeleccionado(IDProducto, Cantidad, Precio, frm.PorcentajeDescuento, IDPersonal, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, "", 0)

    End Sub

    ''' <summary>
    ''' Products flagged with Complemento open a dialog whose text becomes the Observacion. If the
    ''' dialog is not processed, the product is still added with an empty note. IDProducto is taken
    ''' back from the dialog and the price from the grid.
    ''' </summary>
    Sub Complemento()

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim bolComplemento As Boolean = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Complemento")
        Dim ComplementoTexto As String = ""

        If bolComplemento = False Then
            MessageBox.Show("Este producto no contiene complementos!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim frm As New frmVentaComplemento
        frm.IDProducto = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")

        FGMostrarFormulario(Me.ParentForm, frm, "Complemento", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm.Procesado = True Then
            ComplementoTexto = frm.Complemento
        End If

        Cantidad = 1
        IDProducto = frm.IDProducto
        Precio = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Precio")

        RaiseEvent ProductoSeleccionado(IDProducto, Cantidad, Precio, 0, 0, dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Kilo"), OcxMascotas1.IDMascota, ComplementoTexto, 0)

    End Sub

    ''' <summary>
    ''' Enter in the quantity box loads the pending barcode product, but only when the quantity is
    ''' positive.
    ''' </summary>
    Private Sub txtCantidad_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCantidad.KeyUp
        If e.KeyCode = Keys.Enter Then
            If txtCantidad.Value <= 0 Then
                Exit Sub
            End If
            CargarProducto()
        End If
    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        ActualizarListaProducto()
    End Sub

    Private Sub txtBusqueda_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtBusqueda.KeyDown
    End Sub

    ''' <summary>
    ''' Enter runs a database search only in online mode. The Down arrow moves focus to the grid so
    ''' the results can be browsed with the keyboard.
    ''' </summary>
    Private Sub txtBusqueda_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtBusqueda.KeyUp
        If e.KeyCode = Keys.Enter And BusquedaProductoEnLinea = True Then
            Listar()
        End If

        If e.KeyCode = Keys.Down Then
            dgvProducto.Focus()
        End If

    End Sub

    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        SeleccionarEnLista()
    End Sub

    ''' <summary>
    ''' Enter adds the focused product. Numpad + forces the quantity prompt. Numpad * opens the
    ''' price override.
    ''' </summary>
    Private Sub dgvProducto_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgvProducto.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                SeleccionarEnLista()
            Case Keys.Add
                SeleccionarEnLista(True, False)
            Case Keys.Multiply
                EstablecerPrecio()
        End Select

    End Sub

    Private Sub btnSeleccionar_Click(sender As System.Object, e As System.EventArgs) Handles btnSeleccionar.Click
        SeleccionarEnLista()
    End Sub

    Private Sub btnCantidad_Click(sender As System.Object, e As System.EventArgs) Handles btnCantidad.Click
        SeleccionarEnLista(True, False)
    End Sub

    ''' <summary>
    ''' A favorites pick is sent with the row's ID, Precio and Kilo, plus the selected pet.
    ''' </summary>
    Private Sub OcxProductos1_ProductoSeleccionado(vProducto As System.Data.DataRow, vCantidad As Decimal) Handles OcxProductos1.ProductoSeleccionado
        RaiseEvent ProductoSeleccionado(vProducto("ID"), vCantidad, vProducto("Precio"), 0, 0, vProducto("Kilo"), OcxMascotas1.IDMascota, "", 0)
    End Sub

    Private Sub btnFavoritos_Click(sender As System.Object, e As System.EventArgs) Handles btnFavoritos.Click
        Listar(Operacion:="FAVORITOS")
    End Sub

    Private Sub btnMasVEndidos_Click(sender As System.Object, e As System.EventArgs) Handles btnMasVEndidos.Click
        Listar(Operacion:="MAS VENDIDOS")
    End Sub

    ''' <summary>
    ''' Decides when a scanned product is loaded. Kilo products load at once. With ActivarCantidad,
    ''' any preset quantity above 0 is filled in and focus moves to the box, so Enter
    ''' (txtCantidad_KeyUp) confirms. Otherwise automatic mode loads at once and manual mode waits
    ''' for Enter in the quantity box.
    ''' </summary>
    Private Sub OcxCodigoBarra1_ProductoSeleccionado(IDProducto As Integer) Handles OcxCodigoBarra1.ProductoSeleccionado

        If OcxCodigoBarra1.ProductoKilo = False Then

            'Cantidad establecida
            If OcxCodigoBarra1.ActivarCantidad = True Then

                If OcxCodigoBarra1.CantidadEstablecida > 0 Then
                    txtCantidad.EditValue = OcxCodigoBarra1.CantidadEstablecida
                End If

                txtCantidad.Focus()
                txtCantidad.SelectAll()

            Else

                'No hay cantidad en espera, vemos el modo manual
                If chkAutomatico.IsOn = True Then
                    CargarProducto()
                Else
                    txtCantidad.Focus()
                    txtCantidad.SelectAll()
                End If
            End If

        Else
            CargarProducto()
        End If

    End Sub

    Private Sub CambiarPrecioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CambiarPrecioToolStripMenuItem.Click
        EstablecerPrecio()
    End Sub

    ''' <summary>
    ''' IDListaPrecio is copied only at load time. Later changes through the property setter reach
    ''' OcxCodigoBarra1 but not OcxProductos1.
    ''' </summary>
    Private Sub OcxProductos1_Load(sender As System.Object, e As System.EventArgs) Handles OcxProductos1.Load
        OcxProductos1.IDListaPrecio = Me.IDListaPrecio
        OcxProductos1.StartFavoritos()
    End Sub

    Private Sub StockToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StockToolStripMenuItem.Click
        VizualizarStock()
    End Sub

    Private Sub btnStock_Click(sender As System.Object, e As System.EventArgs) Handles btnStock.Click
        VizualizarStock()
    End Sub

    ''' <summary>
    ''' Any quantity of 0 or less is replaced with 1. For example, typing 0 shows 1.
    ''' </summary>
    Private Sub txtCantidad_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCantidad.EditValueChanged

        If txtCantidad.Value <= 0 Then
            txtCantidad.Value = 1
            Exit Sub
        End If

    End Sub

    Private Sub ocxTicketProducto_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub AplicarDescuentoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AplicarDescuentoToolStripMenuItem.Click
        EstablecerDescuento()
    End Sub

    Private Sub OcxMesas1_MesaLiberar(IDMesa As Integer, IDTransaccionTicket As Integer) Handles OcxMesas1.MesaLiberar
        RaiseEvent MesaLiberar(IDMesa, IDTransaccionTicket)
    End Sub

    Private Sub OcxMesas1_MesasCambiadas() Handles OcxMesas1.MesasCambiadas
        RaiseEvent MesasCambiadas()
    End Sub

    Private Sub OcxMesas1_MesaSeleccionada(IDMesa As Integer, Ticket As Integer) Handles OcxMesas1.MesaSeleccionada
        RaiseEvent MesaSeleccionada(IDMesa, Ticket)
    End Sub

    Private Sub AsignarPersonalToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AsignarPersonalToolStripMenuItem.Click
        AsignarPersonal()
    End Sub

    Private Sub CantidadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CantidadToolStripMenuItem.Click
        EstablecerCantidad()
    End Sub

    ''' <summary>
    ''' In offline mode every change filters the cache with the trimmed text. Listar2 ignores text
    ''' shorter than 2 characters.
    ''' </summary>
    Private Sub txtBusqueda_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBusqueda.TextChanged

        'Si está habilitado la busqueda en linea, omitimos
        If BusquedaProductoEnLinea = True Then
            Exit Sub
        End If

        Listar2(txtBusqueda.Text.Trim)

    End Sub

    Private Sub ComplementoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComplementoToolStripMenuItem.Click
        Complemento()
    End Sub

    Private Sub dgvProducto_CustomDrawCell(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles dgvProducto.CustomDrawCell
    End Sub


    ''' <summary>
    ''' The child control supplies the price. Kilo is sent as False no matter what the product is.
    ''' </summary>
    Private Sub OcxProductos1_ProductoSeleccionadoPrecio(vIDProducto As Integer, vCantidad As Decimal, vPrecio As Decimal) Handles OcxProductos1.ProductoSeleccionadoPrecio
        RaiseEvent ProductoSeleccionado(vIDProducto, vCantidad, vPrecio, 0, 0, False, OcxMascotas1.IDMascota, "", 0)
    End Sub

    Private Sub OcxMascotas1_Load(sender As System.Object, e As System.EventArgs) Handles OcxMascotas1.Load
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ListarKDS()
    End Sub

    ''' <summary>
    ''' The KDS list is reloaded each time its tab is selected, as well as from the menu item above.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(sender As System.Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        If e.Page Is xtpKDS Then
            ListarKDS()
        End If
    End Sub

    ''' <summary>
    ''' Colors each KDS row by the display text of its Estado column. Negative handles, which are
    ''' not data rows, are skipped. Any other status keeps the default look.
    ''' </summary>
    Private Sub dgvKDS_RowStyle(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvKDS.RowStyle
        Dim View As GridView = DirectCast(sender, GridView)

        If e.RowHandle < 0 Then
            Exit Sub
        End If

        Dim Valor As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Estado"))

        Select Case Valor
            Case "VISTO"
                e.Appearance.BackColor = Color.LightYellow
            Case "NUEVO"
                e.Appearance.BackColor = Color.Red
            Case "EN PROCESO"
                e.Appearance.BackColor = Color.Orange
            Case "TERMINADO"
                e.Appearance.BackColor = Color.CadetBlue
            Case "ENTREGADO"
                e.Appearance.BackColor = Color.ForestGreen
        End Select

    End Sub

End Class
