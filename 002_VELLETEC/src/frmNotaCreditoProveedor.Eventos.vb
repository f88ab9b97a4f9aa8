' Event handlers for the supplier credit note form tie a chosen purchase voucher to the barcode
' control and read unit price and quantity from that purchase's detail lines. Choosing a voucher
' sets the IDTransaccionCompra field. Selecting a product then fills the form-level Cantidad and
' the cost box. Pressing Enter in the cost box passes the line to CargarProducto.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Partial Public Class frmNotaCreditoProveedor
    Inherits DevExpress.XtraEditors.XtraForm


    Public Enum ENUMNavegar

        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4

    End Enum

    Public Delegate Sub ProductoSeleccionadoEventHandler(ByVal Referencia As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Costo As Decimal)

#Region "Propiedades"


#End Region

#Region "EVENTOS"

    Private Sub cbxComprobante_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxComprobante.EditValueChanged

        OcxCodigoBarra1.NotaCreditoProveedor = True
        OcxCodigoBarra1.Comprobante = cbxComprobante.EditValue
        OcxCodigoBarra1.SoloServicios = chkTipo.EditValue
        cbxComprobante.Properties.DisplayMember = cbxComprobante.Properties.ValueMember.ToString


        ' Single quotes in the voucher number are doubled before it goes into the SQL literal; the
        ' product lookups below escape the barcode and voucher the same way.
        IDTransaccionCompra = CSistema.ExecuteScalar("Select IDTransaccion from compra where NroComprobante = '" & Replace(Convert.ToString(cbxComprobante.EditValue), "'", "''") & "'", "", 10, True, True)

    End Sub


    Private Sub frmNotaCreditoProveedor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If txtNro.Focused = True Then
            Exit Sub
        End If

        If txtCosto.Focused = True Then
            Exit Sub
        End If


    End Sub

    Private Sub txtCosto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCosto.KeyUp
        If e.KeyCode = Keys.Enter Then

            ' A zero cost or zero quantity stops the line from being loaded, and focus goes to the
            ' field that still needs a value.
            If txtCosto.EditValue = 0 Then
                txtCosto.Focus()

                Exit Sub
            End If

            If txtCantidad.EditValue = 0 Then
                txtCantidad.Focus()
                Exit Sub
            End If

            CargarProducto()

        End If

    End Sub


    Private Sub OcxCodigoBarra1_ProductoSeleccionado(ByVal IDProducto As Integer) Handles OcxCodigoBarra1.ProductoSeleccionado

        Dim Costo As Decimal = 0

        ' IsNull turns a missing detail row into 0, so a barcode not on this voucher gives Costo =
        ' 0 rather than an empty result.
        Costo = CSistema.ExecuteScalar("Select(Isnull((Select PrecioUnitario from vDetalleCompra where CodigoBarra = '" & Replace(OcxCodigoBarra1.txtCodigo.Text, "'", "''") & "' And Comprobante = '" & Replace(Convert.ToString(cbxComprobante.EditValue), "'", "''") & "' And Eliminado='False'),0))", "", 10, True, True)

        Cantidad = CSistema.ExecuteScalar("Select(Isnull((Select Cantidad from vDetalleCompra where CodigoBarra = '" & Replace(OcxCodigoBarra1.txtCodigo.Text, "'", "''") & "' And Comprobante = '" & Replace(Convert.ToString(cbxComprobante.EditValue), "'", "''") & "' And Eliminado='False'),0))", "", 10, True, True)

        ' A price found on the voucher, for example 1500, is shown and locked; with 0 the box is
        ' cleared and left editable for manual entry.
        If Costo > 0 Then
            txtCosto.EditValue = Costo
            txtCosto.Properties.ReadOnly = True
        Else
            txtCosto.EditValue = 0
            txtCosto.Properties.ReadOnly = False
        End If

        txtCantidad.Focus()


    End Sub

    Private Sub btnMovimientoStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMovimientoStock.Click
        Consultar()
    End Sub

#End Region

End Class
