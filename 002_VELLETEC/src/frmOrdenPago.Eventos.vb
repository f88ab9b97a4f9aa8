' Handles the payment order form's record navigation, key handling, button actions and running
' totals. Navegar asks VOrdenPago through CSistema.ExecuteScalar for a boundary or neighbouring
' IDTransaccion. When it finds one, it passes it to CargarOperacion. The navigation buttons and
' the keys in txtNro all funnel into Navegar. The other buttons hand off to Nuevo, Cancelar,
' Guardar, CargarComprobante and EliminarComprobante, and Guardar gets insert, update or delete
' from vNuevo or from the Anular button. CalcularTotales copies the entered amounts into the total
' fields and derives the remaining balance against lblTotal.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraPrinting
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Partial Public Class frmOrdenPago
    Inherits DevExpress.XtraEditors.XtraForm

#Region "CONSTRUCTOR"

    'DECLARACIONES

#End Region

#Region "METODOS"

    ''' <summary>
    ''' The four values pick the query branch in Navegar.
    ''' </summary>
    Public Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    ''' <summary>
    ''' IDTransaccion is reset to 0 before the query, so a lookup that finds nothing leaves it at 0
    ''' and the currently shown record stays on screen.
    ''' </summary>
    Sub Navegar(ByVal IrA As ENUMNavegar)

        'Inicializar
        IDTransaccion = 0

        Select Case IrA

            Case ENUMNavegar.Primero
                ' Primero and Ultimo take the lowest and highest IDTransaccion, while Anterior and
                ' Siguiente step by Numero.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VOrdenPago ", "", 10, True, True)
            Case ENUMNavegar.Anterior
                ' Val reads only the leading number of txtNro, so "15" finds the highest Numero
                ' below 15, and an empty box becomes 0, which gives no earlier record.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VOrdenPago Where Numero<" & Val(txtNro.Text) & " Order By Numero Desc), 0)", "", 10, True, True)
            Case ENUMNavegar.Siguiente
                ' With an empty or non-numeric box, Val gives 0, so this returns the record with
                ' the lowest Numero above 0.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VOrdenPago Where Numero>" & Val(txtNro.Text) & " Order By Numero Asc), 0)", "", 10, True, True)
            Case ENUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VOrdenPago ", "", 10, True, True)

        End Select

        ' Each query wraps its result in IsNull(...,0), so 0 is the single signal for having no
        ' record to move to.
        If IDTransaccion = 0 Then
            Exit Sub
        End If

        'Mostramos el resultado
        CargarOperacion(IDTransaccion)


    End Sub

    Sub Consultar()

    End Sub


    Sub Imprimir()

    End Sub

#End Region

#Region "INICIALIAR CONTROLES"

    'Calculamos los totales.
    Public Sub CalcularTotales()

        txtTotalEfectivo.EditValue = txtImporteEfectivo.Value
        txtTotalDocumentos.Value = txtImporteDocumento.Value
        txtTotalCheque.EditValue = txtImporteCheque.Value

        ' Example: lblTotal "1000" with cash 300, documents 200 and cheque 100 gives TotalI 600
        ' and Saldo 400. A negative Saldo means the amounts entered exceed the total.
        Dim TotalI As Decimal = txtTotalEfectivo.Value + txtTotalDocumentos.Value + txtTotalCheque.Value
        txtResultado.Value = TotalI

        Dim Saldo As Decimal = CDec(lblTotal.Text) - TotalI
        txtTotalSaldo.Value = Saldo

    End Sub


    'Controles
    Public Sub ManejarTecla(ByVal e As KeyEventArgs)

        ' Unlike Navegar, this steps the typed number by plain arithmetic and reloads through
        ' CargarOperacion(0), whatever records exist. Text that is not numeric makes the arrow
        ' keys do nothing.
        Dim NumeroTexto As String

        If e.KeyCode = Keys.Enter Then
            CargarOperacion(0)
        End If

        If e.KeyCode = Keys.Up Then

            NumeroTexto = txtNro.Text
            If IsNumeric(NumeroTexto) = False Then
                Exit Sub
            End If

            ' Example: "7" becomes "8". The text is then selected so the next digits typed replace
            ' it.
            NumeroTexto = CType(NumeroTexto, Integer) + 1
            txtNro.Text = NumeroTexto
            txtNro.SelectAll()
            CargarOperacion(0)

        End If

        If e.KeyCode = Keys.Down Then

            NumeroTexto = txtNro.Text
            If IsNumeric(NumeroTexto) = False Then
                Exit Sub
            End If

            'Primera
            If CInt(NumeroTexto) = 1 Then
                Exit Sub
            End If

            NumeroTexto = CType(NumeroTexto, Integer) - 1
            txtNro.Text = NumeroTexto
            txtNro.SelectAll()
            CargarOperacion(0)

        End If

        If e.KeyCode = MVariablesGlobales.vgKeyNuevoRegistro Then

        End If

    End Sub

    ''' <summary>
    ''' While txtNro has focus, the key is left to txtNro_KeyUp's navigation instead of moving focus
    ''' through CSistema.SelectNextControl.
    ''' </summary>
    Private Sub frmOrdenPagoStock_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        'Verificamos si el control con foco acepta al tecla pulsada
        If txtNro.Focused = True Then
            Exit Sub
        End If

        CSistema.SelectNextControl(Me, e.KeyCode)


    End Sub

    Private Sub frmOrdenPago_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Inicializar
        Inicializar()

    End Sub

    ''' <summary>
    ''' Home, End, Up and Down move by the database order of Numero or IDTransaccion, so gaps in
    ''' numbering are skipped. The numeric keypad plus starts a new record.
    ''' </summary>
    Private Sub txtNro_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNro.KeyUp

        Select Case e.KeyCode

            Case Keys.Home
                Navegar(ENUMNavegar.Primero)

            Case Keys.Down
                Navegar(ENUMNavegar.Anterior)

            Case Keys.Up
                Navegar(ENUMNavegar.Siguiente)

            Case Keys.End
                Navegar(ENUMNavegar.Ultimo)

                '' Nuevo
            Case Keys.Add
                Nuevo()

        End Select

    End Sub

    Private Sub btnAnterior_Click(sender As System.Object, e As System.EventArgs) Handles btnAnterior.Click

        Navegar(ENUMNavegar.Anterior)


    End Sub

    Private Sub btnSiguiente_Click(sender As System.Object, e As System.EventArgs) Handles btnSiguiente.Click

        Navegar(ENUMNavegar.Siguiente)

    End Sub

    Private Sub btnUltimo_Click(sender As System.Object, e As System.EventArgs) Handles btnUltimo.Click

        Navegar(ENUMNavegar.Ultimo)

    End Sub

    ''' <summary>
    ''' After Nuevo clears the form, focus goes to the provider combo as the first field to fill.
    ''' </summary>
    Private Sub btnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevo.Click

        Nuevo()
        cbxProveedor.Focus()

    End Sub


    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click

        Cancelar()
    End Sub

    ''' <summary>
    ''' Anular goes through the same Guardar path as saving, with the delete operation instead of
    ''' insert or update.
    ''' </summary>
    Private Sub btnAnular_Click(sender As System.Object, e As System.EventArgs) Handles btnAnular.Click

        Guardar(CSistema.NUMOperacionesRegistro.DEL)


    End Sub

    'EJECUTA ACCION SOBRE LOS DETALLES
    Private Sub btnOpcionesDetalles_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick

        'Segun el boton
        Select Case CType((e.Button), DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption.ToUpper

            ' The caption is upper-cased before matching, so any letter case reaches these
            ' branches. Captions other than these two are ignored.
            Case "AGREGAR"
                CargarComprobante()

            Case "ELIMINAR"
                EliminarComprobante()

        End Select

    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click

        Me.Close()

    End Sub

    Private Sub lklProveedor_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklProveedor.OpenLink

        Dim frm As New frmProveedor
        MFuncionesGlobales.FGMostrarFormulario(Me, frm, "Proveedor ", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
        ' The combo is refilled before the value is set, so the ID read from frm.IDProveedor is
        ' matched against the freshly queried provider list.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, RazonSocial From VProveedor Order By 2", "", True)
        CSistema.CargarValorEnControl(frm.IDProveedor, cbxProveedor)

    End Sub

    Private Sub frmOrdenPago_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

        'Verificamos si el control con foco acepta al tecla pulsada
        If txtNro.Focused = True Then
            Exit Sub
        End If


    End Sub

    Private Sub btnOperacion_Click(sender As System.Object, e As System.EventArgs) Handles btnOperacion.Click
        Consultar()
    End Sub

    Private Sub btnOpcionesDetalles_Click(sender As System.Object, e As System.EventArgs) Handles btnOpcionesDetalles.Click

    End Sub

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click

        ' vNuevo decides between insert and update, so it must reflect whether the shown record
        ' came from Nuevo or from loading an existing operation.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If

    End Sub

    Private Sub lblTotal_Click(sender As System.Object, e As System.EventArgs) Handles lblTotal.Click
        ' Clicking the total label forces a recalculation of the balance against its current text.
        CalcularTotales()
    End Sub

    ''' <summary>
    ''' Changes to the cash or cheque amount recompute the totals at once, keeping txtResultado and
    ''' txtTotalSaldo in step with the entries.
    ''' </summary>
    Private Sub txtImporteEfectivo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtImporteEfectivo.EditValueChanged
        CalcularTotales()
    End Sub

    Private Sub txtImporteCheque_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtImporteCheque.EditValueChanged
        CalcularTotales()
    End Sub

#End Region

#Region "TAMA O DEL GRID"
    ''' <summary>
    ''' Delegate signature for reporting a chosen product as reference, description, quantity and
    ''' cost.
    ''' </summary>
    Public Delegate Sub ProductoSeleccionadoEventHandler(ByVal Referencia As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Costo As Decimal)

#End Region

End Class
