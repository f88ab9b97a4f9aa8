' Drives the stock movement, inventory and minimum-stock screens against the demo database and
' checks the stock of product 4 in deposit 1 as read from VExistenciaDeposito. Each test first
' runs Preparar and logs in, and if needed tops the stock up to 10 with its own entry. Every
' movement and inventory saved through these tests carries the instance's Observacion tag. Dispose
' closes all forms and then annuls every tagged record still active, which reverses the stock
' changes the tests made.
Imports System.Data.SqlClient

''' <summary>Movimientos de stock, inventarios y existencia por deposito, sobre el producto 4 de la
''' demostracion; lo que una prueba registra lleva su observacion y se anula al final.</summary>
Public Class ExistenciaTests
    Implements IDisposable

    ''' <summary>
    ''' The tag is built from the last nine digits of the clock ticks, so ticks ending in 123456789
    ''' give "PRUEBA 123456789". Dispose annuls only rows that carry this exact text.
    ''' </summary>
    ReadOnly Observacion As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    Dim CArchivoInicio As New CArchivoInicio

    Public Sub New()
        Preparar()
        IniciarSesion()
        ' Las ventas de las otras pruebas bajan la existencia del producto 4: una entrada propia, que se anula al final, deja 10.
        If Existencia() < 10 Then
            ' Existencia is read again here, so a stock of 6 becomes an entry of 4. The form and
            ' messages this leaves behind are cleared so that tests compare Mensajes starting from
            ' empty.
            Movimiento(1, 10 - Existencia())
            CerrarFormularios()
            Mensajes.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Forms are closed first, so no open screen still holds a record while it is annulled.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        For Each Fila As DataRow In New CSistema().ExecuteToDataTable("Select IDTransaccion From Movimiento Where IDEntidad=1 And Anulado=0 And Observacion=@O", {New SqlParameter("@O", Observacion)}).Rows
            Ejecutar("Exec SpMovimientoTPV @IDEntidad=1, @IDTransaccion=@ID, @Operacion='ANULAR', @IDUsuario=1", New SqlParameter("@ID", Fila(0)))
        Next
        For Each Fila As DataRow In New CSistema().ExecuteToDataTable("Select IDTransaccion From Inventario Where IDEntidad=1 And Anulado=0 And Observacion=@O", {New SqlParameter("@O", Observacion)}).Rows
            Ejecutar("Exec SpInventario @IDEntidad=1, @IDTransaccion=@ID, @Operacion='ANULAR', @IDUsuario=1", New SqlParameter("@ID", Fila(0)))
        Next
    End Sub

    Private Function Existencia() As Decimal
        Return Valor("Select Existencia From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=4")
    End Function

    ''' <summary>Un movimiento del producto 4 en frmMovimientoStock (tipo 1 entrada al deposito 1, 2 salida de el), hasta el boton GUARDAR.</summary>
    Private Function Movimiento(Tipo As Integer, Cantidad As Decimal) As frmMovimientoStock
        ' Shown before Nuevo, as the user would open it. Buscar finds the product, CargarProducto
        ' adds the line with the quantity, and Guardar with INS saves it. The form stays open so
        ' callers can read IDTransaccion or annul the movement.
        Dim frm As New frmMovimientoStock
        frm.Show()
        frm.Nuevo()
        frm.cbxTipoOperacion.EditValue = Tipo
        ' Tipo 1 fills only the entry deposit; any other value fills only the exit deposit.
        If Tipo = 1 Then frm.cbxDepositoEntrada.EditValue = 1 Else frm.cbxDepositoSalida.EditValue = 1
        frm.txtObservacion.EditValue = Observacion
        frm.OcxCodigoBarra2.txtCodigo.EditValue = "7840001000042"
        frm.OcxCodigoBarra2.Buscar()
        frm.txtCantidad.EditValue = Cantidad
        frm.CargarProducto()
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
        Return frm
    End Function

    Private Function Salida(Cantidad As Decimal) As frmMovimientoStock
        Return Movimiento(2, Cantidad)
    End Function

    <Fact>
    Public Sub SalidaDeStockBajaLaExistenciaYAnuladaLaDevuelve()
        Dim Antes = Existencia()
        Dim frm = Salida(2)
        Assert.Equal(Antes - 2, Existencia())
        Assert.Equal("SALIDA", Valor("Select Operacion From VMovimiento Where IDEntidad=1 And IDTransaccion=@ID", New SqlParameter("@ID", frm.IDTransaccion)))
        ' Yes answers the annulment's question; with None the timer would close it unanswered.
        Respuesta = DialogResult.Yes
        frm.Guardar(CSistema.NUMOperacionesRegistro.ANULAR)
        Assert.Equal(Antes, Existencia())
        Assert.True(frm.lblAnulado.Visible)
    End Sub

    <Fact>
    Public Sub SalidaMayorALaExistenciaNoSeCarga()
        Dim Antes = Existencia()
        ' With a stock of 10 this asks for 11. The expected messages come in order: the stock
        ' check rejects the line, then Guardar finds no detail, so nothing is saved.
        Salida(Antes + 1)
        Assert.Equal({"Atención: Stock insuficiente! El sistema tiene " & Antes & " producto(s) registrado(s)",
                      "Atencion: El documento no tiene ningun producto cargado en su detalle! Favor revisar."}, Mensajes)
        Assert.Equal(Antes, Existencia())
    End Sub

    <Fact>
    Public Sub ImprimirElMovimientoSinImpresoraPideElegirla()
        Dim Impresora = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", "")
        CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", "")
        Try
            ' A Nothing action makes the timer log "Abierto: frmSeleccionarImpresoras" and simply
            ' close the selector once it has loaded.
            Dialogos.Add("frmSeleccionarImpresoras", Nothing)
            Salida(1).Imprimir()
            Assert.Contains("Abierto: frmSeleccionarImpresoras", Mensajes)
        Finally
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", Impresora)
        End Try
    End Sub

    <Fact>
    Public Sub InventarioProcesadoDejaElConteoYSeListaEnLosDelDia()
        Dim Antes = Existencia()
        Dim ID As Integer
        ' This runs once frmInventario is modal and loaded. It counts 7 on the first detail row,
        ' processes it, and copies the new transaction into ID through the closure.
        Dialogos.Add("frmInventario", Sub(f)
                                          Dim frm = DirectCast(f, frmInventario)
                                          frm.btnNuevo.PerformClick()
                                          frm.cbxDepositoSalida.EditValue = 1
                                          frm.txtObservacion.EditValue = Observacion
                                          frm.OcxCodigoBarra2.txtCodigo.EditValue = "7840001000042"
                                          frm.OcxCodigoBarra2.Buscar()
                                          frm.dgvProducto.SetRowCellValue(0, "Conteo", 7D)
                                          frm.btnProcesar.PerformClick()
                                          ID = frm.IDTransaccion
                                          frm.Close()
                                      End Sub)
        Dim Lista As New frmInventario2
        Lista.Show()
        Lista.btnAgregar.PerformClick()
        ' The stock becomes the counted 7, while DetalleInventario.Sistema keeps the earlier
        ' stock, for example 10.
        Assert.Equal(7D, Existencia())
        Assert.Equal(Antes, CDec(Valor("Select Sistema From DetalleInventario Where IDEntidad=1 And IDTransaccion=@ID And IDProducto=4", New SqlParameter("@ID", ID))))
        Assert.Equal(7D, CDec(Lista.dgv.GetRowCellValue(BuscarFila(Lista.dgv, "IDTransaccion", ID), "Conteo")))
    End Sub

    <Fact>
    Public Sub ExistenciaMinimaGuardadaSeMuestraConLaExistencia()
        Try
            Dim frm As New frmExistenciaMinima With {.IDProducto = 4}
            frm.Show()
            Assert.Equal(1, frm.dgv.RowCount)
            frm.txtMinimo.EditValue = 30D
            Pulsar(frm.btnBotones, "Guardar")
            Assert.Equal(30D, CDec(frm.dgv.GetRowCellValue(0, "ExistenciaMinima")))
            Assert.Equal(Existencia(), CDec(frm.dgv.GetRowCellValue(0, "Existencia")))
        Finally
            ' Runs even when an assertion fails, so the saved minimum never reaches other tests.
            Ejecutar("Delete From ExistenciaMinima Where IDEntidad=1 And IDProducto=4")
        End Try
    End Sub

    <Fact>
    Public Sub StockDelProductoPorDeposito()
        Dim frm As New frmProductoStock With {.IDProducto = 4}
        frm.Show()
        Assert.Equal("ARROZ 1 KG", frm.lblTitulo.Text)
        Assert.Equal(Existencia(), CDec(frm.dgv.GetRowCellValue(0, "Existencia")))
    End Sub

End Class
