''' <summary>
''' Lets the user pick one row of special prices for the current entity, transaction and product,
''' enter a multiplier, and return the result through public properties. Listar reads IDTransaccion
''' and IDProducto on load, so callers set them before showing the form. Grid focus changes and
''' edits keep txtTotal current, and Procesar or Cancelar close the form.
''' </summary>
Public Class frmSeleccionarPrecioEspecial
    
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDTransaccion As Integer
    Public Property IDProducto As Integer

    ''' <summary>
    ''' Callers check this after the form closes to tell Aceptar from Salir; only Procesar sets it
    ''' True.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property Cantidad As Decimal
    Public Property PrecioUnitario As Decimal
    Public Property Total As Decimal


    Sub Inicializar()

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        'Funciones
        Listar()

        Me.ActiveControl = GridControl1
        GridControl1.Focus()

        ' Setting the editor raises its change events, so txtTotal starts equal to the focused
        ' row's Cantidad.
        txtCantidad.EditValue = 1

    End Sub

    Sub Listar()

        Dim SQL As String = "Exec SpViewProductoPrecioEspecial"

        'Parametros
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)

        'Cargar
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        'Ocultar columnas
        CSistema.DataGridColumnasOculas(dgv, {"ID"})

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        dgv.BestFitColumns()

    End Sub

    Sub CalcularTotal()

        Dim Cantidad As Decimal = 0
        Dim Total As Decimal = 0

        Cantidad = CSistema.DataGridGetCellValue(dgv, "Cantidad")
        ' Example: a focused row with Cantidad 6 and an entered 3 gives a txtTotal of 18.
        Total = Cantidad * txtCantidad.EditValue

        txtTotal.EditValue = Total

    End Sub

    Sub Procesar()

        ' Cantidad comes from txtTotal, so it is the product from CalcularTotal, and Total below
        ' is set to this same figure.
        Me.Cantidad = CDec(txtTotal.EditValue)
        Me.PrecioUnitario = CSistema.DataGridGetCellValue(dgv, "PrecioUnitario")
        Me.Total = Me.Cantidad

        Me.Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Me.Procesado = False
        Me.Close()

    End Sub

    Private Sub frmSeleccionarPrecioEspecial_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtCantidad_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCantidad.EditValueChanged
        CalcularTotal()
    End Sub

    Private Sub btnOpciones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Aceptar"

                Procesar()

            Case "Salir"

                Cancelar()

        End Select

    End Sub

    Private Sub txtCantidad_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtCantidad.EditValueChanging
        ' Changing fires before the new value is committed, so this pass can read the previous
        ' value; EditValueChanged recomputes afterwards.
        CalcularTotal()
    End Sub

    Private Sub txtCantidad_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCantidad.KeyUp

        If e.KeyCode = Keys.Enter Then
            ' Recomputes first so Procesar reads a txtTotal that matches what was typed.
            CalcularTotal()
            Procesar()
        End If

    End Sub

    Private Sub GridControl1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyUp

        If e.KeyCode = Keys.Enter Then
            txtCantidad.Focus()
        End If

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        CalcularTotal()
    End Sub

End Class
