''' <summary>
''' Opens a cash register session. On load the form gets an operation id and the table of value
''' types. The opening amount is typed in or filled from a cash count dialog, and Aceptar sends
''' everything to the SpCaja procedure. Procesado ends True only when the procedure reports success,
''' and False on cancel. IDSucursal and IDDeposito are never assigned here, so they hold whatever
''' was set from outside, or zero.
''' </summary>
Public Class frmApertura

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDOperacion As Integer
    Public Property IDDeposito As Integer
    Public Property IDSucursal As Integer
    Public Property Procesado As Boolean

    ''' <summary>
    ''' Value-type rows loaded at startup. They are passed to the cash count dialog and replaced by
    ''' its edited copy when that dialog completes.
    ''' </summary>
    Public Property vdtPagos As DataTable

    Sub Inicializar()

        'Obtener el id operacion
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "CAJA", "CAJ")

        'Terminal
        txtTerminal.EditValue = vgTerminal
        txtImporte.Focus()

        'Valores Tipos
        vdtPagos = CSistema.ExecuteToDataTable("Select * From VValoresTipo", "", 30, False, True, True)

    End Sub

    ''' <summary>
    ''' Builds the Exec SpCaja command text from form fields, global session values and the current
    ''' time as the opening date.
    ''' </summary>
    Sub Aceptar()

        Dim Consulta As String
        Dim Resultado As DataRow

        Consulta = "Exec SpCaja "

        'Valores

        CSistema.ConcatenarParametro(Consulta, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Consulta, "@ImporteApertura", txtImporte.EditValue, False)
        CSistema.ConcatenarParametro(Consulta, "@Observacion", txtObservacion.EditValue, False)
        CSistema.ConcatenarParametro(Consulta, "@Fecha", CSistema.FormatoFechaBaseDatos(Now, True, True), False)
        CSistema.ConcatenarParametro(Consulta, "@Operacion", "APERTURA", False)
        CSistema.ConcatenarParametro(Consulta, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(Consulta, "@IDSucursal", IDSucursal, False)
        CSistema.ConcatenarParametro(Consulta, "@IDDeposito", IDDeposito, False)
        CSistema.ConcatenarParametro(Consulta, "@IDTerminal", vgIDTerminal, False)
        CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario, False)

        'Ejecutar
        Resultado = Nothing
        ' If execution fails, the form stays open with Procesado unchanged, so the user can try
        ' again.
        If CSistema.ExecuteToDataTable(Resultado, Consulta, "", 30) = False Then
            Exit Sub
        End If

        'Verificar
        If CBool(Resultado("Procesado")) = False Then
            ' The returned row's Procesado column signals success, and its Mensaje column explains
            ' a rejection shown to the user.
            MessageBox.Show(Resultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Sub SeleccionarCaja()

        Dim frm As New frmCajasAbiertas
        FGMostrarFormulario(Me, frm, "Seleccione la caja a ingresar", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

    End Sub

    Sub Efectivo()

        Dim frm As New frmCajaRecuentoEfectivo
        frm.vdtPagos = vdtPagos
        FGMostrarFormulario(Me, frm, "Efectivo", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        ' Cancelling the count keeps the previous value table and amount.
        If frm.Procesado = False Then
            Exit Sub
        End If

        vdtPagos = frm.vdtPagos
        ' The typed amount is overwritten by the counted total.
        txtImporte.EditValue = frm.TotalGeneral

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        Dim Seleccionado As String
        Seleccionado = e.Button.Properties.Caption

        'Aceptar
        If Seleccionado = "Aceptar" Then
            Call Aceptar()
        End If

        'Cancelar
        If Seleccionado = "Cancelar" Then
            Call Cancelar()
        End If

        'Entrar en otra caja
        If Seleccionado = "Entrar a otra Caja" Then
            Call SeleccionarCaja()
        End If

    End Sub

    Private Sub frmApertura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub

    Private Sub btnEfectivo_Click(sender As System.Object, e As System.EventArgs) Handles btnEfectivo.Click

        Call Efectivo()

    End Sub

End Class
