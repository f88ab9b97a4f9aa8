''' <summary>
''' Cada trabajo de 003 sobre los archivos que escribe 002 (Datos: cinco productos, el ticket 1 cobrado
''' con una linea de GASEOSA COLA x 2), tal como la pantalla los une: botones, menus y teclas.
''' </summary>
Public Class TicketTests
    Implements IDisposable

    ''' <summary>
    ''' These barcodes match products in the data the tests start from. The checks tie Agua to "AGUA
    ''' MINERAL 500 ML" at 4000 and Arroz to 9500, and the 18000 total puts Gaseosa at 7000.
    ''' </summary>
    Private Const Agua As String = "7840001000028"
    Private Const Gaseosa As String = "7840001000011"
    Private Const Arroz As String = "7840001000042"

    ''' <summary>
    ''' xUnit builds a new instance for every test, so Preparar runs before each test and Dispose
    ''' after it, and each test starts from the same files.
    ''' </summary>
    Public Sub New()
        Preparar()
    End Sub

    ''' <summary>
    ''' Forms are closed before Carpeta is deleted recursively, so nothing a test wrote carries over
    ''' to the next one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        Directory.Delete(Carpeta, True)
    End Sub

    ''' <summary>
    ''' Simulates a scan: the code goes into txtCodigo and Enter is sent, which is the key on which
    ''' the form handles it.
    ''' </summary>
    Private Sub Escanear(ByVal frm As frmPrincipal, ByVal Codigo As String)
        frm.txtCodigo.EditValue = Codigo
        Tecla(frm.txtCodigo, Keys.Enter)
    End Sub

    ''' <summary>
    ''' Reads the stored DetalleTicket rows for the ticket number shown in txtTicket, so checks see
    ''' the table order rather than the grid order. The number is placed inside a quoted filter
    ''' expression.
    ''' </summary>
    Private Function Lineas(ByVal frm As frmPrincipal) As DataRow()
        Return frm.DS.Tables("DetalleTicket").Select("Numero='" & frm.txtTicket.EditValue & "'")
    End Function

    ''' <summary>
    ''' Reads the grid by visible row index instead, so the result depends on the grid's row order.
    ''' </summary>
    Private Function Cantidad(ByVal frm As frmPrincipal, ByVal Fila As Integer) As Decimal
        Return frm.dgvDetalle.GetRowCellValue(Fila, "Cantidad")
    End Function

    <Fact>
    Public Sub AlIniciarListaLosProductosYAbreUnTicketNuevo()
        ' Ticket 1 is the charged one in the starting data, so opening shows a new ticket 2 as
        ' PENDIENTE, with no messages.
        Dim frm = Abrir()
        Assert.Equal(5, frm.dgvProducto.RowCount)
        Assert.Equal("AGUA MINERAL 500 ML", frm.dgvProducto.GetRowCellValue(0, "Descripcion"))
        Assert.Equal(4000D, CDec(frm.dgvProducto.GetRowCellValue(0, "Precio")))
        Assert.Equal(2, frm.txtTicket.EditValue)
        Assert.Equal("PENDIENTE", frm.txtEstado.Text)
        Assert.Empty(Mensajes)
    End Sub

    <Fact>
    Public Sub SinRutaAvisaYPideLaCarpeta()
        ' Blanks the ini PATH. Responder answers the folder prompt with Carpeta, and the test
        ' expects one message naming DS.XML, the folder written back to the ini, and the five
        ' products loaded.
        Call New CArchivoInicio().IniWrite("CONFIG", "PATH", "")
        Responder = Sub(f) ElegirCarpeta(f, Carpeta)
        Dim frm = Abrir()
        Assert.Contains("DS.XML", Mensajes.Single)
        Assert.Equal(Carpeta, New CArchivoInicio().IniGet("CONFIG", "PATH", ""))
        Assert.Equal(5, frm.dgvProducto.RowCount)
    End Sub

    <Fact>
    Public Sub ActualizarVuelveALeerLosArchivos()
        Dim frm = Abrir()
        ' Removes the first product from Producto.XML on disk while the form is open. The grid
        ' only drops from 5 to 4 rows after btnActualizar.
        Dim ds As New DataSet
        ds.ReadXml(Path.Combine(Carpeta, "Producto.XML"))
        ds.Tables(0).Rows.RemoveAt(0)
        ds.Tables(0).WriteXml(Path.Combine(Carpeta, "Producto.XML"))
        frm.btnActualizar.PerformClick()
        Assert.Equal(4, frm.dgvProducto.RowCount)
    End Sub

    <Fact>
    Public Sub VendeDosProductosPorCodigoDeBarrasYJuntaLasLineasDelMismoPrecio()
        Dim frm = Abrir()
        ' Worked example: Agua (4000) plus Gaseosa scanned twice gives 2 grid rows, because
        ' Gaseosa merges into one line of quantity 2, for a total of 4000 + 2 x 7000 = 18000.
        ' "0000" matches nothing and gives one message.
        Escanear(frm, Agua)
        Escanear(frm, Gaseosa)
        Escanear(frm, Gaseosa)
        Assert.Equal(2, frm.dgvDetalle.RowCount)
        Assert.Equal(2D, Cantidad(frm, 1))
        Assert.Equal(18000D, Lineas(frm).Sum(Function(f) CDec(f("Total"))))
        Escanear(frm, "0000")
        Assert.Equal("No se encontro el producto!", Mensajes.Single)
    End Sub

    <Fact>
    Public Sub CargaManualConCodigoCantidadYPrecio()
        Dim frm = Abrir()
        ' A leading "+" loads the product for manual entry instead of adding it. The price 9500 is
        ' proposed, quantity 2 and price 9000 are each confirmed with Enter, and one line of 2 x
        ' 9000 = 18000 results.
        Escanear(frm, "+" & Arroz)
        Assert.Equal(9500D, CDec(frm.txtPrecioUnitario.EditValue))
        frm.txtCantidad.EditValue = 2
        Tecla(frm.txtCantidad, Keys.Enter)
        frm.txtPrecioUnitario.EditValue = 9000
        Tecla(frm.txtPrecioUnitario, Keys.Enter)
        Dim Linea = Lineas(frm).Single
        Assert.Equal("ARROZ 1 KG", Linea("Producto"))
        Assert.Equal(18000D, CDec(Linea("Total")))
    End Sub

    <Fact>
    Public Sub BuscaEnLaListaYAgregaConEnterOConCantidad()
        Dim frm = Abrir()
        ' The search words match out of order. Enter adds the single result once, and the Cantidad
        ' menu answered with 3 brings that same line to 4 rather than adding a second line.
        frm.txtBusqueda.EditValue = "mineral agua"
        Assert.Equal(1, frm.dgvProducto.RowCount)
        Tecla(frm.txtBusqueda, Keys.Enter)
        Responder = Sub(f)
                        CType(f, frmCantidad).txtCantidad.EditValue = 3
                        CType(f, frmCantidad).btnAceptar.PerformClick()
                    End Sub
        frm.CantidadToolStripMenuItem.PerformClick()
        Assert.Equal(4D, CDec(Lineas(frm).Single()("Cantidad")))
    End Sub

    <Fact>
    Public Sub SumaRestaYEliminaLaLineaEnfocada()
        Dim frm = Abrir()
        Escanear(frm, Agua)
        Escanear(frm, Gaseosa)
        ' Plus raises Gaseosa in grid row 1 from 1 to 2. Minus twice ends at 1, not 0, so minus
        ' does not take a line below 1.
        frm.btnDetalleMas.PerformClick()
        Assert.Equal(2D, Cantidad(frm, 1))
        frm.btnDetalleMenos.PerformClick()
        frm.btnDetalleMenos.PerformClick()
        Assert.Equal(1D, Cantidad(frm, 1))
        ' The focused line is the one that is not first in the table, which a line found by a
        ' repeated ID would not be.
        Dim Primera As String = Lineas(frm)(0)("Producto")
        frm.dgvDetalle.FocusedRowHandle = If(frm.dgvDetalle.GetRowCellValue(0, "Producto") = Primera, 1, 0)
        frm.btnDetalleEliminar.PerformClick()
        Assert.Equal(Primera, Lineas(frm).Single()("Producto"))
        ' Ticket 1 is charged: plus and minus leave its line as it is.
        frm.btnTicketAnterior.PerformClick()
        frm.btnDetalleMas.PerformClick()
        Assert.Equal(2D, Cantidad(frm, 0))
        frm.btnDetalleMenos.PerformClick()
        Assert.Equal(2D, Cantidad(frm, 0))
        ' Two messages are expected, one for the plus and one for the minus on the charged ticket.
        Assert.Equal(2, Mensajes.Where(Function(m) m = "El ticket no esta habilitado para su edicion!").Count)
    End Sub

    <Fact>
    Public Sub NuevoReabreElUltimoTicketVacio()
        Dim frm = Abrir()
        ' While ticket 2 is still empty, Nuevo stays on 2. Only after a line is added does Nuevo
        ' move to 3, which starts with no lines.
        frm.btnTicketNuevo.PerformClick()
        Assert.Equal(2, frm.txtTicket.EditValue)
        Escanear(frm, Agua)
        frm.btnTicketNuevo.PerformClick()
        Assert.Equal(3, frm.txtTicket.EditValue)
        Assert.Empty(Lineas(frm))
    End Sub

    <Fact>
    Public Sub NavegaEntreLosTickets()
        Dim frm = Abrir()
        ' Anterior stops at ticket 1 and does not go lower. Siguiente and Ultimo both return to
        ' the pending ticket 2.
        frm.btnTicketAnterior.PerformClick()
        Assert.Equal(1, frm.txtTicket.EditValue)
        Assert.Equal("COBRADO", frm.txtEstado.Text)
        Assert.Equal(2D, Cantidad(frm, 0))
        frm.btnTicketAnterior.PerformClick()
        Assert.Equal(1, frm.txtTicket.EditValue)
        frm.btnTicketSiguiente.PerformClick()
        Assert.Equal(2, frm.txtTicket.EditValue)
        frm.btnTicketAnterior.PerformClick()
        frm.btnTicketUltimo.PerformClick()
        Assert.Equal(2, frm.txtTicket.EditValue)
        Assert.Equal("PENDIENTE", frm.txtEstado.Text)
    End Sub

    <Fact>
    Public Sub CobrarCierraElTicketYAbreOtro()
        Dim frm = Abrir()
        ' Charging an empty ticket only warns. With one line, charging opens ticket 3. Back on the
        ' charged ticket 2, a scan is refused and the quantity stays 1.
        frm.btnCobrar.PerformClick()
        Assert.Equal("El ticket no tiene ningun detalle a cobrar!", Mensajes.Single)
        Escanear(frm, Agua)
        frm.btnCobrar.PerformClick()
        Assert.Equal(3, frm.txtTicket.EditValue)
        frm.btnTicketAnterior.PerformClick()
        Assert.Equal("COBRADO", frm.txtEstado.Text)
        Escanear(frm, Agua)
        Assert.Equal("El ticket no esta habilitado para su edicion!", Mensajes.Last)
        Assert.Equal(1D, Cantidad(frm, 0))
    End Sub

    <Fact>
    Public Sub AnularMarcaElTicketAnulado()
        Dim frm = Abrir()
        Escanear(frm, Agua)
        frm.btnAnular.PerformClick()
        Assert.Equal("ANULADO", frm.txtEstado.Text)
        ' A second Anular on an annulled ticket gives a message instead of changing it.
        frm.btnAnular.PerformClick()
        Assert.Equal("El ticket ya esta anulado!", Mensajes.Last)
    End Sub

    <Fact>
    Public Sub LiberarDevuelveUnTicketCobradoAPendiente()
        Dim frm = Abrir()
        ' Liberar on a pending ticket warns. After charging and going back, Liberar returns the
        ' ticket to PENDIENTE, and a new scan of the same product merges into quantity 2.
        frm.btnLiberar.PerformClick()
        Assert.Equal("El ticket no esta cobrado!", Mensajes.Single)
        Escanear(frm, Agua)
        frm.btnCobrar.PerformClick()
        frm.btnTicketAnterior.PerformClick()
        frm.btnLiberar.PerformClick()
        Assert.Equal("PENDIENTE", frm.txtEstado.Text)
        Escanear(frm, Agua)
        Assert.Equal(2D, Cantidad(frm, 0))
    End Sub

    <Fact>
    Public Sub CambiaLaCantidadYLaObservacionDeLaLinea()
        Dim frm = Abrir()
        Escanear(frm, Agua)
        Escanear(frm, Gaseosa)
        ' Grid row 0 is focused before the dialogs. A quantity of 5 giving 20000 in table row 0
        ' means 5 x 4000, the Agua line. The observation prompt is answered through its only
        ' TextBox and its OK button.
        frm.dgvDetalle.FocusedRowHandle = 0
        Responder = Sub(f)
                        CType(f, frmCantidad).txtCantidad.EditValue = 5
                        CType(f, frmCantidad).btnAceptar.PerformClick()
                    End Sub
        frm.btnDetalleCantidad.PerformClick()
        Assert.Equal(20000D, CDec(Lineas(frm)(0)("Total")))
        Responder = Sub(f)
                        f.Controls.OfType(Of TextBox).Single.Text = "sin hielo"
                        f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                    End Sub
        frm.btnDetalleObservacion.PerformClick()
        Assert.Equal("sin hielo", Lineas(frm)(0)("Observacion"))
    End Sub

    <Fact>
    Public Sub CambiarPrecioVendeElProductoAlPrecioEscrito()
        Dim frm = Abrir()
        Escanear(frm, Arroz)
        ' Product grid row 1 is expected to be Arroz, whose 9500 the menu loads. Adding it at 8000
        ' gives a second line instead of merging, because the prices differ.
        frm.dgvProducto.FocusedRowHandle = 1
        frm.CambiarPrecioToolStripMenuItem.PerformClick()
        Assert.Equal(9500D, CDec(frm.txtPrecioUnitario.EditValue))
        frm.txtPrecioUnitario.EditValue = 8000
        frm.btnAgregarProducto.PerformClick()
        Assert.Equal({9500D, 8000D}, Lineas(frm).Select(Function(f) CDec(f("PrecioUnitario"))))
    End Sub

    <Fact>
    Public Sub AlCerrarGuardaLosTicketsYAlVolverLosMuestra()
        Dim frm = Abrir()
        Escanear(frm, Agua)
        ' SimpleButton6 closes the form. Reopening shows ticket 3, which means ticket 2 with its
        ' Agua line was saved and kept PENDIENTE.
        frm.SimpleButton6.PerformClick()
        Assert.True(frm.IsDisposed)
        frm = Abrir()
        Assert.Equal(3, frm.txtTicket.EditValue)
        frm.btnTicketAnterior.PerformClick()
        Assert.Equal("AGUA MINERAL 500 ML", Lineas(frm).Single()("Producto"))
        Assert.Equal("PENDIENTE", frm.txtEstado.Text)
    End Sub

End Class
