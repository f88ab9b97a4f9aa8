' Checks the reports of frmReporte against the database. Abrir opens frmReporte, picks a report by
' its panel's type name and returns the visible panel. The test sets the period with Periodo,
' refreshes or changes a filter, and compares row counts and column sums, taken with Suma, with
' the same query run through EnPeriodo. Dia, read once in the constructor, is the day the
' demonstration data starts, so each period runs from it to today. Tests that add or change rows
' undo them in Finally.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Los reportes de frmReporte sobre los datos de demostracion: cada panel se abre desde la lista como
''' lo hace el usuario, se filtra por el periodo de los datos y lo que lista se compara con la base.
''' </summary>
Public Class ReporteTests
    Implements IDisposable

    ''' <summary>El dia de los datos de demostracion (su caja, compras y ventas).</summary>
    Private ReadOnly Dia As Date

    Public Sub New()
        Preparar()
        IniciarSesion()
        ' The opening of register 1; Date drops the time, so a period starting at Dia covers that
        ' whole day.
        Dia = CDate(Valor("Select Apertura From Caja Where IDEntidad=1 And Numero=1")).Date
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
    End Sub

    ''' <summary>Abre frmReporte y elige en su lista el reporte de ese panel.</summary>
    Friend Shared Function Abrir(Of T As Control)() As T
        Dim frm As New frmReporte
        frm.Show()
        Dim Lista = frm.dgvReporte
        ' First throws if no row names the panel's type, e.g. Abrir(Of ocxReporteFormaPago) looks
        ' for the row whose Reporte is "ocxReporteFormaPago".
        Dim Fila = Enumerable.Range(0, Lista.RowCount).First(Function(i) Lista.GetDataRow(i)("Reporte").ToString = GetType(T).Name)
        ' La primera fila ya tiene el foco al abrir: se elige otra antes, como quien vuelve a ella.
        If Lista.FocusedRowHandle = Fila Then Lista.FocusedRowHandle = Fila + 1
        Lista.FocusedRowHandle = Fila
        ' Lets the form handle the change of focused row before the panel is looked for.
        Application.DoEvents()
        ' Single also throws when no visible panel of that type exists or when more than one does.
        Return frm.pnlReporte.Controls.OfType(Of T).Single(Function(c) c.Visible)
    End Function

    ''' <summary>Desde el dia de los datos hasta hoy.</summary>
    Private Sub Periodo(Desde As DevExpress.XtraEditors.BaseEdit, Hasta As DevExpress.XtraEditors.BaseEdit)
        Desde.EditValue = Dia
        ' Hasta takes the current time, so the grid covers up to now, while EnPeriodo counts up to
        ' the end of today.
        Hasta.EditValue = Now
    End Sub

    ''' <summary>Un valor de la base en el mismo periodo (@D, @H).</summary>
    Private Function EnPeriodo(SQL As String, ParamArray Otros() As SqlParameter) As Decimal
        ' The caller's parameters come first and @D, @H are added after them: @D is Dia and @H is
        ' tomorrow, so "< @H" takes in all of today.
        Return CDec(Valor(SQL, Otros.Concat({New SqlParameter("@D", Dia), New SqlParameter("@H", Today.AddDays(1))}).ToArray))
    End Function

    Private Function BotonDelMes(ParamArray Meses() As DevExpress.XtraEditors.SimpleButton) As DevExpress.XtraEditors.SimpleButton
        ' The buttons are passed from January to December, so a Dia in March picks index 2, the
        ' third button.
        Return Meses(Dia.Month - 1)
    End Function

    Private Function Suma(dgv As GridView, Columna As String) As Decimal
        ' Adds up the column over every row the view lists, so a filter on the grid changes the
        ' total.
        Return Enumerable.Range(0, dgv.RowCount).Sum(Function(i) CDec(dgv.GetRowCellValue(i, Columna)))
    End Function

    <Fact>
    Public Sub VentasPorProductoDeUnaClasificacionConSuGrafico()
        Dim ocx = Abrir(Of ocxReporteVentaProducto)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.rdbProducto.Checked = True
        ' The classification is read from product 4's row rather than fixed.
        Dim IDTipo = Valor("Select IDTipoProducto From Producto Where IDEntidad=1 And ID=4")
        ocx.cbxClasificacion1.EditValue = IDTipo
        ' The same filters as the panel: not voided, that classification, and the half-open range
        ' from Dia to tomorrow.
        Const Base = " From VDetalleVenta Where IDEntidad=1 And Anulado=0 And IDTipoProducto=@T And FechaEmision >= @D And FechaEmision < @H"
        Assert.Equal(EnPeriodo("Select Count(Distinct Producto)" & Base, New SqlParameter("@T", IDTipo)), ocx.dgv.RowCount)
        Assert.Equal(EnPeriodo("Select Sum(TotalDiscriminado)" & Base, New SqlParameter("@T", IDTipo)), Suma(ocx.dgv, "TotalDiscriminado"))
        Assert.Equal(3, ocx.ChartControl1.Series.Count)
        ' Series 1 shows at most five products: with 8 rows it has 5 points, with 3 rows it has 3.
        Assert.Equal(Math.Min(5, ocx.dgv.RowCount), ocx.ChartControl1.Series(1).Points.Count)
    End Sub

    <Fact>
    Public Sub ExtractoDeUnProductoTerminaEnSuExistencia()
        Dim ocx = Abrir(Of ocxReporteExtractoProducto)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.OcxCodigoBarra1.txtCodigo.EditValue = "7840001000042"
        ocx.OcxCodigoBarra1.Buscar()
        ocx.btnActualizar.PerformClick()
        ' The existence over all time, not only the period, is where the last balance must end.
        Dim Existencia = CDec(Valor("Select Sum(Entrada - Salida) From VExtractoMovimientoProductoDetalle Where IDEntidad=1 And IDProducto=4"))
        Assert.Equal("SALDO ANTERIOR", ocx.dgv.GetRowCellValue(0, "Movimiento"))
        ' One row for each movement in the period, plus the SALDO ANTERIOR row on top.
        Assert.Equal(EnPeriodo("Select Count(*) From VExtractoMovimientoProductoDetalle Where IDEntidad=1 And IDProducto=4 And Fecha >= @D And Fecha < @H") + 1, ocx.dgv.RowCount)
        Assert.Equal(Existencia, CDec(ocx.dgv.GetRowCellValue(ocx.dgv.RowCount - 1, "Saldo")))

        ' The summary view must show no message and end at the same balance.
        ocx.rdbResumido.Checked = True
        Assert.Empty(Mensajes)
        Assert.Equal(Existencia, CDec(ocx.dgv.GetRowCellValue(ocx.dgv.RowCount - 1, "Saldo")))
    End Sub

    <Fact>
    Public Sub VentasPorClienteSumanLoFacturado()
        Dim ocx = Abrir(Of ocxReporteProductoCliente)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        Assert.Equal(EnPeriodo("Select Count(Distinct Cliente) From VDetalleVenta Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), ocx.dgv.RowCount)
        ' The Total of each sale must add up to the grid's TotalBruto column.
        Assert.Equal(EnPeriodo("Select Sum(Total) From VVenta Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), Suma(ocx.dgv, "TotalBruto"))
        ' Agrupado por vendedor: una suma por columna en cada grupo; al volver al resumen se puede ordenar.
        ocx.rdbClienteVendedor.Checked = True
        Assert.Equal(7, ocx.dgv.GroupSummary.Count)
        ocx.rdbClienteResumen.Checked = True
        Assert.True(ocx.cbxOrdenado.Visible)
    End Sub

    <Fact>
    Public Sub ExistenciaValorizadaDeUnDeposito()
        Dim ocx = Abrir(Of ocxReporteExistenciaValorizada)()
        ' Deposit 1 is chosen before Actualizar; both the units and the average-cost value must
        ' match the view for that deposit.
        ocx.cbxDeposito.EditValue = 1
        ocx.btnActualizar.PerformClick()
        Assert.Equal(CDec(Valor("Select Sum(Existencia) From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1")), Suma(ocx.dgv, "Existencia"))
        Assert.Equal(CDec(Valor("Select Sum(TotalValorizadoCostoPromedio) From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1")), Suma(ocx.dgv, "TotalValorizadoCostoPromedio"))

        ' Valorizado a precio, por clasificacion y ordenado por su total: cada grupo suma una vez cada columna.
        ocx.chkValorizarAPrecio.Checked = True
        ocx.rdbClasificacion1.Checked = True
        ' No Actualizar is pressed here: changing the options alone must bring the sale-price
        ' values that the sum checks.
        ocx.cbxOrdenado.SelectedItem = "Total Valorizado"
        Assert.Equal(CDec(Valor("Select Sum(TotalValorizadoVenta) From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1")), Suma(ocx.dgv, "TotalValorizadoVenta"))
        Assert.Equal(2, ocx.dgv.GroupSummary.Count)
    End Sub

    <Fact>
    Public Sub ExistenciaEnDepositoPorProducto()
        Dim ocx = Abrir(Of ocxReporteExistenciaDeposito)()
        ocx.btnActualizar.PerformClick()
        ' Product 4's row for deposit 1 must show its entries less its exits.
        Dim Fila = BuscarFila(ocx.dgv, "IDProducto", 4)
        Assert.Equal(CDec(Valor("Select Sum(Entrada - Salida) From MovimientoExistencia Where IDEntidad=1 And IDProducto=4 And IDDeposito=1")), CDec(ocx.dgv.GetRowCellValue(Fila, "Existencia")))
        ' Actualizado de nuevo, cada grupo cuenta sus productos una sola vez.
        ocx.btnActualizar.PerformClick()
        Assert.Equal(1, ocx.dgv.GroupSummary.Count)
    End Sub

    <Fact>
    Public Sub ProductosMasYMenosVendidos()
        Dim ocx = Abrir(Of ocxReporteProductosMasMenosVendidos)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnMasVendidos.Checked = True
        ocx.btnActualizar.PerformClick()
        ' Units sold per barcode, sorted upward; the trailing space lets "Desc Limit 1" or "Limit
        ' 1" be added, giving the best or the worst seller.
        Const Vendidos = "Select Sum(Cantidad) From VDetalleTicket Where IDEntidad=1 And Anulado=0 And Fecha >= @D And Fecha < @H Group By CodigoBarra Order By 1 "
        ' The first row of each list must carry that top or bottom quantity.
        Assert.Equal(EnPeriodo(Vendidos & "Desc Limit 1"), CDec(ocx.dgv.GetRowCellValue(0, "Cantidad")))
        ocx.btnMenosVendidos.Checked = True
        ocx.btnActualizar.PerformClick()
        Assert.Equal(EnPeriodo(Vendidos & "Limit 1"), CDec(ocx.dgv.GetRowCellValue(0, "Cantidad")))
    End Sub

    <Fact>
    Public Sub ListadoDeVentasConSusTotales()
        Dim ocx = Abrir(Of ocxReporteListadoVenta)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        Const Base = " From VListadoVentas Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"
        ' The row count and the total must match the sales in the view that are not voided.
        Assert.Equal(EnPeriodo("Select Count(*)" & Base), ocx.dgv.RowCount)
        Assert.Equal(EnPeriodo("Select Sum(Total)" & Base), Suma(ocx.dgv, "Total"))
    End Sub

    'El saldo anterior de un producto por kilo lleva sus decimales
    <Fact>
    Public Sub ExtractoDeUnProductoPorKiloArrastraSuSaldoAnterior()
        ' A voucher text of its own lets Finally delete only this movement.
        Dim Comprobante = "PRUEBA " & Guid.NewGuid.ToString("N").Substring(0, 8)
        ' 2.5 units of product 5 enter the day before Dia, so they fall before the period and go
        ' into the opening balance.
        Ejecutar("Insert Into MovimientoExistencia(IDEntidad, IDDeposito, IDProducto, Fecha, Operacion, Comprobante, Entrada) Values(1, 1, 5, @F, 'COMPRA', @C, 2.5)",
                 New SqlParameter("@F", Dia.AddDays(-1)), New SqlParameter("@C", Comprobante))
        Try
            Dim ocx = Abrir(Of ocxReporteExtractoProducto)()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ' The assertions query product 5, so this code must resolve to it.
            ocx.OcxCodigoBarra1.txtCodigo.EditValue = "2000050"
            ocx.OcxCodigoBarra1.Buscar()
            ocx.btnActualizar.PerformClick()
            ' The opening balance keeps its decimals: 2.5, not a rounded figure.
            Assert.Equal(2.5D, CDec(ocx.dgv.GetRowCellValue(0, "Saldo")))
            ' The last balance is product 5's existence over all time, the inserted 2.5 included.
            Assert.Equal(CDec(Valor("Select Sum(Entrada - Salida) From MovimientoExistencia Where IDEntidad=1 And IDProducto=5")), CDec(ocx.dgv.GetRowCellValue(ocx.dgv.RowCount - 1, "Saldo")))
        Finally
            Ejecutar("Delete From MovimientoExistencia Where IDEntidad=1 And Comprobante=@C", New SqlParameter("@C", Comprobante))
        End Try
    End Sub

    <Fact>
    Public Sub ListaDePreciosDeUnaLista()
        Dim ocx = Abrir(Of ocxListaPrecioProducto)()
        ocx.cbxListaPrecio.EditValue = 1
        ' Choosing the list alone fills the grid with every product of list 1.
        Assert.Equal(CInt(Valor("Select Count(*) From VProductoListaPrecio Where IDEntidad=1 And IDListaPrecio=1")), ocx.dgv.RowCount)
        ' Product 4's row is found by its reference, and its price must be the one in list 1.
        Dim Fila = BuscarFila(ocx.dgv, "Referencia", "00004")
        Assert.Equal(CDec(Valor("Select Precio From VProductoListaPrecio Where IDEntidad=1 And IDListaPrecio=1 And IDProducto=4")), CDec(ocx.dgv.GetRowCellValue(Fila, "Precio")))
    End Sub

    <Fact>
    Public Sub VentaPorVendedorSumaLoVendido()
        Dim ocx = Abrir(Of ocxReporteVentaVendedor)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        Assert.Equal(EnPeriodo("Select Sum(TotalDiscriminado) From VDetalleVenta Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), Suma(ocx.dgv, "TotalDiscriminado"))
        ocx.rdbProductoVendedor.Checked = True
        ocx.rdbVendedor.Checked = True
        ' Changing the grouping options shows the order choice.
        Assert.True(ocx.cbxOrdenado.Visible)
        ' Tras un listado que falla (sin fecha desde) lista de nuevo con el filtro elegido.
        ocx.txtDesde.EditValue = Nothing
        ' Record.Exception keeps the exception of the failed refresh from ending the test.
        Record.Exception(Sub() ocx.btnActualizar.PerformClick())
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ' With branch 99 the grid must be empty, which shows that a filter change alone lists
        ' again.
        ocx.cbxSucursal.EditValue = 99
        Assert.Equal(0, ocx.dgv.RowCount)
    End Sub

    <Fact>
    Public Sub CuentasACobrarListanLosCreditosConSaldo()
        Dim ocx = Abrir(Of ocxReporteListadoClienteSaldo)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        ' Only credits with a balance over 1 in the period.
        Const Base = " From VTicket Where IDEntidad=1 And Anulado=0 And Credito=1 And Saldo>1 And FechaEmision >= @D And FechaEmision < @H"
        Assert.Equal(EnPeriodo("Select Count(*)" & Base), ocx.dgv.RowCount)
        Assert.Equal(EnPeriodo("Select Sum(Saldo)" & Base), Suma(ocx.dgv, "Saldo"))

        ocx.rdbTipoCliente.Checked = True
        Assert.Empty(Mensajes)
        ' By client type the sum covers the balance of every ticket in the period, not only the
        ' credits.
        Assert.Equal(EnPeriodo("Select Sum(Saldo) From VTicket Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), Suma(ocx.dgv, "Saldo"))
        Assert.Equal(2, ocx.dgv.GroupSummary.Count)
        ' Actualizado con el tipo de cliente elegido, sigue listando por tipo de cliente.
        ocx.btnActualizar.PerformClick()
        ' Grupo1 keeps the client-type caption after a refresh.
        Assert.Equal("TipoCliente", ocx.dgv.Columns("Grupo1").Caption)
        Assert.Equal(EnPeriodo("Select Sum(Saldo) From VTicket Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), Suma(ocx.dgv, "Saldo"))
    End Sub

    <Fact>
    Public Sub ListadoDeRecibosMuestraElReciboDelCliente()
        ' SpRecibo saves receipt 990011 for client 3 with 15000 and returns the new IDTransaccion
        ' in its first row.
        Dim Recibo As Integer = New CSistema().ExecuteToDataTable("Exec SpRecibo @IDEntidad=1, @Operacion='INS', @Numero=990011, @IDTransaccion=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1, @IDCliente=3, @Monto=15000, @Fecha=NULL, @Observacion='RECIBO PRUEBA', @IDTransaccionCaja=0").Rows(0)("IDTransaccion")
        ' Links the receipt to ticket 7 for its full amount.
        Ejecutar("Insert Into ReciboTicket(IDEntidad, IDTransaccionRecibo, IDTransaccionTicket, Importe) Values(1, @R, 7, 15000)", New SqlParameter("@R", Recibo))
        Try
            Dim ocx = Abrir(Of ocxReporteListadoRecibo)()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ocx.btnActualizar.PerformClick()
            Dim Fila = BuscarFila(ocx.dgv, "Numero", 990011)
            ' Grupo1 must carry client 3's name.
            Assert.Equal("COMERCIAL EJEMPLO S.A.", ocx.dgv.GetRowCellValue(Fila, "Grupo1"))
            Assert.Equal(15000D, CDec(ocx.dgv.GetRowCellValue(Fila, "Importe")))
        Finally
            ' The link, the receipt and then the transaction, so each delete runs before the rows
            ' that the later ones remove.
            Ejecutar("Delete From ReciboTicket Where IDTransaccionRecibo=@R", New SqlParameter("@R", Recibo))
            Ejecutar("Delete From Recibo Where IDTransaccion=@R", New SqlParameter("@R", Recibo))
            Ejecutar("Delete From Transaccion Where IDTransaccion=@R", New SqlParameter("@R", Recibo))
        End Try
    End Sub

    <Fact>
    Public Sub LibroVentaListaLasFacturasDelPeriodo()
        Dim ocx = Abrir(Of ocxReporteLibroVenta)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        Const Base = " From VLibroVenta Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"
        Assert.Equal(EnPeriodo("Select Count(*)" & Base), ocx.dgv.RowCount)
        ' The column name is in brackets because of the percent sign.
        Assert.Equal(EnPeriodo("Select Sum([IVA10%])" & Base), Suma(ocx.dgv, "[IVA10%]"))
        ' The first invoice of the demonstration data must be among the rows.
        Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) ocx.dgv.GetRowCellValue(i, "Comprobante") = "001-001-0000001")
        ' Sin el general, el detalle quita las casillas de anuladas y lista de nuevo sin ellas.
        ocx.chkSoloAnulados.EditValue = True
        ocx.btnActualizar.PerformClick()
        ocx.rdbGeneral.Checked = False
        Assert.False(ocx.chkSoloAnulados.Visible)
        Assert.Equal(EnPeriodo("Select Count(*)" & Base), ocx.dgv.RowCount)
    End Sub

    <Fact>
    Public Sub DeliveryListaLosTicketsDelRepartidor()
        ' Ticket 6 is given to delivery person 1 for the test; Finally clears it again.
        Ejecutar("Update Ticket Set IDDelivery=1 Where IDTransaccion=6")
        Try
            Dim ocx = Abrir(Of ocxReporteDelivery)()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ocx.cbxDelivery.EditValue = 1
            ocx.btnActualizar.PerformClick()
            Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) CInt(ocx.dgv.GetRowCellValue(i, "IDTransaccion")) = 6)
            Assert.Equal(EnPeriodo("Select Sum(Total) From VTicketDelivery Where IDEntidad=1 And IDDelivery=1 And Anulado=0 And Fecha >= @D And Fecha < @H"), Suma(ocx.dgv, "Total"))
            ocx.cbxSucursal.EditValue = 99
            Assert.Equal(0, ocx.dgv.RowCount)
            ' Resumido lista una fila por repartidor y cliente; Detallado vuelve a los tickets.
            ocx.cbxSucursal.EditValue = Nothing
            ocx.rdbResumido.Checked = True
            ' One row for each pair of delivery person and client.
            Assert.Equal(EnPeriodo("Select Count(Distinct Delivery, Cliente) From VTicketDelivery Where IDEntidad=1 And IDDelivery=1 And Anulado=0 And Fecha >= @D And Fecha < @H"), ocx.dgv.RowCount)
            ' The first group is the delivery person with ID 1.
            Assert.Equal("PEDRO ACOSTA", ocx.dgv.GetRowCellValue(0, "Grupo1"))
            ocx.rdbDetallado.Checked = True
            Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) CInt(ocx.dgv.GetRowCellValue(i, "IDTransaccion")) = 6)
        Finally
            Ejecutar("Update Ticket Set IDDelivery=Null Where IDTransaccion=6")
        End Try
    End Sub

    <Fact>
    Public Sub FormaDePagoDeUnaTerminalYUnUsuario()
        Dim ocx = Abrir(Of ocxReporteFormaPago)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        ' Payments of all users and terminals in the period.
        Assert.Equal(EnPeriodo("Select Sum(Importe) From VFormaPagoReporte Where IDEntidad=1 And Fecha >= @D And Fecha < @H"), Suma(ocx.dgv, "Importe"))
        ocx.cbxUsuario.EditValue = 99
        Assert.Equal(0, ocx.dgv.RowCount)
        ocx.cbxUsuario.EditValue = Nothing
        ocx.cbxTerminal.EditValue = 1
        ' With terminal 1 alone, the rows must match that terminal's payments.
        Assert.Equal(EnPeriodo("Select Count(*) From VFormaPagoReporte Where IDEntidad=1 And IDTerminal=1 And Fecha >= @D And Fecha < @H"), ocx.dgv.RowCount)
        ' Listado de nuevo, cada grupo suma el Importe una sola vez.
        Assert.Equal(1, ocx.dgv.GroupSummary.Count)
    End Sub

    'La vista previa de frmReporte imprime la grilla del reporte elegido (aqui exportada a Excel)
    <Fact>
    Public Sub VistaPreviaDeFormaDePagoLlevaSuGrilla()
        Dim ocx = Abrir(Of ocxReporteFormaPago)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        ' A unique temporary file name keeps runs from colliding.
        Dim Ruta = IO.Path.Combine(IO.Path.GetTempPath, "FormaPago" & Guid.NewGuid.ToString("N") & ".xls")
        ' The save dialog receives this path; the preview handler presses Excel and closes the
        ' preview in Finally, so the preview never stays open after a failure.
        Dialogos("DialogForm") = Archivo(Ruta)
        Dialogos("frmPrintPReview") = Sub(f)
                                          Try
                                              Pulsar(CType(f, frmPrintPReview).btnBotones, "Excel")
                                          Finally
                                              f.Close()
                                          End Try
                                      End Sub
        ' The preview button of the parent frmReporte prints the panel's grid.
        CType(ocx.ParentForm, frmReporte).btnPreview.PerformClick()
        Try
            Using Flujo As IO.FileStream = IO.File.OpenRead(Ruta)
                Dim Hoja = New NPOI.HSSF.UserModel.HSSFWorkbook(Flujo).GetSheetAt(0)
                Assert.True(ocx.dgv.RowCount > 0)
                ' LastRowNum is zero-based: a header and 5 grid rows give index 5, so it is at
                ' least the row count.
                Assert.True(Hoja.LastRowNum >= ocx.dgv.RowCount)
                Assert.Contains("Importe", Hoja.GetRow(0).Cells.Select(Function(c) c.StringCellValue))
            End Using
        Finally
            IO.File.Delete(Ruta)
        End Try
        ' Exportar a otro formato lleva la ruta hasta la grilla del panel.
        Dim Html = IO.Path.ChangeExtension(Ruta, ".html")
        ' Exportar is called directly with the panel and the HTML path.
        CType(ocx.ParentForm, frmReporte).Exportar(CType(ocx.ParentForm, frmReporte), DevExpress.XtraPrinting.ExportTarget.Html, ocx, Html)
        Try
            Assert.Contains("Importe", IO.File.ReadAllText(Html))
        Finally
            IO.File.Delete(Html)
        End Try
    End Sub

    <Fact>
    Public Sub TicketDetalladoDeUnCliente()
        Dim ocx = Abrir(Of ocxReporteTicketDetallado)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.cbxCliente.EditValue = 3
        Const Base = " From VDetalleTicket Where IDEntidad=1 And IDCliente=3 And Fecha >= @D And Fecha < @H"
        Assert.Equal(EnPeriodo("Select Count(*)" & Base), ocx.dgv.RowCount)
        ' Voided lines count as rows but add 0 to the total.
        Assert.Equal(EnPeriodo("Select Sum(Case When Anulado=1 Then 0 Else Total End)" & Base), Suma(ocx.dgv, "Total"))
        Assert.Single(ocx.dgv.GroupSummary)
    End Sub

    <Fact>
    Public Sub HistorialDeUnaMascotaConLicenciaSpa()
        Dim IDMascota = Valor("Select Min(IDMascota) From VMascota Where IDEntidad=1")
        Ejecutar("Update DetalleTicket Set IDMascota=@M Where IDTransaccion=7 And ID=1", New SqlParameter("@M", IDMascota))
        ' The license type is kept here and restored in Finally; the history panel is opened under
        ' SPAMASCOTA.
        Dim Licencia = vgLicenciaTipo
        vgLicenciaTipo = ENUMLicenciaTipo.SPAMASCOTA
        Try
            Dim ocx = Abrir(Of ocxReporteHistorialMascota)()
            ' La lista de mascotas se llena al buscar; si algo falla, el dialogo se cierra igual.
            Dialogos("frmMascotaSeleccionar") = Sub(f)
                                                   Dim frm = CType(f, frmMascotaSeleccionar)
                                                   Try
                                                       frm.btnBuscar.PerformClick()
                                                       ' First throws if the pet is not listed, and Finally
                                                       ' still closes the dialog.
                                                       frm.dgv.FocusedRowHandle = Enumerable.Range(0, frm.dgv.RowCount).First(Function(i) frm.dgv.GetRowCellValue(i, "ID") = IDMascota)
                                                       Pulsar(frm.WindowsUIButtonPanel1, "Aceptar")
                                                   Finally
                                                       If frm.Visible Then frm.Close()
                                                   End Try
                                               End Sub
            ' This button opens the pet selector handled above.
            ocx.SimpleButton1.PerformClick()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ocx.btnActualizar.PerformClick()
            Assert.Equal(EnPeriodo("Select Count(*) From VDetalleTicket Where IDEntidad=1 And IDMascota=@M And Anulado=0 And Fecha >= @D And Fecha < @H", New SqlParameter("@M", IDMascota)), ocx.dgv.RowCount)
            Dim Linea = New CSistema().ExecuteToDataTable("Select Numero, Producto From VDetalleTicket Where IDEntidad=1 And IDTransaccion=7 And ID=1").Rows(0)
            ' Ticket 7's line is matched by the ticket number and the product.
            Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) ocx.dgv.GetRowCellValue(i, "Ticket") = Linea("Numero") AndAlso ocx.dgv.GetRowCellValue(i, "Producto") = Linea("Producto"))
        Finally
            vgLicenciaTipo = Licencia
            Ejecutar("Update DetalleTicket Set IDMascota=Null Where IDTransaccion=7 And ID=1")
        End Try
    End Sub

    <Fact>
    Public Sub VentasPorPersonalPorCliente()
        Dim ocx = Abrir(Of ocxReportePersonal)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        Assert.Empty(Mensajes)
        ' One row for each pair of staff member and client.
        Assert.Equal(EnPeriodo("Select Count(Distinct Personal, Cliente) From VDetalleTicket Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), ocx.dgv.RowCount)
        Assert.Equal(EnPeriodo("Select Sum(TotalDiscriminado) From VDetalleTicket Where IDEntidad=1 And Anulado=0 And FechaEmision >= @D And FechaEmision < @H"), Suma(ocx.dgv, "TotalDiscriminado"))
        ocx.rdbProductoPersonal.Checked = True
        ocx.rdbPersonal.Checked = True
        Assert.True(ocx.cbxOrdenado.Visible)
        ' Tras un listado que falla (sin fecha desde) lista de nuevo con el filtro elegido.
        ocx.txtDesde.EditValue = Nothing
        Record.Exception(Sub() ocx.btnActualizar.PerformClick())
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.cbxSucursal.EditValue = 99
        Assert.Equal(0, ocx.dgv.RowCount)
    End Sub

    <Fact>
    Public Sub ComprasVsVentasAgrupadoPorProducto()
        Dim ocx = Abrir(Of ocxReporteCompraVenta)()
        Periodo(ocx.txtDesdeCompras, ocx.txtHastaCompras)
        ' Purchases and sales get the same period.
        Periodo(ocx.txtDesdeVentas, ocx.txtHastaVentas)
        ocx.rdbAgrupado.Checked = True
        ' Product 4's group row; its entries and exits must match the view for that product.
        Dim Fila = BuscarFila(ocx.dgv, "Grupo1", "ARROZ 1 KG")
        Assert.Equal(EnPeriodo("Select Sum(Entrada) From VCompraVentaProducto Where IDEntidad=1 And IDProducto=4 And Fecha >= @D And Fecha < @H"), CDec(ocx.dgv.GetRowCellValue(Fila, "Entrada")))
        Assert.Equal(EnPeriodo("Select Sum(Salida) From VCompraVentaProducto Where IDEntidad=1 And IDProducto=4 And Fecha >= @D And Fecha < @H"), CDec(ocx.dgv.GetRowCellValue(Fila, "Salida")))
    End Sub

    <Fact>
    Public Sub MovimientosDeStockDelPeriodo()
        Dim ocx = Abrir(Of ocxReporteMovimientoStock)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        Assert.Equal(EnPeriodo("Select Count(*) From VDetalleMovimiento Where IDEntidad=1 And Fecha >= @D And Fecha < @H"), ocx.dgv.RowCount)
        ocx.btnActualizar.PerformClick()
        ' After a second refresh the view holds two group summaries.
        Assert.Equal(2, ocx.dgv.GroupSummary.Count)
    End Sub

    <Fact>
    Public Sub RG90ListaLasFacturasDelMes()
        Dim ocx = Abrir(Of ocxRG90Venta)()
        ' The year and month are those of Dia.
        ocx.txtAño.EditValue = Dia.Year
        BotonDelMes(ocx.btnEnero, ocx.btnFebrero, ocx.btnMarzo, ocx.btnAbril, ocx.btnMayo, ocx.btnJunio, ocx.btnJulio, ocx.btnAgosto, ocx.btnSeptiembre, ocx.btnOctubre, ocx.btnNoviembre, ocx.btnDiciembre).PerformClick()
        Dim Mes = {New SqlParameter("@A", Dia.Year), New SqlParameter("@M", Dia.Month)}
        ' The sales-book invoices of that month.
        Assert.Equal(CInt(Valor("Select Count(*) From VRG90 Where IDEntidad=1 And Libro='VENTA' And Year(Fecha)=@A And Month(Fecha)=@M", Mes)), ocx.dgv.RowCount)
        ' Invoice 001-001-0000002 with a total of 41500 must be among them.
        Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) ocx.dgv.GetRowCellValue(i, "Comprobante") = "001-001-0000002" AndAlso CDec(ocx.dgv.GetRowCellValue(i, "Total")) = 41500)
    End Sub

    <Fact>
    Public Sub ComprasDeUnProveedor()
        Dim ocx = Abrir(Of ocxReporteCompra)()
        ' Las compras llevan la fecha del documento (un dia, como las guarda frmCompra): del dia al mismo dia.
        ocx.txtDesde.EditValue = Dia
        ocx.txtHasta.EditValue = Dia
        ocx.cbxProveedor.EditValue = 1
        ' @H is the next day, so the query covers the whole of Dia.
        Assert.Equal(CInt(Valor("Select Count(*) From VDetalleCompra Where IDEntidad=1 And IDProveedor=1 And Fecha >= @D And Fecha < @H", New SqlParameter("@D", Dia), New SqlParameter("@H", Dia.AddDays(1)))), ocx.dgv.RowCount)
        ' The group text holds the voucher number of the purchase.
        Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) ocx.dgv.GetRowCellValue(i, "Grupo").ToString.Contains("001-001-0004567"))
    End Sub

    <Fact>
    Public Sub ReposicionSugeridaPideLoVendidoQueFalta()
        Dim ocx = Abrir(Of ocxReporteReposicionSugerida)()
        ocx.btnActualizar.PerformClick()
        ' A refresh with no deposit gives exactly one message, and it mentions the deposit.
        Assert.Contains("deposito", Assert.Single(Mensajes))
        ' Una venta del producto 3 mayor que su existencia en el deposito 1.
        Dim Existencia = CDec(Valor("Select IfNull(Sum(Existencia), 0) From ExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=3"))
        ' The existence is read before the sale is added, and the expected suggestion uses that
        ' earlier value.
        Dim Comprobante = "PRUEBA " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Ejecutar("Insert Into MovimientoExistencia(IDEntidad, IDDeposito, IDProducto, Fecha, Operacion, Comprobante, Salida) Values(1, 1, 3, Now(), 'VENTA', @C, @S)",
                 New SqlParameter("@C", Comprobante), New SqlParameter("@S", Math.Max(0, Existencia) + 5))
        Try
            ocx.cbxDeposito.EditValue = 1
            ocx.btnActualizar.PerformClick()
            Dim Fila = BuscarFila(ocx.dgv, "IDProducto", 3)
            ' Sales of the last three months in deposit 1, the figure the Venta column must show.
            Dim Vendido = CDec(Valor("Select Sum(Salida - Entrada) From MovimientoExistencia Where IDEntidad=1 And IDDeposito=1 And IDProducto=3 And Operacion='VENTA' And Fecha >= @D", New SqlParameter("@D", Today.AddMonths(-3))))
            Assert.Equal(Vendido, CDec(ocx.dgv.GetRowCellValue(Fila, "Venta")))
            ' Suggested is sold minus existence: if the 17 above were the only sale with 12 on
            ' hand, 17 − 12 = 5.
            Assert.Equal(Vendido - Math.Max(0, Existencia), CDec(ocx.dgv.GetRowCellValue(Fila, "Sugerido")))
            ocx.btnActualizar.PerformClick()
            ' After another refresh the view holds one group summary.
            Assert.Single(ocx.dgv.GroupSummary)
            ' Con otra clasificacion (el producto 3 es de la 2) no se sugiere; con la suya, si.
            ocx.cbxClasificacion1.EditValue = 1
            ocx.btnActualizar.PerformClick()
            Assert.DoesNotContain(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) CInt(ocx.dgv.GetRowCellValue(i, "IDProducto")) = 3)
            ocx.cbxClasificacion1.EditValue = 2
            ocx.btnActualizar.PerformClick()
            Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) CInt(ocx.dgv.GetRowCellValue(i, "IDProducto")) = 3)
        Finally
            Ejecutar("Delete From MovimientoExistencia Where IDEntidad=1 And Comprobante=@C", New SqlParameter("@C", Comprobante))
        End Try
    End Sub

    <Fact>
    Public Sub LibroCompraListaLasComprasYFiltraLasAnuladas()
        ' The oldest purchase not yet deleted is marked deleted so that it lists as voided;
        ' Finally restores it.
        Dim Compra = Valor("Select Min(IDTransaccion) From Compra Where IDEntidad=1 And Eliminado=0")
        Ejecutar("Update Compra Set Eliminado=1 Where IDTransaccion=@C", New SqlParameter("@C", Compra))
        Try
            Dim ocx = Abrir(Of ocxReporteLibroCompra)()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ocx.btnActualizar.PerformClick()
            Const Base = "Select Count(*) From VLibroCompra Where IDEntidad=1 And Fecha >= @D And Fecha < @H And Anulado="
            ' Anulado=0 without the box; Anulado=1 once only the voided are asked for.
            Assert.Equal(EnPeriodo(Base & "0"), ocx.dgv.RowCount)
            ocx.chkSoloAnulados.EditValue = True
            ocx.btnActualizar.PerformClick()
            Assert.Equal(EnPeriodo(Base & "1"), ocx.dgv.RowCount)
            ' Listado de nuevo, cada grupo suma una vez cada importe y el TOTAL.
            Assert.Equal(6, ocx.dgv.GroupSummary.Count)
            ' Sin el general, el detalle quita las casillas de anuladas y lista de nuevo sin ellas.
            ocx.rdbGeneral.Checked = False
            Assert.False(ocx.chkSoloAnulados.Visible)
            Assert.Equal(EnPeriodo(Base & "0"), ocx.dgv.RowCount)
        Finally
            Ejecutar("Update Compra Set Eliminado=0 Where IDTransaccion=@C", New SqlParameter("@C", Compra))
        End Try
    End Sub

    <Fact>
    Public Sub ProductoMuestraSusComprasYSuStock()
        Dim ocx = Abrir(Of ocxReporteProducto)()
        ' Shows all the product's data before the product is searched.
        ocx.btnTodos.PerformClick()
        ocx.OcxCodigoBarra1.txtCodigo.EditValue = "7840001000042"
        ocx.OcxCodigoBarra1.Buscar()
        Assert.Equal(CInt(Valor("Select Count(*) From VDetalleCompra Where IDEntidad=1 And IDProducto=4 And Eliminado=0")), ocx.dgvCompra.RowCount)
        ' The stock card must show product 4's existence over all time.
        Assert.Equal(CDec(Valor("Select Sum(Entrada - Salida) From MovimientoExistencia Where IDEntidad=1 And IDProducto=4")), ocx.tarStock.Valor)
        ' Un producto sin datos de tarjeta no se queda con las cifras del anterior.
        ocx.ListarTarjeta(CInt(Valor("Select Max(ID) + 1 From Producto Where IDEntidad=1")))
        ' One past the highest ID names no product, and the cards must drop the earlier figures.
        Assert.Equal(0D, ocx.tarVenta.Valor)
        Assert.Equal("", ocx.tarStock.Porcentaje)
    End Sub

    <Fact>
    Public Sub ResumenDeCajaDelMesCuadraConLosMovimientos()
        Dim ocx = Abrir(Of ocxReporteResumenCaja)()
        ocx.txtAño.EditValue = Dia.Year
        BotonDelMes(ocx.btnEnero, ocx.btnFebrero, ocx.btnMarzo, ocx.btnAbril, ocx.btnMayo, ocx.btnJunio, ocx.btnJulio, ocx.btnAgosto, ocx.btnSeptiembre, ocx.btnOctubre, ocx.btnNoviembre, ocx.btnDiciembre).PerformClick()
        ' Register 1's row, found by its code.
        Dim Fila = BuscarFila(ocx.dgv, "Caja", "CAJ-000001")
        Const Caja = "(Select IDTransaccion From Caja Where IDEntidad=1 And Numero=1)"
        ' The Efectivo column must match the cash payments of that register that are not voided.
        Assert.Equal(CDec(Valor("Select Sum(Importe) From FormaPago Where IDTransaccionCaja=" & Caja & " And Tipo='EFECTIVO' And Anulado=0")), CDec(ocx.dgv.GetRowCellValue(Fila, "Efectivo")))
        Assert.Equal(CDec(Valor("Select Sum(Total) From MovimientoCaja Where IDTransaccionCaja=" & Caja & " And Egreso=1 And Anulado=0")), CDec(ocx.dgv.GetRowCellValue(Fila, "Salidas")))
        ' Total is Efectivo plus Debito+Trans. less Salidas, e.g. 100000 + 20000 − 5000 = 115000.
        Assert.Equal(CDec(ocx.dgv.GetRowCellValue(Fila, "Efectivo")) + CDec(ocx.dgv.GetRowCellValue(Fila, "Debito+Trans.")) - CDec(ocx.dgv.GetRowCellValue(Fila, "Salidas")), CDec(ocx.dgv.GetRowCellValue(Fila, "Total")))
    End Sub

    <Fact>
    Public Sub VentasPorUsuarioSumanLoVendido()
        Dim ocx = Abrir(Of ocxReporteVentaUsuario)()
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.btnActualizar.PerformClick()
        ' Lo que vendio cada usuario son las lineas de sus tickets (no solo las facturadas).
        Dim Admin = Enumerable.Range(0, ocx.dgv.RowCount).Where(Function(i) ocx.dgv.GetRowCellValue(i, "Grupo1") = "admin")
        ' Only the rows of user admin, compared with the lines of that user's tickets.
        Assert.Equal(EnPeriodo("Select Sum(TotalDiscriminado) From VDetalleTicket Where IDEntidad=1 And Anulado=0 And Usuario='admin' And FechaEmision >= @D And FechaEmision < @H"), Admin.Sum(Function(i) CDec(ocx.dgv.GetRowCellValue(i, "TotalDiscriminado"))))
        ocx.rdbProductoUsuario.Checked = True
        ocx.rdbUsuario.Checked = True
        Assert.True(ocx.cbxOrdenado.Visible)
        ' Tras un listado que falla (sin fecha desde) lista de nuevo con el filtro elegido.
        ocx.txtDesde.EditValue = Nothing
        Record.Exception(Sub() ocx.btnActualizar.PerformClick())
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.cbxSucursal.EditValue = 99
        Assert.Equal(0, ocx.dgv.RowCount)
    End Sub

    'Sin venta en un deposito donde no se vendio nada son todos los productos
    <Fact>
    Public Sub ProductosSinVentaDeUnDeposito()
        ' A new deposit 9901 with no sales; Finally deletes it.
        Ejecutar("Insert Into Deposito(IDEntidad, ID, IDSucursal, Descripcion) Values(1, 9901, 1, 'DEPOSITO SIN VENTA')")
        Try
            Dim ocx = Abrir(Of ocxReporteProductosMasMenosVendidos)()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ocx.btnSinVenta.Checked = True
            ocx.cbxDeposito.EditValue = 9901
            ' With nothing sold there, every product must be listed.
            Assert.Equal(CInt(Valor("Select Count(*) From VProducto Where IDEntidad=1")), ocx.dgv.RowCount)
        Finally
            Ejecutar("Delete From Deposito Where IDEntidad=1 And ID=9901")
        End Try
    End Sub

    'Tras un listado que falla (sin fecha desde) el reporte lista de nuevo
    <Fact>
    Public Sub TicketDetalladoListaDeNuevoTrasUnFallo()
        Dim ocx = Abrir(Of ocxReporteTicketDetallado)()
        ocx.txtDesde.EditValue = Nothing
        ' The failed refresh must not keep the report from listing once the period is set again.
        Record.Exception(Sub() ocx.btnActualizar.PerformClick())
        Periodo(ocx.txtDesde, ocx.txtHasta)
        ocx.cbxCliente.EditValue = 3
        Assert.Equal(EnPeriodo("Select Count(*) From VDetalleTicket Where IDEntidad=1 And IDCliente=3 And Fecha >= @D And Fecha < @H"), ocx.dgv.RowCount)
    End Sub

    'La tercera clasificacion lista de nuevo como las otras
    <Fact>
    Public Sub VentasPorProductoDeUnaTerceraClasificacion()
        Ejecutar("Insert Into SubLinea(IDEntidad, ID, Descripcion) Values(1, 9901, 'SUBLINEA PRUEBA')")
        Try
            Dim ocx = Abrir(Of ocxReporteVentaProducto)()
            Periodo(ocx.txtDesde, ocx.txtHasta)
            ocx.rdbProducto.Checked = True
            ' The unfiltered list has rows, so the empty grid below comes from the filter.
            Assert.True(ocx.dgv.RowCount > 0)
            ocx.cbxClasificacion3.EditValue = 9901
            Assert.Equal(0, ocx.dgv.RowCount)
        Finally
            Ejecutar("Delete From SubLinea Where IDEntidad=1 And ID=9901")
        End Try
    End Sub

End Class
