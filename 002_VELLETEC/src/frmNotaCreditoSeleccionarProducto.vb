''' <summary>
''' Shows a product's description and barcode, keeps a displayed total equal to quantity times unit
''' price, and on acceptance copies quantity, total and observation into public properties. Set
''' IDProducto before showing the form, because the Load handler uses it to fill the product label.
''' After the form closes, read Procesado. Only Procesar sets it to True, and cancelling leaves it
''' unchanged.
''' </summary>
Public Class frmNotaCreditoSeleccionarProducto

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Public Property IDProducto As String
    Public Property Procesado As Boolean
    Public Property Cantidad As Decimal
    Public Property Total As Decimal
    Public Property Observacion As String

    Sub Inicializar()

        Dim vIDProducto As Integer
        ' A non-numeric IDProducto skips the lookup and leaves the label unchanged.
        If Not Integer.TryParse(IDProducto, vIDProducto) Then
            Exit Sub
        End If

        ' The query returns a single column: the description with the barcode in parentheses,
        ' limited to the current vgIDEntidad.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Descripcion + ' (' + CodigoBarra + ')' From VProducto Where IDEntidad=" & vgIDEntidad & " And ID=" & vIDProducto & " ", "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        lblProducto.Text = oRow(0).ToString

    End Sub

    Sub ListarDetalle()

    End Sub


    Sub Procesar()

        Cantidad = txtCantidad.EditValue
        ' The total is recalculated from the editors, for example 3 × 12.50 = 37.50, rather than
        ' read from txtTotal.
        Total = txtCantidad.EditValue * txtPrecioUnitario.EditValue
        Observacion = txtObservacion.EditValue
        Procesado = True

        Me.Close()

    End Sub

    Sub Cancelar()

        Me.Close()

    End Sub

    Private Sub frmNotaCreditoSeleccionarProducto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click

        Procesar()

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click

        Cancelar()

    End Sub

    Private Sub txtCantidad_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCantidad.EditValueChanged

        ' Both edit handlers use the same product, so the displayed total follows either field.
        txtTotal.Text = CSistema.FormatoMoneda(CStr(txtCantidad.EditValue * txtPrecioUnitario.EditValue), False)

    End Sub

    Private Sub txtPrecioUnitario_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPrecioUnitario.EditValueChanged

        txtTotal.Text = CSistema.FormatoMoneda(CStr(txtCantidad.EditValue * txtPrecioUnitario.EditValue), False)

    End Sub
End Class
