' Serves as a tile menu that opens the application's data-maintenance and operations forms. On
' load, Inicializar shows or hides the restaurant-only and spa-only tiles based on the global
' license type. A click on any tile in TileControl1 passes the tile's caption to Seleccion, which
' calls the matching helper. Each helper builds a new form and hands it to FGMostrarFormulario
' with this form as owner. A few tiles have their own ItemClick handlers instead. Documentos and
' Compras are the only helpers that do more than open a form: they branch on the search result and
' on the purchase configuration.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Public Class frmDatos
    ''' <summary>
    ''' Used only by Documentos, to run the scalar query that finds the sale linked to a ticket.
    ''' </summary>
    Dim CSistema As New CSistema
    Public Property DesdePrincipal As Boolean = True


    ''' <summary>
    ''' Sets tile visibility from vgLicenciaTipo. A license value with no case here leaves the five
    ''' tiles as the designer set them.
    ''' </summary>
    Sub Inicializar()
        Select Case vgLicenciaTipo

            Case ENUMLicenciaTipo.ESTANDAR
                ComportamientoEstandar()

            Case ENUMLicenciaTipo.RESTAURANTE
                ComportamientoRetaurant()

            Case ENUMLicenciaTipo.SPA
                ComportamientoSpa()

        End Select

    End Sub

    ''' <summary>
    ''' The standard license hides all five optional tiles, so only the common maintenance options
    ''' remain.
    ''' </summary>
    Sub ComportamientoEstandar()
        btnSalon.Visible = False
        btnMesa.Visible = False
        btnGuarnicion.Visible = False
        btnComplemento.Visible = False
        btnMascota.Visible = False
    End Sub

    ''' <summary>
    ''' Restaurant mode shows the salon, table, side-dish and complement tiles and hides the pet
    ''' tile.
    ''' </summary>
    Sub ComportamientoRetaurant()
        btnSalon.Visible = True
        btnMesa.Visible = True
        btnGuarnicion.Visible = True
        btnComplemento.Visible = True
        btnMascota.Visible = False
    End Sub

    ''' <summary>
    ''' Spa mode is the reverse of restaurant mode: only the pet tile is shown among the five.
    ''' </summary>
    Sub ComportamientoSpa()
        btnSalon.Visible = False
        btnMesa.Visible = False
        btnGuarnicion.Visible = False
        btnComplemento.Visible = False
        btnMascota.Visible = True
    End Sub

    ''' <summary>
    ''' Dispatches on the exact caption of the clicked tile, so renaming a tile's text in the
    ''' designer stops its form from opening unless the matching Case string is changed as well. A
    ''' caption with no matching case does nothing.
    ''' </summary>
    Sub Seleccion(Item As String)

        Select Case Item
            Case "Cliente"
                Cliente()
            Case "Mascotas"
                Mascotas()
            Case "Tipo de Cliente"
                TipoCliente()
            Case "Vendedor"
                Vendedor()
            Case "Lista de Precio"
                ListaPrecio()
            Case "Producto"
                Producto()
            Case "Precios"
                ProductoListaPrecio()
            Case "Clasif. 1"
                Clasificacion1()
            Case "Clasif. 2"
                Clasificacion2()
            Case "Clasif. 3"
                Clasificacion3()
            Case "Existencia Minima"
                ExistenciaMinima()
            Case "Compra"
                Compras()
            Case "Punto de Expedicion"
                PuntoExpedicion()
            Case "Movimiento Stock"
                MovimientoStock()
            Case "Proveedor"
                Proveedores()
            Case "Tipo Comprobante"
                TipoComprobante()
            Case "Nota de Credito Proveedor"
                NotaCreditoProveedor()
            Case "Controlar Existencia"
                ControlarExistencia()
            Case "Documentos"
                Documentos()
            Case "Administrar Cajas"
                AdministrarCajas()
            Case "Salones"
                Salon()
            Case "Mesas"
                Mesas()
            Case "Pago"
                Pagos()
            Case "Bancos"
                Bancos()
            Case "Cuentas Bancarias"
                CuentasBancarias()
            Case "Gasto"
                Gasto()
            Case "Delivery"
                Delivery()
            Case "Personales"
                Personales()
            Case "Complementos"
                Complementos()
            Case "Guarnicion"
                Guarnicion()
            Case "Importar por Codigo de Barra"
                ImportarProductoCodigoBarra()
            Case "Documentos Electronicos"
                DocumentosElectronicos()
            Case "Nota de Credito"
                NotaCredito()
            Case "Inventario"
                Inventario()
            Case "Terminal"
                Terminal()
            Case "Asignacion de Clasif."
                AsignacionClasificacion()
        End Select

    End Sub

    ''' <summary>
    ''' Opens the cash-close administration form. All four flags passed to FGMostrarFormulario are
    ''' True, unlike most helpers here.
    ''' </summary>
    Sub AdministrarCajas()

        Dim frm As New frmAdministrarCierre
        FGMostrarFormulario(Me, frm, "Administrar Cierre", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub

    ''' <summary>
    ''' Lets the user pick a document and then opens the matching detail view. It reads
    ''' frm.Procesado right after the display call, so it relies on that call returning only after
    ''' the user has finished with the search form.
    ''' </summary>
    Sub Documentos()

        Dim frm As New frmBuscarComprobante
        FGMostrarFormulario(Me, frm, "Comprobante", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, False)

        ' Nothing is opened if the search form reports it did not process a selection.
        If frm.Procesado = False Then
            Exit Sub
        End If

        ' Both the transaction id and the state come from whichever row is focused in the search
        ' grid.
        Dim IDTransaccion As Integer = frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "IDTransaccion")

        ' A ticket marked "Facturado" has an invoice behind it, so the invoice form is shown. Any
        ' other state is shown as a registered payment using the ticket's own transaction id.
        If frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "Estado") = "Facturado" Then
            Dim frmT As New frmTicketFactura
            ' Maps the ticket transaction to its sale transaction through the Ticket table, scoped
            ' to the current entity vgIDEntidad. For example, ticket 57 under entity 3 yields that
            ' row's IDTransaccionVenta.
            frmT.IDTransaccion = CSistema.ExecuteScalar("Select IDTransaccionVenta from Ticket where IDEntidad=" & vgIDEntidad & " And idtransaccion = " & IDTransaccion, "", 10, True, True)
            FGMostrarFormulario(Me, frmT, "Factura", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        Else
            Dim frmT As New frmPagoRegistrado
            frmT.IDTransaccion = IDTransaccion
            FGMostrarFormulario(Me, frmT, "Pago Registrado", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        End If

    End Sub

    Sub ControlarExistencia()

        Dim frm As New frmControlExistencia
        FGMostrarFormulario(Me, frm, "Controlar Existencia", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' The client picker is opened with Administrador set to True before it is shown, so the flag
    ''' is in place when the form loads.
    ''' </summary>
    Sub Cliente()

        Dim frm As New frmClienteSeleccionar
        frm.Administrador = True
        FGMostrarFormulario(Me, frm, "Clientes", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, False)

    End Sub

    ''' <summary>
    ''' Opens the pet picker, which is reachable only while the spa license shows its tile.
    ''' </summary>
    Sub Mascotas()

        Dim frm As New frmMascotaSeleccionar
        FGMostrarFormulario(Me, frm, "Mascotas", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, False)

    End Sub

    Sub ExistenciaMinima()

        Dim frm As New frmExistenciaMinima
        FGMostrarFormulario(Me, frm, "Existencia", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub ListaPrecio()

        Dim frm As New frmListPrecio
        FGMostrarFormulario(Me, frm, "Listas de Precios", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub TipoCliente()

        Dim frm As New frmTipoCliente
        FGMostrarFormulario(Me, frm, "Tipos de Clientes", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Vendedor()

        Dim frm As New frmVendedor
        FGMostrarFormulario(Me, frm, "Vendedores", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Personales()

        Dim frm As New frmPersonal
        FGMostrarFormulario(Me, frm, "Personales", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Complementos()

        Dim frm As New frmComplemento
        FGMostrarFormulario(Me, frm, "Complementos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Guarnicion()

        Dim frm As New frmGuarnicion
        FGMostrarFormulario(Me, frm, "Guarnicion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Terminal()

        Dim frm As New frmTerminal
        FGMostrarFormulario(Me, frm, "Terminales", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' Like Cliente, the product picker gets Administrador = True before it is displayed.
    ''' </summary>
    Sub Producto()

        Dim frm As New frmProductoSeleccionar
        frm.Administrador = True
        FGMostrarFormulario(Me, frm, "Productos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, False)

    End Sub

    Sub NotaCreditoProveedor()

        Dim frm As New frmNotaCreditoProveedor
        FGMostrarFormulario(Me, frm, "Nota de Credito Proveedor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub


    ''' <summary>
    ''' Opens product-by-price-list maintenance, reached through the "Precios" tile.
    ''' </summary>
    Sub ProductoListaPrecio()

        Dim frm As New frmProductoListaPrecio
        FGMostrarFormulario(Me, frm, "Precios", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Clasificacion1()

        Dim frm As New frmClasificacion1
        FGMostrarFormulario(Me, frm, "Clasificacion 1", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Clasificacion2()

        Dim frm As New frmClasificacion2
        FGMostrarFormulario(Me, frm, "Clasificacion 2", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Clasificacion3()

        Dim frm As New frmClasificacion3
        FGMostrarFormulario(Me, frm, "Clasificacion 3", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub PuntoExpedicion()

        Dim frm As New frmPuntoExpedicion
        FGMostrarFormulario(Me, frm, "Punto de Expedicion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' Chooses among three purchase forms based on the CompraGestionPrecio setting and the Shift
    ''' key.
    ''' </summary>
    Sub Compras()

        ' A database null is replaced with False inside the shared vgConfiguracionesTPV, so the
        ' comparison below never sees DBNull. The replacement persists for later readers of that
        ' setting.
        If IsDBNull(vgConfiguracionesTPV("CompraGestionPrecio")) = True Then
            vgConfiguracionesTPV("CompraGestionPrecio") = False
        End If

        ' With the setting True, holding Shift while clicking opens frmCompra3 and a plain click
        ' opens frmCompra2. With the setting False, frmCompra opens whatever keys are held. For
        ' example, setting True and Shift down gives frmCompra3.
        If vgConfiguracionesTPV("CompraGestionPrecio") = True Then
            ' Shift is read at the moment the tile handler runs, so it must be held during the
            ' click.
            If My.Computer.Keyboard.ShiftKeyDown = True Then
                Dim frmP As New frmCompra3
                FGMostrarFormulario(Me, frmP, "Compra", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)
                ' Exits here so frmCompra2 is not opened as well after frmCompra3.
                Exit Sub
            End If
            Dim frm As New frmCompra2
            FGMostrarFormulario(Me, frm, "Compra", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

        Else
            Dim frm As New frmCompra
            FGMostrarFormulario(Me, frm, "Compra", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)
        End If


    End Sub

    Sub MovimientoStock()

        Dim frm As New frmMovimientoStock
        FGMostrarFormulario(Me, frm, "Movimiento Stock", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub

    ''' <summary>
    ''' Opens the supplier picker with the same flag pattern as the client and product pickers.
    ''' </summary>
    Sub Proveedores()

        Dim frm As New frmProveedorSeleccionar
        FGMostrarFormulario(Me, frm, "Proveedor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, False)

    End Sub
    Sub TipoComprobante()

        Dim frm As New frmTipoComprobante
        FGMostrarFormulario(Me, frm, "Tipo Comprobante", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' Salon and Mesas back the tiles that only the restaurant license makes visible.
    ''' </summary>
    Sub Salon()

        Dim frm As New frmSalon
        FGMostrarFormulario(Me, frm, "Salones", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Mesas()

        Dim frm As New frmMesa
        FGMostrarFormulario(Me, frm, "Mesas", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' The "Pago" tile opens the payment-order form, not a plain payment list.
    ''' </summary>
    Sub Pagos()

        Dim frm As New frmOrdenPago
        FGMostrarFormulario(Me, frm, "Orden de Pago", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub

    Sub Bancos()

        Dim frm As New frmBanco
        FGMostrarFormulario(Me, frm, "Bancos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub CuentasBancarias()

        Dim frm As New frmCuentaBancaria
        FGMostrarFormulario(Me, frm, "Cuentas Bancarias", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Gasto()

        Dim frm As New frmGasto
        FGMostrarFormulario(Me, frm, "Gasto", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub Delivery()

        Dim frm As New frmDelivery
        FGMostrarFormulario(Me, frm, "Delivery", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' The "Importar por Codigo de Barra" tile opens the automatic product-loading form.
    ''' </summary>
    Sub ImportarProductoCodigoBarra()

        Dim frm As New frmProductoCargaAutomatica
        FGMostrarFormulario(Me, frm, "Producto", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Sub DocumentosElectronicos()

        Dim frm As New frmFacturacionElectronica
        FGMostrarFormulario(Me, frm, "Documentos Electronicos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' Sets AbrirDesdeCaja to True before showing the credit-note form, even though it is opened
    ''' from this menu.
    ''' </summary>
    Sub NotaCredito()

        Dim frm As New frmNotaCredito
        frm.AbrirDesdeCaja = True
        FGMostrarFormulario(Me, frm, "Nota de Credito", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' The "Inventario" tile opens frmInventario2.
    ''' </summary>
    Sub Inventario()

        Dim frm As New frmInventario2
        FGMostrarFormulario(Me, frm, "Inventario", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub

    ''' <summary>
    ''' The "Asignacion de Clasif." tile opens the product-classification assignment form.
    ''' </summary>
    Sub AsignacionClasificacion()

        Dim frm As New frmClasificacionesProducto
        FGMostrarFormulario(Me, frm, "Asignacion de Productos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub


    ''' <summary>
    ''' Closing only this menu form; any forms already opened from it are left to
    ''' FGMostrarFormulario's handling.
    ''' </summary>
    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Every tile in TileControl1 goes through this handler, and the tile's visible text is the key
    ''' Seleccion matches on.
    ''' </summary>
    Private Sub TileControl1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl1.ItemClick
        Seleccion(e.Item.Text)

    End Sub

    ''' <summary>
    ''' Branch, warehouse, user, profile and profile-access tiles open their forms through their own
    ''' ItemClick handlers rather than through Seleccion.
    ''' </summary>
    Private Sub btnSucursal_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnSucursal.ItemClick
        Dim frm As New frmSucursal
        FGMostrarFormulario(Me, frm, "Sucursales", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
    End Sub

    Private Sub btnDeposito_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnDeposito.ItemClick
        Dim frm As New frmDeposito
        FGMostrarFormulario(Me, frm, "Depósitos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
    End Sub

    Private Sub btnUsuario_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnUsuario.ItemClick
        Dim frm As New frmUsuario
        FGMostrarFormulario(Me, frm, "Usuarios", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
    End Sub

    Private Sub btnAccesoPerfil_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnAccesoPerfil.ItemClick
        Dim frm As New frmAccesoPerfil
        FGMostrarFormulario(Me, frm, "Acceso Perfiles", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
    End Sub

    Private Sub btnPerfil_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnPerfil.ItemClick
        Dim frm As New frmPerfil
        FGMostrarFormulario(Me, frm, "Perfiles", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
    End Sub


    ''' <summary>
    ''' Applies license-based visibility on load, so the tiles are already correct when the menu
    ''' first appears.
    ''' </summary>
    Private Sub frmDatos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
End Class
