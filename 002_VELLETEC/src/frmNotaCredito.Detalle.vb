' Loads a saved credit note into the form and builds a new one's detail lines, using the datatable
' dtDetalle as the single source for the product grid and the totals. CargarOperacion reads the
' header by transaction ID or by the typed number, fills the fields and audit labels, then loads
' the detail and locks the document. AgregarComprobante copies lines from a chosen invoice, and
' AgregarDetalle adds one product line at a time. Each path ends in ListarProductos, which rebinds
' the grid, recalculates the totals and locks or unlocks client and timbrado. dtDetalle must
' already exist before the add methods run, because they call Rows.Clear and NewRow on it.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES
    'VARIABLES

    'CONTROLES

    Public Sub CargarOperacion(ByVal IDTransaccion As Integer)

        ' A positive ID loads that exact transaction; zero or less falls back to searching by the
        ' number typed in txtNro.
        Dim consulta As String = ""

        'Control
        If IDTransaccion > 0 Then
            consulta = "Select * From VNotaCredito Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            consulta = "Select * From VNotaCredito Where IDEntidad=" & vgIDEntidad & " And Numero=" & Val(txtNro.Text)
        End If

        'Traemos datos
        Dim dtOperacion As DataTable = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

        ' A Nothing result means the query itself did not run, so the method returns without a
        ' message; an empty result does show a warning.
        If dtOperacion Is Nothing Then
            Exit Sub
        End If

        If dtOperacion.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim oRow As DataRow

        oRow = dtOperacion.Rows(0)

        ' The ID is overwritten with the stored one, so a search by number still gets the real
        ' transaction ID for the detail query below.
        IDTransaccion = oRow("IDTransaccion")

        '1. DATOS DEL FORMULARIO
        'Nro
        CSistema.CargarRowEnControl(oRow, "Numero", txtNro, False)
        'Nro Comprobante
        CSistema.CargarRowEnControl(oRow, "NroComprobante", txtNroComprobante, False)
        'Cliente
        OcxCliente1.Seleccionar(oRow("IDCliente").ToString)
        'Fecha
        CSistema.CargarRowEnControl(oRow, "FechaEmision", txtFecha, False)
        'Sucursal
        CSistema.CargarRowEnControl(oRow, "Sucursal", txtSucursal, False)
        'Pto Exp
        CSistema.CargarRowEnControl(oRow, "Deposito", txtDeposito, False)
        'Factura
        CSistema.CargarRowEnControl(oRow, "Factura", txtComprobanteFactura, False)
        'Fecha de Factura
        CSistema.CargarRowEnControl(oRow, "FacturaFecha", txtFechaFactura, False)
        'Total de Factura
        CSistema.CargarRowEnControl(oRow, "FacturaTotal", txtTotalFactura, False)
        'Total
        CSistema.CargarRowEnControl(oRow, "Total", txtTotal, False)
        'Totales
        CSistema.CargarRowEnControl(oRow, "TotalDiscriminado", txtTotalDiscriminado, False)
        'Totales
        CSistema.CargarRowEnControl(oRow, "TotalImpuesto", txtTotalIVA, False)
        'Timbrado
        CSistema.CargarRowEnControl(oRow, "Timbrado", txtTimbrado, False)

        'Formato
        txtTotal.Text = CSistema.FormatoMoneda(txtTotal.Text, False)
        ' The totals are reformatted as currency after loading because CargarRowEnControl is
        ' called here with False and leaves the raw values.
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(txtTotalDiscriminado.Text, False)
        txtTotalIVA.Text = CSistema.FormatoMoneda(txtTotalIVA.Text, False)

        'Auditoria
        Dim Auditoria As String
        'Insertado por
        Auditoria = (oRow("Usuario") & " - ")
        ' The creation date and time both come from FechaTransaccion and are joined after the
        ' user, giving text such as "user - date time".
        Auditoria = Auditoria & CDate(oRow("FechaTransaccion")).ToShortDateString & " "
        Auditoria = Auditoria & CDate(oRow("FechaTransaccion")).ToShortTimeString
        lblRegistro.Text = Auditoria
        lblRegistro.Visible = True

        'Anulado por
        If oRow("Anulado") Then
            ' Cancellation uses its own user and date columns, and is shown only when the row's
            ' Anulado flag is true.
            Auditoria = (oRow("UsuarioAnulacion") & " - ")
            Auditoria = Auditoria & CDate(oRow("FechaAnulacion")).ToShortDateString & " "
            Auditoria = Auditoria & CDate(oRow("FechaAnulacion")).ToShortTimeString
            lblRegistroAnulacion.Text = Auditoria
            lblRegistroAnulacion.Visible = True

            'Anulado
            lblAnulado.Visible = True
        Else
            ' Both labels are hidden again in the else branch so that values from a previously
            ' loaded cancelled note do not stay visible.
            lblRegistroAnulacion.Visible = False
            'Anulado
            lblAnulado.Visible = False
        End If

        '2. DETALLE
        Dim consultaDetalle As String = ""

        If IDTransaccion > 0 Then
            ' IDTransaccion here is the value read from the row, not the parameter, so searches by
            ' number also reach this query.
            consultaDetalle = "Select * From VDetalleNotaCredito Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        'Limpiamos el datatable antes de cargar el detalle
        dtDetalle = Nothing

        'Traemos el detalle
        dtDetalle = CSistema.ExecuteToDataTable(consultaDetalle, "", 30, True, True, True)

        ' The grid is only relisted when the detail query returns a table; otherwise the grid
        ' keeps whatever it showed before.
        If dtDetalle IsNot Nothing Then
            ListarProductos()
        End If

        'Ya no es nuevo
        vNuevo = False

        ' The loaded note is shown read-only; vNuevo is cleared first so other code treats it as
        ' an existing document.
        BloquearDocumento(True)


    End Sub

    Public Sub AgregarComprobante()

        'Validar
        If txtTimbrado.EditValue Is Nothing Or txtTimbrado.EditValue = "" Then
            ' Timbrado is checked before the client because both become read-only once lines
            ' exist.
            MessageBox.Show("Ingrese el Timbrado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtTimbrado.Focus()
            Exit Sub
        End If


        'Validar
        If OcxCliente1.txtRUC.EditValue Is Nothing Then
            ' The RUC is tested for Nothing and for an empty string in two separate steps, and
            ' either case stops here.
            MessageBox.Show("Ingrese un cliente!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OcxCliente1.txtRUC.Focus()
            Exit Sub
        End If

        'Validar
        If OcxCliente1.txtRUC.EditValue = "" Then
            MessageBox.Show("Ingrese un cliente!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OcxCliente1.txtRUC.Focus()
            Exit Sub
        End If

        Dim frm As New frmNotaCreditoSeleccionarFactura2
        frm.IDCliente = OcxCliente1.IDCliente
        ' Procesado, IDTransaccion and ParaAnular are read right after this call, so the selection
        ' is expected to be finished when it returns.
        FGMostrarFormulario(Me, frm, "FACTURAS NOTA DE CREDITO", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, True, True)

        'Validamos
        If frm.Procesado = False Then
            Exit Sub
        End If

        ' The invoice lines are sorted by ID so the copied detail keeps the invoice's line order.
        dtVenta = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & frm.IDTransaccion & " Order By ID", "", 30, True, True, True)

        If dtVenta Is Nothing Then
            Exit Sub
        End If

        If dtVenta.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Existing detail is cleared even when the invoice is not for cancellation, which leaves
        ' an empty detail to be filled with AgregarDetalle.
        dtDetalle.Rows.Clear()

        ' Invoice number and date come from the first line, while the invoice total is the sum of
        ' the Total column over all lines.
        Dim oRow As DataRow = dtVenta.Rows(0)

        'Seleccionar Factura

        'Nro Fac
        txtComprobanteFactura.EditValue = oRow("Comprobante")
        'Fecha de Factura
        txtFechaFactura.EditValue = CDate(oRow("FechaEmision")).ToShortDateString
        'Total de Factura
        txtTotalFactura.EditValue = CSistema.FormatoMoneda(CSistema.dtSumColumn(dtVenta, "Total"), False)
        'Para Anulacion
        chkParaAnulacion.Checked = frm.ParaAnular

        'Si es para anulacion, pues ya pasamos el detalle directamente
        If frm.ParaAnular = True Then

            'Agregamos el detalle
            For Each orow1 As DataRow In dtVenta.Rows

                ' Each invoice line is copied with its own amounts, so a cancellation credits
                ' exactly what was invoiced; Codigo is filled from CodigoBarra.
                Dim NewRow As DataRow = dtDetalle.NewRow
                NewRow("ID") = orow1("ID")
                NewRow("Codigo") = orow1("CodigoBarra")
                NewRow("CodigoBarra") = orow1("CodigoBarra")
                NewRow("Producto") = orow1("Producto")
                NewRow("Impuesto") = orow1("Impuesto")
                NewRow("P. Uni.") = orow1("PrecioUnitario")
                NewRow("Cantidad") = orow1("Cantidad")
                NewRow("Total") = orow1("Total")
                NewRow("TotalDiscriminado") = orow1("TotalDiscriminado")
                NewRow("TotalImpuesto") = orow1("TotalImpuesto")

                'Y lo agregamos
                dtDetalle.Rows.Add(NewRow)

            Next

        End If

        'Cargamos el IDTransaccionFactura
        Me.IDTransaccionFactura = frm.IDTransaccion

        ' After the copy, ListarProductos recalculates the document totals from the new lines and
        ' locks client and timbrado when lines exist.
        ListarProductos()

    End Sub

    ''' <summary>
    ''' Adds one line in three steps: pick a product, enter quantity, total and note, then read the
    ''' product's tax factor from VProducto.
    ''' </summary>
    Public Sub AgregarDetalle()

        'Añadimos el producto
        Dim frm As New frmProductoSeleccionar

        FGMostrarFormulario(Me, frm, "", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, False)

        ' Cancelling either form adds nothing and leaves dtDetalle unchanged.
        If frm.Procesado = False Then
            Exit Sub
        End If

        'Ingresar cantidad
        Dim frm1 As New frmNotaCreditoSeleccionarProducto

        frm1.IDProducto = frm.IDProducto
        FGMostrarFormulario(Me, frm1, "", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm1.Procesado = False Then
            Exit Sub
        End If


        'Cargamos el precio
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VProducto Where IDEntidad=" & vgIDEntidad & " And ID=" & frm.IDProducto & " ", "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow1 As DataRow = dt.Rows(0)

        ' ID is set to 0, unlike the lines copied from an invoice, which keep the invoice line ID.
        Dim NewRow As DataRow = dtDetalle.NewRow
        NewRow("ID") = 0
        NewRow("IDProducto") = oRow1("ID")
        NewRow("Codigo") = oRow1("CodigoBarra")
        NewRow("CodigoBarra") = oRow1("CodigoBarra")
        ' A non-empty note is appended to the description, for example "Description - note".
        If frm1.Observacion.ToString.Length > 0 Then
            NewRow("Producto") = oRow1("Descripcion") & " - " & frm1.Observacion.ToString
        Else
            NewRow("Producto") = oRow1("Descripcion")
        End If
        NewRow("Impuesto") = oRow1("Impuesto")
        ' The unit price comes from the entered total and quantity; for example, 110000 over 2
        ' gives 55000.
        NewRow("P. Uni.") = frm1.Total / frm1.Cantidad
        NewRow("Cantidad") = frm1.Cantidad
        NewRow("Total") = frm1.Total
        NewRow("Observacion") = frm1.Observacion.ToString
        ' The amount without tax is the total divided by the product's FactorDiscriminado, and the
        ' tax is the remainder; with 110000 and a factor of 1.1 that gives 100000 and 10000.
        NewRow("TotalDiscriminado") = frm1.Total / oRow1("FactorDiscriminado")
        NewRow("TotalImpuesto") = frm1.Total - (frm1.Total / oRow1("FactorDiscriminado"))

        'Y lo agregamos
        dtDetalle.Rows.Add(NewRow)
        ListarProductos()

    End Sub

    ''' <summary>
    ''' Rebinds dtDetalle to the grid and derives every document total from its rows, so it has to
    ''' run after any change to the detail.
    ''' </summary>
    Public Sub ListarProductos()

        'Productos
        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Formato
        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

        'Ocultamos las columnas que no existaran en la grilla
        CSistema.DataGridColumnasVisibles(dgvProducto, {"Codigo", "Producto", "CodigoBarra", "Impuesto", "P. Uni.", "Cantidad", "Total"})

        'Columnas numericas
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 2)

        ' The only difference between the branches is the boolean passed for P. Uni. and Total;
        ' system currency 0 gets False and any other value gets True.
        If vgLicenciaMonedaSistema = 0 Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"P. Uni.", "Total"}, False, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgvProducto, {"P. Uni.", "Total"}, True, 2)
        End If

        'Columnas centradas
        CSistema.DataGridColumnasCentradas(dgvProducto, {"CodigoBarra", "Impuesto"})

        'Columnas auto
        CSistema.DataGridColumnasBestFill(dgvProducto, {"Producto"})


        'En guaranies es mas dificil que todos los totales cuadren
        If vgLicenciaMonedaSistema = 0 Then
            'El total del documento
            txtTotalDiscriminado.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "TotalDiscriminado"), False, 2)
            ' The three totals are sums over dtDetalle, so values loaded from the header in
            ' CargarOperacion are replaced by these sums.
            txtTotalIVA.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "TotalImpuesto"), False, 2)
            txtTotal.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "Total"), False, 2)
        Else
            'El total del documento
            txtTotalDiscriminado.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "TotalDiscriminado"), True, 2)
            txtTotalIVA.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "TotalImpuesto"), True, 2)
            txtTotal.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "Total"), True, 2)
        End If

        'Campos
        If dtDetalle.Rows.Count = 0 Then
            ' Client and timbrado can be changed only while the detail is empty.
            OcxCliente1.SoloLectura = False
            txtTimbrado.Properties.ReadOnly = False
        Else
            ' Once a line exists they become read-only, so the lines always match the client and
            ' timbrado they were entered under.
            OcxCliente1.SoloLectura = True
            txtTimbrado.Properties.ReadOnly = True
        End If

        ' This shows the number of lines, not the sum of quantities; two lines of 5 units each
        ' show 2.
        txtCantidadTotal.Text = dtDetalle.Rows.Count

    End Sub

    ''' <summary>
    ''' Opens the recent-numbers view for the current timbrado in credit-note mode and copies the
    ''' chosen number into the comprobante field.
    ''' </summary>
    Public Sub VerInformacionTimbrado()

        Dim frm As New frmTicketVentaVerUltimasFacturas
        frm.IDPuntoExpedicion = Me.IDTimbrado
        frm.NotaCredito = True
        FGMostrarFormulario(Me, frm, "Informacion del Timbrado", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' Closing the form without choosing a number leaves the comprobante unchanged.
        If frm.Procesado = False Then
            Exit Sub
        End If

        'Busqueda
        txtNroComprobante.EditValue = frm.Numero
        ' The new number is checked against the timbrado's range from txtDesde to txtHasta right
        ' after it is set.
        AlertaNumeracion(txtDesde.EditValue, txtHasta.EditValue, txtNroComprobante.EditValue)

    End Sub


End Class
