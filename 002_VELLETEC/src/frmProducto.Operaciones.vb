' Handles the product form's operations: loading and resizing a product image, opening helper
' forms for classifications, barcodes, supplies, wholesale and special prices, and keeping the
' cost, tax-included cost and margin labels consistent. Helper forms open modally, and when one
' reports Procesado the form reloads the affected combo or calls ObtenerInformacion to refresh its
' data. Price, cost and the cbxImpuesto lookup feed CalculoUtilidad, which strips tax from the
' price and writes the margin labels. Nuevo decides whether Aceptar or F8 inserts or updates, and
' whether the two cost fields sync on every edit or only when a field is left.
Imports System.IO
Partial Public Class frmProducto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Re-entrancy guard for the two cost EditValueChanged handlers. Each handler writes the other
    ''' field, which raises the other handler, so while this is True the nested call exits instead
    ''' of writing back and looping.
    ''' </summary>
    Private vCostoActualizando As Boolean = False

#Region "METODOS"
    ''' <summary>
    ''' Lets the user pick an image file, shows it in pbxImagen scaled to fit 150x120, and shows the
    ''' file size in lblBytes.
    ''' </summary>
    Sub SeleccionarImagen()

        Dim FilePath As String = ""

        If (FilePath = "") Then
            ' FilePath starts empty, so the dialog opens on the desktop.
            FilePath = My.Computer.FileSystem.SpecialDirectories.Desktop
        End If

        Dim DialogoImagen As New OpenFileDialog
        DialogoImagen.AddExtension = True
        DialogoImagen.AutoUpgradeEnabled = True
        DialogoImagen.CheckFileExists = True
        DialogoImagen.CheckPathExists = True
        DialogoImagen.DefaultExt = "jpg"
        DialogoImagen.DereferenceLinks = True
        DialogoImagen.Filter = "Todos |*.*|Bitmap (*.bmp)|*.bmp|JPG (*.jpg*)|*.jpg*|PNG (*.png*)|*.png*|GIF (*.gif*)|*.gif*"
        DialogoImagen.InitialDirectory = FilePath
        DialogoImagen.Multiselect = False
        ' The dialog result is not read. A cancelled dialog leaves FileName empty, and the
        ' FileExists check below turns that into an early exit.
        DialogoImagen.ShowDialog()


        'Controlar si el archivo seleccionado existe
        If FileIO.FileSystem.FileExists(DialogoImagen.FileName) = False Then
            Exit Sub
        End If

        ' GetExtension returns an empty string for a name with no extension, and that case is
        ' rejected before the file is opened.
        Dim extensionArchivo As String = IO.Path.GetExtension(DialogoImagen.FileName)

        If extensionArchivo = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("El archivo seleccinado no tiene una extensión válida",
                                                       "Error de selección",
                                                       MessageBoxButtons.OK,
                                                       MessageBoxIcon.Error)
            Exit Sub
        End If

        'Almacenar el archivo como FileStream
        Using Archivo As New FileStream(DialogoImagen.FileName, FileMode.Open, FileAccess.Read)

        'Almacenar el archivo en la Imagen
        pbxImagen.Image = System.Drawing.Image.FromStream(Archivo)

        'Establecer el tamaño del archivo
        Dim LongitudImagen As New Decimal
        ' CalculaTamaño receives the unit by reference and may change it along with the scaled
        ' number, so the label shows whatever unit it picks.
        Dim UnidadMedida As String = "Bytes"
        Dim Tamano As String = "0"
        LongitudImagen = Archivo.Length
        Tamano = CSistema.CalculaTamaño(LongitudImagen, UnidadMedida)
        lblBytes.Text = CSistema.FormatoNumero(Tamano, True, 2) & " " & UnidadMedida

        ' GDI+ needs the source stream open for as long as an image loaded with FromStream is
        ' used, so the resized copy is drawn and the original disposed while still inside the
        ' Using block. The new Bitmap no longer depends on the stream once it is closed.
        Dim ImagenOriginal As Image = pbxImagen.Image
        pbxImagen.Image = ResizeImage(ImagenOriginal, New Size(150, 120), True)
        ImagenOriginal.Dispose()

        'Cerrar el archivo y liberar recursos
        Archivo.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Returns a new Bitmap that the caller owns; the input image is not disposed. With
    ''' preserveAspectRatio it uses the smaller of the two scale factors so the result fits inside
    ''' size. Example: 300x200 into 150x120 gives factors 0.5 and 0.6, picks 0.5, and returns
    ''' 150x100. Without it the image is stretched to exactly size.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal image As Image, ByVal size As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image

        Dim Width As Integer
        Dim Height As Integer
        If preserveAspectRatio Then
            Dim originalWidth As Integer = image.Width
            Dim originalHeight As Integer = image.Height
            Dim percentWidth As Single = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng(size.Height) / CSng(originalHeight)
            Dim percent As Single = If(percentHeight < percentWidth, percentHeight, percentWidth)
            Width = CInt(originalWidth * percent)
            Height = CInt(originalHeight * percent)
        Else
            Width = size.Width
            Height = size.Height
        End If
        Dim newImage As Image = New System.Drawing.Bitmap(Width, Height)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)

            ' Bicubic interpolation gives smoother downscaling than the default mode, at some
            ' extra drawing cost.
            graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, Width, Height)

        End Using

        Return newImage

    End Function
    ''' <summary>
    ''' Shows the capture form modally and copies its Imagen into the picture box, whatever value
    ''' that property holds when the form closes.
    ''' </summary>
    Sub CapturarImagen()
        Dim frm As New frmWebCam
        frm.ShowDialog()
        pbxImagen.Image = frm.Imagen
    End Sub
    Private Function getThumbnailImageAbort() As System.Boolean
        Return True
    End Function
    ''' <summary>
    ''' Opens the first classification form in selection mode. When it reports Procesado, the combo
    ''' is reloaded from VTipoProducto for the current vgIDEntidad before the returned
    ''' IDTipoProducto is selected. The reload comes first so that an entry just created in the form
    ''' is in the list and can be selected.
    ''' </summary>
    Sub AdministrarClasificacion1()

        Dim frm As New frmClasificacion1
        frm.Seleccionar = True

        FGMostrarFormulario(Me, frm, "Clasificacion 1 ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Controlar si esta dispoinible en la base
        CSistema.SqlToComboBox(cbxClasificacion1,
                               "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        CSistema.CargarValorEnControl(frm.IDTipoProducto, cbxClasificacion1)

    End Sub
    ''' <summary>
    ''' Same flow as AdministrarClasificacion1, using frmClasificacion2, the VLinea view and the
    ''' returned IDLinea.
    ''' </summary>
    Sub AdministrarClasificacion2()

        Dim frm As New frmClasificacion2
        frm.Seleccionar = True

        FGMostrarFormulario(Me, frm, "Clasificacion 2 ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Controlar si esta dispoinible en la base
        CSistema.SqlToComboBox(cbxClasificacion2,
                               "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        CSistema.CargarValorEnControl(frm.IDLinea, cbxClasificacion2)

    End Sub
    ''' <summary>
    ''' Same flow as AdministrarClasificacion1, using frmClasificacion3, the VSubLinea view and the
    ''' returned IDSubLinea.
    ''' </summary>
    Sub AdministrarClasificacion3()

        Dim frm As New frmClasificacion3
        frm.Seleccionar = True

        FGMostrarFormulario(Me, frm, "Clasificacion 3 ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Controlar si esta dispoinible en la base
        CSistema.SqlToComboBox(cbxClasificacion3,
                               "Select ID, Descripcion From VSubLinea Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        CSistema.CargarValorEnControl(frm.IDSubLinea, cbxClasificacion3)

    End Sub
    ''' <summary>
    ''' Opens the label print form with one copy of the current description, barcode and price.
    ''' </summary>
    Sub ImprimirCodigoBarras()
        Dim frm As New frmCodigoBarrasImprimir
        frm.Descripcion = txtDescripcion.Text
        frm.CodigoBarras = txtCodigoBarra.Text
        ' A price that is not numeric is sent as 0. CInt rounds to the nearest integer, ties to
        ' even, so "12.5" becomes 12.
        frm.Precio = If(IsNumeric(txtPrecio.Text), CInt(txtPrecio.Text), 0)
        frm.Cantidad = 1

        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Asks the database function FGenerarCodigoBarra for a barcode for the current entity and puts
    ''' the scalar result in txtCodigoBarra. If the query throws, the exception is swallowed and the
    ''' field keeps its previous value.
    ''' </summary>
    Sub GenerarCodigoBarra()

        Try


            Dim Consulta As String = "Select dbo.FGenerarCodigoBarra(" & vgIDEntidad & ")"

            Dim CodigoBarra As String = CSistema.ExecuteScalar(Consulta, "", 10, True, True)
            txtCodigoBarra.EditValue = CodigoBarra
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Copies barcode, description, price and tax from a product chosen in the search form into
    ''' this form. If the search is not confirmed, nothing is copied.
    ''' </summary>
    Sub BuscarProducto()
        Dim frm As New frmBuscarProducto
        FGMostrarFormulario(Me, frm, "Buscar producto", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        If frm.Procesado = False Then
            Exit Sub
        End If

        txtCodigoBarra.EditValue = frm.CodigoBarra
        txtDescripcion.EditValue = frm.Descripcion
        txtPrecio.EditValue = frm.Precio

        ' The tax text is mapped to a lookup value: "10" to 1, "5" to 2, "0" to 3. Any other text
        ' falls back to 1.
        Select Case (frm.Impuesto)

            Case "10"
                cbxImpuesto.EditValue = 1
            Case "5"
                cbxImpuesto.EditValue = 2
            Case "0"
                cbxImpuesto.EditValue = 3
            Case Else
                cbxImpuesto.EditValue = 1

        End Select

    End Sub
    ''' <summary>
    ''' Opens the supply editor for the current IDProducto, then relists supplies whatever the
    ''' editor's outcome, so the grid and margin labels reflect any change made there.
    ''' </summary>
    Sub Insumo()

        Dim frm As New frmProductoInsumo
        frm.IDProducto = IDProducto
        FGMostrarFormulario(Me, frm, "Insumo", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)
        ListarInsumos()

    End Sub
    ''' <summary>
    ''' Reloads the supply grid for the current entity and product, hides the key columns, formats
    ''' Costo and Total with 2 decimals and Cantidad with 3, then calls CalculoUtilidad so the
    ''' labels use the new totals.
    ''' </summary>
    Sub ListarInsumos()
        CSistema.DataGridFormat(dgvInsumo, CSistema.NUMFormatoGrilla.MINI)
        CSistema.SqlToDataGrid(dgvInsumo, "Select * From VProductoInsumo Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & IDProducto & " ", "", 30, True)
        CSistema.DataGridColumnasOculas(dgvInsumo, {"IDEntidad", "IDProducto", "Producto", "IDProductoInsumo"})
        CSistema.DataGridColumnasNumericas(dgvInsumo, {"Costo", "Total"}, False, 2)
        CSistema.DataGridColumnasNumericas(dgvInsumo, {"Cantidad"}, True, 3)

        dgvInsumo.BestFitColumns()

        CalculoUtilidad()

    End Sub
    ''' <summary>
    ''' Works out the margin from txtPrecio and txtCosto and writes it to lblUtilidad, and writes
    ''' the supply grid total to lblCostoInsumo. Price and cost are read straight from the editors,
    ''' so both must hold a value that converts to Decimal.
    ''' </summary>
    Sub CalculoUtilidad()

        Dim CostoInsumo As Decimal = txtCosto.EditValue
        Dim CostoMercaderia As Decimal = 0
        Dim Utilidad As Decimal = 0
        Dim UtilidadPorcentaje As Decimal = 0
        Dim PrecioVenta As Decimal = txtPrecio.EditValue
        Dim PorcentajeUtilidad As Integer = 0

        ' Strips tax from the sale price by the cbxImpuesto lookup: 1 divides by 1.1, 2 by 1.05,
        ' and 3 or any other value leaves it unchanged.
        If cbxImpuesto.EditValue = 1 Then
            PrecioVenta = PrecioVenta / 1.1
        End If
        If cbxImpuesto.EditValue = 2 Then
            PrecioVenta = PrecioVenta / 1.05
        End If
        If cbxImpuesto.EditValue = 3 Then
            PrecioVenta = PrecioVenta
        End If

        'Obtenemos los datos de Insumos
        If dgvInsumo.RowCount > 0 Then
            ' The supply total only feeds lblCostoInsumo. The margin below uses txtCosto, not this
            ' sum.
            CostoMercaderia = CSistema.gridSumColumn(dgvInsumo, "Total")
        End If

        ' Example with lookup 1, price 110000 and cost 80000: net price 100000, Utilidad 20000,
        ' percentage 100 - (80000 / 100000 * 100) = 20.
        UtilidadPorcentaje = CostoInsumo
        Utilidad = PrecioVenta - UtilidadPorcentaje

        If PrecioVenta > 0 Then
            ' PorcentajeUtilidad is an Integer, so a fractional result is rounded when it is
            ' assigned. A zero or negative net price skips the division and shows 0%.
            PorcentajeUtilidad = 100 - ((UtilidadPorcentaje / PrecioVenta) * 100)
        Else
            PorcentajeUtilidad = 0
        End If

        ' A positive vgLicenciaMonedaSistema switches the boolean passed to FormatoMoneda for all
        ' three amounts.
        If vgLicenciaMonedaSistema > 0 Then

            lblCostoInsumo.Text = "Total Insumos: " & CSistema.FormatoMoneda(CostoMercaderia, True)
            lblUtilidad.Text = "Total Costo: " & CSistema.FormatoMoneda(UtilidadPorcentaje, True) & " - Utilidad: " & CSistema.FormatoMoneda(Utilidad, True) & " - " & PorcentajeUtilidad & "%"

        Else

            lblCostoInsumo.Text = "Total Insumos: " & CSistema.FormatoMoneda(CostoMercaderia, False)
            lblUtilidad.Text = "Total Costo: " & CSistema.FormatoMoneda(UtilidadPorcentaje, False) & " - Utilidad: " & CSistema.FormatoMoneda(Utilidad, False) & " - " & PorcentajeUtilidad & "%"

        End If


        ' Zero counts as a non-negative margin and is shown in green.
        If Utilidad >= 0 Then
            lblUtilidad.Appearance.ForeColor = Color.Green
        Else
            lblUtilidad.Appearance.ForeColor = Color.Red
        End If


    End Sub
    ''' <summary>
    ''' Opens the complement form; nothing is read back from it.
    ''' </summary>
    Sub Complemento()

        Dim frm As New frmComplemento
        FGMostrarFormulario(Me, frm, "Complementos", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
    End Sub
    ''' <summary>
    ''' Opens the wholesale price form only when txtPrecio holds a non-zero number, passing that
    ''' price as the unit price. The product data is reloaded only if the form reports Procesado.
    ''' </summary>
    Sub PrecioMayorista()

        If IsNumeric(txtPrecio.EditValue) = False Then
            Exit Sub
        End If

        If txtPrecio.EditValue = 0 Then
            Exit Sub
        End If

        Dim frm As New frmProductoMayorista
        frm.IDProducto = IDProducto
        frm.PrecioUnitario = CSistema.ObtenerValorControl(txtPrecio, True)
        FGMostrarFormulario(Me, frm, "Precio Mayorista", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ObtenerInformacion()

    End Sub
    ''' <summary>
    ''' Opens the extra barcode form for the current product and always reloads the product data
    ''' afterwards, whatever the form's outcome.
    ''' </summary>
    Sub ProductoCodigoBarra()

        Dim frm As New frmProductoCodigoBarra
        frm.IDProducto = IDProducto
        FGMostrarFormulario(Me, frm, "Codigos de Barra", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)

        ObtenerInformacion()

    End Sub

#End Region

#Region "EVENTOS"

    Private Sub frmProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
    ''' <summary>
    ''' F2 in the first classification combo opens the same manager as the link next to it.
    ''' </summary>
    Private Sub cbxClasificacion1_KeyUp(sender As Object, e As KeyEventArgs) Handles cbxClasificacion1.KeyUp

        If e.KeyCode = Keys.F2 Then
            AdministrarClasificacion1()
        End If

    End Sub
    Private Sub lklClasificacion1_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklClasificacion1.OpenLink
        AdministrarClasificacion1()
    End Sub
    Private Sub btnCargarImagen_Click(sender As Object, e As EventArgs) Handles btnCargarImagen.Click
        SeleccionarImagen()
    End Sub
    Private Sub btnCapturar_Click(sender As Object, e As EventArgs) Handles btnCapturar.Click
        CapturarImagen()
    End Sub
    Private Sub btnImprimirCodigoBarra_Click(sender As Object, e As EventArgs) Handles btnImprimirCodigoBarra.Click
        ImprimirCodigoBarras()
    End Sub
    ''' <summary>
    ''' Nuevo decides whether Procesar inserts a new product or updates the current one.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        If Nuevo = True Then
            Procesar(CSistema.NUMOperacionesABM.INS)
        Else
            Procesar(CSistema.NUMOperacionesABM.UPD)
        End If

    End Sub
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
    Private Sub frmProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        Select Case (e.KeyCode)

            ' Enter is caught and does nothing here.
            Case Keys.Enter

            ' F8 saves with the same insert or update choice as btnAceptar.
            Case Keys.F8

                If Nuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case Keys.Escape

                Me.Close()

        End Select

    End Sub
    Private Sub btnGenerarCodigoBarra_Click(sender As Object, e As EventArgs) Handles btnGenerarCodigoBarra.Click
        GenerarCodigoBarra()
    End Sub
    Private Sub lklClasificacion2_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklClasificacion2.OpenLink
        AdministrarClasificacion2()
    End Sub
    Private Sub lklClasificacion3_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklClasificacion3.OpenLink
        AdministrarClasificacion3()
    End Sub
    ''' <summary>
    ''' Clears the picture. Unlike SeleccionarImagen, the previous image is not disposed here.
    ''' </summary>
    Private Sub btnEliminarImagen_Click(sender As Object, e As EventArgs) Handles btnEliminarImagen.Click
        pbxImagen.Image = Nothing
    End Sub
    Private Sub bntQuitarClasificacion1_Click(sender As Object, e As EventArgs) Handles bntQuitarClasificacion1.Click
        cbxClasificacion1.EditValue = Nothing
    End Sub
    Private Sub btnQuitarClasificacion2_Click(sender As Object, e As EventArgs) Handles btnQuitarClasificacion2.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub
    Private Sub btnQuitarClasificacion3_Click(sender As Object, e As EventArgs) Handles btnQuitarClasificacion3.Click
        cbxClasificacion3.EditValue = Nothing
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        BuscarProducto()
    End Sub
    Private Sub lklEditarConsumo_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklEditarConsumo.OpenLink
        Insumo()
    End Sub
    ''' <summary>
    ''' Any price change refreshes the margin labels straight away.
    ''' </summary>
    Private Sub txtPrecio_EditValueChanged(sender As Object, e As EventArgs) Handles txtPrecio.EditValueChanged
        CalculoUtilidad()
    End Sub
    ''' <summary>
    ''' Recalculates the margin first, then, for new products only, derives the tax-included cost
    ''' from the net cost. Example: cost 1000 with lookup 1 gives 1100. Non-numeric or zero cost is
    ''' not propagated.
    ''' </summary>
    Private Sub txtCosto_EditValueChanged(sender As Object, e As EventArgs) Handles txtCosto.EditValueChanged

        CalculoUtilidad()

        If Nuevo = True Then

            If IsNumeric(txtCosto.EditValue) = False Then
                Exit Sub
            End If

            If txtCosto.EditValue = 0 Then
                Exit Sub
            End If

            If vCostoActualizando Then
                Exit Sub
            End If
            ' Setting txtCostoIVAIncluido raises its own EditValueChanged. The flag makes that
            ' nested call exit, and Finally clears the flag even if the assignment throws.
            vCostoActualizando = True
            Try

            If cbxImpuesto.EditValue = 1 Then
                txtCostoIVAIncluido.EditValue = txtCosto.EditValue * 1.1
            End If
            If cbxImpuesto.EditValue = 2 Then
                txtCostoIVAIncluido.EditValue = txtCosto.EditValue * 1.05
            End If
            If cbxImpuesto.EditValue = 3 Then
                txtCostoIVAIncluido.EditValue = txtCosto.EditValue
            End If

            Finally
                vCostoActualizando = False
            End Try

        End If

    End Sub
    ''' <summary>
    ''' For new products, derives the net cost from the tax-included cost, for example 1100 / 1.1 =
    ''' 1000 with lookup 1. The write to txtCosto raises its handler, which recalculates the margin
    ''' but skips the reverse sync because the flag is set.
    ''' </summary>
    Private Sub txtCostoIVAIncluido_EditValueChanged(sender As Object, e As EventArgs) Handles txtCostoIVAIncluido.EditValueChanged
        If Nuevo = True Then

            If IsNumeric(txtCostoIVAIncluido.EditValue) = False Then
                Exit Sub
            End If

            If txtCostoIVAIncluido.EditValue = 0 Then
                Exit Sub
            End If

            If vCostoActualizando Then
                Exit Sub
            End If
            vCostoActualizando = True
            Try

            If cbxImpuesto.EditValue = 1 Then
                txtCosto.EditValue = txtCostoIVAIncluido.EditValue / 1.1
            End If
            If cbxImpuesto.EditValue = 2 Then
                txtCosto.EditValue = txtCostoIVAIncluido.EditValue / 1.05
            End If
            If cbxImpuesto.EditValue = 3 Then
                txtCosto.EditValue = txtCostoIVAIncluido.EditValue
            End If

            Finally
                vCostoActualizando = False
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Passes the tax-included cost to the percentage price form and writes its result into both
    ''' the sale price and the minimum price.
    ''' </summary>
    Private Sub btnPorcentaje_Click(sender As Object, e As EventArgs) Handles btnPorcentaje.Click

        Dim frm As New frmProductoPrecioPorcentaje
        frm.Costo = txtCostoIVAIncluido.EditValue
        FGMostrarFormulario(Me, frm, "Precio", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)
        If frm.Procesado = False Then
            Exit Sub
        End If
        txtPrecio.EditValue = frm.Precio
        txtPrecioMinimo.EditValue = frm.Precio

    End Sub
    ''' <summary>
    ''' Opens special prices for the current product and always reloads the product data afterwards.
    ''' </summary>
    Private Sub btnPreciosEspeciales_Click(sender As Object, e As EventArgs) Handles btnPreciosEspeciales.Click
        Dim frm As New frmProductoPrecioEspecial
        frm.IDProducto = IDProducto
        FGMostrarFormulario(Me, frm, "Precios Especiales", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        ObtenerInformacion()
    End Sub
    ''' <summary>
    ''' For existing products the two cost fields are synced only when a field is left, not on each
    ''' edit. No guard flag is needed here: writing txtCostoIVAIncluido raises a handler that does
    ''' nothing when Nuevo is False.
    ''' </summary>
    Private Sub txtCosto_Leave(sender As Object, e As EventArgs) Handles txtCosto.Leave


        If Nuevo = True Then
            Exit Sub
        End If

        If IsNumeric(txtCosto.EditValue) = False Then
            Exit Sub
        End If

        If txtCosto.EditValue = 0 Then
            Exit Sub
        End If

        If cbxImpuesto.EditValue = 1 Then
            txtCostoIVAIncluido.EditValue = txtCosto.EditValue * 1.1
        End If
        If cbxImpuesto.EditValue = 2 Then
            txtCostoIVAIncluido.EditValue = txtCosto.EditValue * 1.05
        End If
        If cbxImpuesto.EditValue = 3 Then
            txtCostoIVAIncluido.EditValue = txtCosto.EditValue
        End If

    End Sub
    ''' <summary>
    ''' Mirror of txtCosto_Leave for existing products. The write to txtCosto raises its handler,
    ''' which only recalculates the margin because Nuevo is False.
    ''' </summary>
    Private Sub txtCostoIVAIncluido_Leave(sender As Object, e As EventArgs) Handles txtCostoIVAIncluido.Leave
        If Nuevo = True Then
            Exit Sub
        End If

        If IsNumeric(txtCostoIVAIncluido.EditValue) = False Then
            Exit Sub
        End If

        If txtCostoIVAIncluido.EditValue = 0 Then
            Exit Sub
        End If

        If cbxImpuesto.EditValue = 1 Then
            txtCosto.EditValue = txtCostoIVAIncluido.EditValue / 1.1
        End If
        If cbxImpuesto.EditValue = 2 Then
            txtCosto.EditValue = txtCostoIVAIncluido.EditValue / 1.05
        End If
        If cbxImpuesto.EditValue = 3 Then
            txtCosto.EditValue = txtCostoIVAIncluido.EditValue
        End If

    End Sub
    Private Sub btnQuitarComplemento_Click(sender As Object, e As EventArgs)
        cbxComplemento.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Opens the wholesale price form, which does nothing unless the price is a non-zero number.
    ''' </summary>
    Private Sub btnMayorista_Click(sender As Object, e As EventArgs) Handles btnMayorista.Click
        PrecioMayorista()
    End Sub
    Private Sub btnCodigoBarra_Click(sender As Object, e As EventArgs) Handles btnCodigoBarra.Click
        ProductoCodigoBarra()
    End Sub
#End Region

End Class
