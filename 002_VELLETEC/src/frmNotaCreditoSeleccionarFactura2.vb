' Shows a customer's invoices within a date range so the caller can pick one for a credit note. On
' load, the range runs from the first day of the month to now, and a stored procedure filtered by
' IDCliente and those dates fills the grid. Double-click, Enter or the cancel-invoice button
' stores the focused row's IDTransaccion, sets Procesado and ParaAnular, and closes the form. The
' caller must set IDCliente before showing the form and read these properties afterwards.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid


Public Class frmNotaCreditoSeleccionarFactura2

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    'PROPIEDADES
    Public Property IDTransaccion As Integer
    Public Property IDOperacion As Integer
    ''' <summary>
    ''' This must be set before the form loads, because ListarOperaciones reads it to build the
    ''' query.
    ''' </summary>
    Public Property IDCliente As Integer
    Public Property ParaAnular As Boolean
    ''' <summary>
    ''' This stays False when the form is closed with Escape or Cancel, so the caller can tell a
    ''' selection from a dismissal.
    ''' </summary>
    Public Property Procesado As Boolean

    Sub Inicializar()

        ' This lets the form-level KeyUp handler see Escape even while the grid has focus.
        Me.KeyPreview = True

        'Seleccionar el primer boton
        Me.AcceptButton = New System.Windows.Forms.Button

        'Cargar Fechas Limites
        Me.txtDesde.EditValue = CSistema.PrimerDiaMes()
        Me.txtHasta.EditValue = Now

        CargarInformacion()

        ListarOperaciones()

        Me.dgv.Focus()

        '20/01/2016
        'No se permitira emitir Nota de Credito por Descuento ya que dificultaria el RE
        Me.btnAceptar.ToolTip = "Actualmente solo esta permitido las Notas de Credito por Anulacion de Factura"

    End Sub

    Sub CargarInformacion()

    End Sub

    Sub ListarOperaciones()

        'Listar Facturas
        Dim SQL As String = "Exec SpViewNotaCreditoSeleccionarFactura"

        CSistema.ConcatenarParametro(SQL, "@IDCliente", Me.IDCliente, False)
        CSistema.ConcatenarParametro(SQL, "@Desde", CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtDesde.EditValue), False)
        CSistema.ConcatenarParametro(SQL, "@Hasta", CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtHasta.EditValue, False, True), False)

        ' Each call refills the grid, so btnActualizar can requery after the dates are edited.
        CSistema.SqlToDataGrid(Me.dgv, SQL, "", 30, True)

        'Formato
        CSistema.DataGridColumnasOculas(dgv, {"IDTransaccion"})
        CSistema.DataGridColumnasCentradas(dgv, {"FechaEmision", "Factura", "Estado"})

        ' Only the first flag for Total and Saldo differs between the two branches; both keep two
        ' decimals.
        If vgLicenciaMonedaSistema = 0 Then
            CSistema.DataGridColumnasNumericas(dgv, {"Total", "Saldo"}, False, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Total", "Saldo"}, True, 2)
        End If

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)
        dgv.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Double-click and Enter use the default False, so only btnParaAnular records ParaAnular as
    ''' True.
    ''' </summary>
    Sub SeleccionarRegistro(Optional vParaAnular As Boolean = False)

        'SI NO HAY NADA SELECCIONADO
        If IsNumeric(dgv.FocusedRowHandle) = False OrElse dgv.FocusedRowHandle < 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Me.IDTransaccion = CSistema.DataGridGetCellValue(dgv, "IDTransaccion")
        Me.Procesado = True
        Me.ParaAnular = vParaAnular
        Me.Close()


    End Sub

    Private Sub frmNotaCreditoSeleccionarFactura2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As System.EventArgs) Handles dgv.DoubleClick

        SeleccionarRegistro()

    End Sub

    Private Sub dgv_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv.KeyUp

        If e.KeyCode = Keys.Enter Then
            SeleccionarRegistro()
        End If

    End Sub

    Private Sub frmNotaCreditoSeleccionarFactura2_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike the other buttons, this one never selects a row or closes the form.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        '20/01/2016
        'Actualmente solo esta permitido las Notas de Credito por Anulacion de Factura
        MessageBox.Show("Actualmente solo esta permitido las Notas de Credito por Anulacion de Factura", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        ListarOperaciones()
    End Sub

    Private Sub btnParaAnular_Click(sender As Object, e As EventArgs) Handles btnParaAnular.Click

        SeleccionarRegistro(True)

    End Sub

End Class
