' Exercises the product screens against the database. Each test creates what it needs through the
' forms, mostly with Producto, which fills a new frmProducto through Llenar and returns the saved
' ID, then reads the result back from the grid or from the views. Every description starts with
' the instance's Nombre, so Dispose finds the test's products by that prefix and removes their
' stock movements and the products, then the price list, classification, complement with its
' options and side dish saved under that exact name. Dato reads one field of a product in price
' list 1.
Imports System.Data.SqlClient

''' <summary>Productos, codigos de barra, precios, clasificaciones, complementos y etiquetas. Cada prueba
''' crea sus productos con frmProducto, con una descripcion propia, y los borra al final.</summary>
Public Class ProductoTests
    Implements IDisposable

    ''' <summary>
    ''' The prefix for this instance; products may add a suffix, such as " INSUMO" or "B", and still
    ''' match the Like pattern in Dispose.
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        ' Nombre & "%" takes in every product of the test, with or without a suffix.
        For Each Fila As DataRow In New CSistema().ExecuteToDataTable("Select ID From Producto Where IDEntidad=1 And Descripcion Like @N", {New SqlParameter("@N", Nombre & "%")}).Rows
            ' Stock movements are removed before the product itself, so SpProducto deletes a
            ' product with no movements left.
            Ejecutar("Delete From MovimientoExistencia Where IDEntidad=1 And IDProducto=@ID", New SqlParameter("@ID", Fila(0)))
            Ejecutar("Exec SpProducto @IDEntidad=1, @ID=@ID, @Operacion='DEL'", New SqlParameter("@ID", Fila(0)))
        Next
        Ejecutar("Delete From ListaPrecio Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From TipoProducto Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        ' The options are found through their complement's description, so they must go before the
        ' Complemento rows that the subquery reads.
        Ejecutar("Delete From DetalleComplemento Where IDEntidad=1 And IDComplemento In (Select IDComplemento From Complemento Where Descripcion=@N)", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Complemento Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Guarnicion Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
    End Sub

    ''' <summary>Carga un producto nuevo en frmProducto: codigo de barra GENERAR, precio 5000, costo 3000 y
    ''' stock inicial 7, sin clasificacion, como el boton ACEPTAR.</summary>
    Private Sub Llenar(frm As frmProducto, Descripcion As String)
        ' A product with no barcode is refused, as CodigoDeBarraRepetidoOVacioRecibeElMensaje
        ' shows, so one is generated first.
        frm.GenerarCodigoBarra()
        frm.txtDescripcion.EditValue = Descripcion
        frm.txtPrecio.EditValue = 5000D
        frm.txtCosto.EditValue = 3000D
        frm.txtStockInicial.EditValue = 7D
        ' After the insert the form's IDProducto holds the new ID, which Producto returns.
        frm.Procesar(CSistema.NUMOperacionesABM.INS)
    End Sub

    Private Function Producto(Optional Sufijo As String = "", Optional Insumo As Boolean = False) As Integer
        Dim frm As New frmProducto With {.Nuevo = True}
        frm.Show()
        ' Set before Llenar, so the product is saved as an input from the start.
        frm.chkInsumo.Checked = Insumo
        Llenar(frm, Nombre & Sufijo)
        Return frm.IDProducto
    End Function

    Private Function Dato(Campo As String, IDProducto As Integer) As Object
        ' Campo goes straight into the select list; list 1 is the one whose Precio and
        ' CostoPromedio the tests read.
        Return Valor("Select " & Campo & " From VProductoListaPrecio Where IDEntidad=1 And IDListaPrecio=1 And IDProducto=@ID", New SqlParameter("@ID", IDProducto))
    End Function

    <Fact>
    Public Sub ProductoNuevoDeLaListaSeEncuentraPorCodigoYPorNombre()
        ' The list's new-product action opens frmProducto, which this handler fills and saves.
        Dialogos.Add("frmProducto", Sub(f) Llenar(DirectCast(f, frmProducto), Nombre))
        Dim frm As New frmProductoSeleccionar With {.Administrador = True}
        frm.Show()
        frm.Editar(True)
        ' Searching first by the generated barcode must give exactly that product, with its price
        ' of 5000 and stock of 7.
        frm.txtBusqueda.EditValue = Valor("Select CodigoBarra From Producto Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        frm.Busqueda()
        Assert.Equal(1, frm.dgv.RowCount)
        Assert.Equal(5000D, CDec(frm.dgv.GetRowCellValue(0, "Precio")))
        Assert.Equal(7D, CDec(frm.dgv.GetRowCellValue(0, "Stock")))
        ' Then by the name in lower case, which still finds it, with the description as it was
        ' stored.
        frm.txtBusqueda.EditValue = Nombre.ToLower
        frm.Busqueda()
        Assert.Equal(Nombre, frm.dgv.GetRowCellValue(0, "Descripcion"))
    End Sub

    <Fact>
    Public Sub ProductoEditadoGuardaSuNuevoPrecio()
        Dim ID = Producto()
        Dim frm As New frmProducto With {.IDProducto = ID}
        frm.Show()
        Assert.Equal(5000D, CDec(frm.txtPrecio.EditValue))
        ' Only the price changes; the cost staying at 3000 shows that the edit keeps the fields it
        ' does not touch.
        frm.txtPrecio.EditValue = 5500D
        frm.Procesar(CSistema.NUMOperacionesABM.UPD)
        Assert.Equal(5500D, CDec(Dato("Precio", ID)))
        Assert.Equal(3000D, CDec(Dato("CostoPromedio", ID)))
    End Sub

    <Fact>
    Public Sub CodigoDeBarraRepetidoOVacioRecibeElMensaje()
        Dim frm As New frmProducto With {.Nuevo = True}
        frm.Show()
        frm.txtDescripcion.EditValue = Nombre
        ' A code already held by another product and then no code at all give the first two
        ' warnings, and nothing is saved.
        frm.txtCodigoBarra.EditValue = "7840001000011"
        frm.Procesar(CSistema.NUMOperacionesABM.INS)
        frm.txtCodigoBarra.EditValue = Nothing
        frm.Procesar(CSistema.NUMOperacionesABM.INS)
        ' Producto() builds a separate product; giving it a code already in use gives the third
        ' warning and leaves its code list empty.
        Dim Codigos As New frmProductoCodigoBarra With {.IDProducto = Producto()}
        Codigos.Show()
        Codigos.txtCodigoBarra.EditValue = "7840001000028"
        Codigos.AgregarProductoCodigoBarra()
        Assert.Equal({"Atencion: El codigo de barra ya esta asignado a otro producto!", "Atencion: Introduzca un Codigo de barra valido!",
                      "Atencion: El codigo de barra ya esta asignado a un producto!"}, Mensajes)
        Assert.Equal(0, Codigos.dgv.RowCount)
    End Sub

    <Fact>
    Public Sub CodigoDeBarraDelPaqueteEncuentraElProductoConSuCantidad()
        Dim ID = Producto()
        Dim Codigos As New frmProductoCodigoBarra With {.IDProducto = ID}
        Codigos.Show()
        ' The test's name serves as a package code for 12 units, and the barcode reader must
        ' resolve it to this product with that quantity.
        Codigos.txtCodigoBarra.EditValue = Nombre
        Codigos.txtCantidad.EditValue = 12D
        Codigos.AgregarProductoCodigoBarra()
        Dim Lector As New ocxCodigoBarra
        Lector.txtCodigo.EditValue = Nombre
        Lector.Buscar()
        Assert.Equal(ID, Lector.IDProducto)
        Assert.Equal(12D, CDec(Lector.Registro("CantidadPorCodigoBarra")))
    End Sub

    <Fact>
    Public Sub PrecioMayoristaSeGuardaSiEsMenorAlDeLista()
        Dim ID = Producto()
        Dim frm As New frmProductoMayorista With {.IDProducto = ID, .PrecioUnitario = 5000}
        frm.Show()
        frm.txtCantidad.EditValue = 10D
        ' A wholesale price equal to the list price of 5000 is refused; 4500 is lower and is saved
        ' for 10 units.
        frm.txtPrecioUnitario.EditValue = 5000D
        frm.Guardar()
        Assert.Equal({"Atencion: El precio mayorista no puede ser Mayor o Igual al precio de lista!"}, Mensajes)
        frm.txtPrecioUnitario.EditValue = 4500D
        frm.Guardar()
        Assert.True(frm.Procesado)
        Assert.Equal(4500D, CDec(Valor("Select PrecioUnitario From VProductoPrecioMayorista Where IDEntidad=1 And IDProducto=@ID And Cantidad=10", New SqlParameter("@ID", ID))))
    End Sub

    <Fact>
    Public Sub InsumoSeAgregaAlProducto()
        ' An input made by the same Llenar, so its cost is 3000.
        Dim Insumo = Producto(" INSUMO", True)
        Dim frm As New frmProductoInsumo With {.IDProducto = Producto()}
        frm.Show()
        frm.cbxInsumo.EditValue = Insumo
        frm.txtCantidad.EditValue = 2D
        frm.AgregarInsumo()
        Assert.Equal(1, frm.dgv.RowCount)
        ' The row total is 2 units at the input's cost: 2 × 3000 = 6000.
        Assert.Equal(6000D, CDec(frm.dgv.GetRowCellValue(0, "Total")))
    End Sub

    <Fact>
    Public Sub ClasificacionNuevaSeGuardaYLaUsadaNoSeElimina()
        Dim frm As New frmClasificacion1
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtDescripcion.EditValue = Nombre
        Pulsar(frm.btnBotones, "Guardar")
        Assert.Equal(1, Valor("Select Count(*) From VTipoProducto Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre)))
        ' Classification 1 is in use by products, so its delete is refused and it is still in the
        ' view.
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "ID", 1)
        Respuesta = DialogResult.Yes
        Pulsar(frm.btnBotones, "Eliminar")
        Assert.Contains("Atencion: La clasificacion esta asignada a productos, no se puede eliminar!", Mensajes)
        Assert.Equal(1, Valor("Select Count(*) From VTipoProducto Where IDEntidad=1 And ID=1"))
    End Sub

    <Fact>
    Public Sub PrecioEspecialSeGuardaYSeElimina()
        Dim frm As New frmProductoPrecioEspecial With {.IDProducto = Producto()}
        frm.Show()
        frm.txtCantidad.EditValue = 3D
        frm.txtPrecioUnitario.EditValue = 4000D
        frm.Procesar(CSistema.NUMOperacionesABM.INS)
        ' The grid writes the special price as quantity x unit price: 3 x 4000.
        Assert.Equal("3 x 4000", frm.dgv.GetRowCellValue(0, "Descripcion"))
        Respuesta = DialogResult.Yes
        frm.Procesar(CSistema.NUMOperacionesABM.DEL)
        Assert.Equal(0, frm.dgv.RowCount)
    End Sub

    <Fact>
    Public Sub PrecioEditadoEnLaGrillaDePreciosSeGuarda()
        Dim ID = Producto()
        Dim frm As New frmProductoListaPrecio
        frm.Show()
        Dim Fila = BuscarFila(frm.dgv, "IDProducto", ID)
        frm.dgv.FocusedRowHandle = Fila
        ' Column "1" holds the prices of list 1, the list Dato reads.
        frm.dgv.FocusedColumn = frm.dgv.Columns("1")
        frm.dgv.SetRowCellValue(Fila, "1", 5800D)
        Pulsar(frm.btnBotones, "Guardar")
        Assert.Equal(5800D, CDec(Dato("Precio", ID)))
    End Sub

    <Fact>
    Public Sub PrecioCanceladoEnLaGrillaDePreciosNoSeGuarda()
        Dim ID = Producto()
        Dim frm As New frmProductoListaPrecio
        frm.Show()
        Dim Fila = BuscarFila(frm.dgv, "IDProducto", ID)
        frm.dgv.FocusedRowHandle = Fila
        frm.dgv.FocusedColumn = frm.dgv.Columns("1")
        frm.dgv.SetRowCellValue(Fila, "1", 5800D)
        Respuesta = DialogResult.Yes
        ' Cancelar, answered Yes, drops the edit to 5800, so the later Guardar leaves the price at
        ' 5000.
        Pulsar(frm.btnBotones, "Cancelar")
        frm.dgv.FocusedColumn = frm.dgv.Columns("Producto")
        Pulsar(frm.btnBotones, "Guardar")
        Assert.Equal(5000D, CDec(Dato("Precio", ID)))
    End Sub

    <Fact>
    Public Sub ListaDePrecioNuevaSeGuardaYSeElimina()
        Dim frm As New frmListPrecio
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtDescripcion.EditValue = Nombre
        Pulsar(frm.btnBotones, "Guardar")
        ' The new list's ID is read from the view so that its row can be focused for Eliminar.
        Dim ID As Integer = Valor("Select ID From VListaPrecio Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "ID", ID)
        Respuesta = DialogResult.Yes
        Pulsar(frm.btnBotones, "Eliminar")
        Assert.Equal(0, Valor("Select Count(*) From VListaPrecio Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID)))
    End Sub

    <Fact>
    Public Sub ClasificacionSeAsignaAlProductoSinClasificar()
        Dim ID = Producto()
        Dim frm As New frmClasificacionesProducto
        frm.Show()
        ' The product is ticked in the Sel column and classification 2 is chosen before Asociar.
        frm.dgvProducto.SetRowCellValue(BuscarFila(frm.dgvProducto, "ID", ID), "Sel", True)
        frm.lbClasificacion1.SelectedValue = 2
        frm.Asociar()
        Assert.Equal(2, Valor("Select IDTipoProducto From VProducto Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID)))
    End Sub

    <Fact>
    Public Sub ComplementoConSuOpcionYGuarnicionSeGuardan()
        Dim frm As New frmComplemento
        frm.Show()
        frm.txtComplemento.EditValue = Nombre
        frm.AgregarComplemento()
        frm.dgvComplemento.FocusedRowHandle = BuscarFila(frm.dgvComplemento, "Descripcion", Nombre)
        frm.txtDetalleComplemento.EditValue = "KETCHUP"
        frm.AgregarDetalle()
        Assert.Equal("KETCHUP", frm.dgvDetalleComplemento.GetRowCellValue(0, "Descripcion"))
        frm.txtDetalleComplemento.EditValue = "MOSTAZA"
        frm.AgregarDetalle()
        ' Row 0 is KETCHUP; once it is deleted, MOSTAZA moves up to row 0 and one option remains
        ' in the database.
        frm.dgvDetalleComplemento.FocusedRowHandle = 0
        Respuesta = DialogResult.Yes
        frm.btnEliminarDetalleComplemento.PerformClick()
        Assert.Equal("MOSTAZA", frm.dgvDetalleComplemento.GetRowCellValue(0, "Descripcion"))
        Assert.Equal(1, Valor("Select Count(*) From VDetalleComplemento Where IDEntidad=1 And Complemento=@N", New SqlParameter("@N", Nombre)))
        Dim Guarnicion As New frmGuarnicion
        Guarnicion.Show()
        Guarnicion.txtGuarnicion.EditValue = Nombre
        Guarnicion.Agregar()
        Assert.Equal(1, Valor("Select Count(*) From VGuarnicion Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre)))
    End Sub

    <Fact>
    Public Sub CargaPorCodigoDeBarraSumaALaExistencia()
        Dim ID = Producto()
        Dim frm As New frmProductoCargaAutomatica
        frm.Show()
        ' The reader field takes the product's barcode from the table, as a scanner would.
        frm.txtProducto.txtCodigo.EditValue = Valor("Select CodigoBarra From Producto Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID))
        frm.txtProducto.Buscar()
        frm.txtCantidad.EditValue = 3D
        frm.Agregar()
        Dim ID2 = Producto("B")
        frm.txtProducto.txtCodigo.EditValue = Valor("Select CodigoBarra From Producto Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID2))
        frm.txtProducto.Buscar()
        ' Each product starts with the stock of 7 it was created with: 7 + 3 = 10 and 7 + 2.5 =
        ' 9.5.
        frm.txtCantidad.EditValue = 2.5D
        frm.Agregar()
        frm.Guardar()
        Assert.Equal(10D, CDec(Valor("Select Existencia From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=@ID", New SqlParameter("@ID", ID))))
        ' The status column writes the stock with a comma for decimals.
        Assert.Equal("Stock: 10,00", frm.dgv.GetRowCellValue(0, "Estado"))
        Assert.Equal(9.5D, CDec(Valor("Select Existencia From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=@ID", New SqlParameter("@ID", ID2))))
    End Sub

    <Fact>
    Public Sub EtiquetaDelProductoSaleALaImpresoraDeEtiquetas()
        ' The label is looked for as a .prn file in the PDF folder of the user profile.
        Dim Carpeta = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Antes = Now
        Dim frm As New frmCodigoBarrasImprimir With {.Descripcion = Nombre, .CodigoBarras = "7840001000042", .Precio = 9500, .Cantidad = 2}
        frm.Show()
        frm.lueConfiguracion.EditValue = 1
        frm.Imprimir()
        Dim Etiqueta As String = Nothing
        ' The file can appear after Imprimir returns, so the folder is polled up to 50 times every
        ' 200 ms, about ten seconds, for a file written from one second before the print onward
        ' that contains this test's name.
        For Intento = 1 To 50
            Etiqueta = IO.Directory.GetFiles(Carpeta, "*.prn").Where(Function(a) IO.File.GetLastWriteTime(a) >= Antes.AddSeconds(-1)).
                       Select(Function(a) IO.File.ReadAllText(a)).FirstOrDefault(Function(t) t.Contains(Nombre))
            If Etiqueta IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        ' If no such file appears, Etiqueta stays Nothing and this check fails.
        Assert.Contains("B20,60,0,E30,2,4,60,B,""7840001000042""", Etiqueta)
    End Sub

    'En la impresion multiple se quita el producto elegido en la grilla, no el del ultimo clic
    <Fact>
    Public Sub ImpresionMultipleQuitaElProductoElegido()
        Dim frm As New frmCodigoBarrasImpresionMultiple
        frm.Show()
        For Each Codigo In {"7840001000011", "7840001000028", "7840001000035"}
            frm.txtProducto.txtCodigo.EditValue = Codigo
            frm.txtProducto.Buscar()
            frm.AgregarProducto()
        Next
        ' Row 1 holds the second code, so after QuitarProducto the first and third remain, in that
        ' order.
        frm.dgv.FocusedRowHandle = 1
        frm.QuitarProducto()
        Assert.Equal({"7840001000011", "7840001000035"}, Enumerable.Range(0, frm.dgv.RowCount).Select(Function(i) frm.dgv.GetRowCellValue(i, "CodigoBarra").ToString))
    End Sub

    <Fact>
    Public Sub HistoricoDelProductoIncluyeLosMovimientosDeHoy()
        Dim frm As New frmHistoricoProductoPrecio With {.IDProducto = 4, .Producto = "ARROZ", .CodigoBarra = "7840001000042"}
        frm.Show()
        ' The grid must list as many rows as product 4 has in its history over the last six
        ' months.
        Assert.Equal(CInt(Valor("Select Count(*) From VHistoricoProducto Where IDEntidad=1 And IDProducto=4 And Fecha>=@D", New SqlParameter("@D", Today.AddMonths(-6)))), frm.dgv.RowCount)
        ' A nonzero count keeps the comparison above from passing with both sides at zero.
        Assert.NotEqual(0, frm.dgv.RowCount)
    End Sub

End Class
