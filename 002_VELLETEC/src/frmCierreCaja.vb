''' <summary>
''' Records a cash-register close: on load it reads the value types from VValoresTipo and gets the
''' operation ID for this form. The user can enter the amount directly or get it from the cash-count
''' form through Efectivo. Aceptar then sends a single CIERRE call to SpCaja for the transaction in
''' IDTransaccionCaja. The outcome is left in Procesado for the caller to read once the form has
''' closed.
''' </summary>
Public Class frmCierreCaja

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDTransaccionCaja As Integer
    Public Property IDOperacion As Integer
    Public Property Procesado As Boolean
    Public Property vdtPagos As DataTable

#Region "INICIALIZAR"

    Sub Inicializar()

        ' vdtPagos starts as every row of VValoresTipo. Efectivo hands it to the count form and
        ' takes back that form's version.
        vdtPagos = CSistema.ExecuteToDataTable("Select * From VValoresTipo", "", 30, False, True, True)
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "CAJA", "CAJ")

        'PONEMOS VALORES 
        txtTerminal.EditValue = vgTerminal
        txtImporte.Focus()
    End Sub

#End Region

#Region "FUNCIONES"

    Sub Aceptar()

        ' The whole statement is built as text by appending each parameter, then run once.
        Dim SQL As String = "Exec SpCaja "

        'Cabezal
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccionCaja, False)
        CSistema.ConcatenarParametro(SQL, "@Rendicion", txtImporte.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.EditValue, False)
        ' The close is stamped with this machine's current time, formatted for the database.
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(Now, True, True), False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "CIERRE", False)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)

        Dim dt As DataRow = Nothing
        ' If execution fails, the method just returns; the form stays open and Procesado is left
        ' unchanged.
        If CSistema.ExecuteToDataTable(dt, SQL, "", 300) = False Then
            Exit Sub
        End If

        ' The procedure's result row must carry Procesado and Mensaje. A rejected close shows
        ' Mensaje as an error and leaves the form open for another try.
        If CBool(dt("Procesado")) = False Then
            MessageBox.Show(dt("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else

            If MessageBox.Show("Desea imprimir el Movimiento de caja?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim oImpresionTicket As New CImpresionTicket
                oImpresionTicket.IDTransaccion = IDTransaccionCaja
                oImpresionTicket.FormPadre = Me
                oImpresionTicket.ImprimirCaja()
            End If

            MessageBox.Show(dt("Mensaje").ToString, "Cierre", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Set before Close so that a caller reading it after the dialog returns sees the
            ' successful close.
            Procesado = True

            Me.Close()

        End If

    End Sub

    Sub Cancelar()
        Procesado = False
        Me.Close()
    End Sub

    Sub Efectivo()

        Dim frm As New frmCajaRecuentoEfectivo

        frm.vdtPagos = vdtPagos

        FGMostrarFormulario(Me, frm, "Efectivo", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        ' If the count was abandoned, the previous payment table and amount are kept.
        If frm.Procesado = False Then
            Exit Sub
        End If

        vdtPagos = frm.vdtPagos
        txtImporte.EditValue = frm.TotalGeneral

    End Sub


#End Region

#Region "EVENTOS"

    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' Buttons are matched by caption text, so renaming a caption disconnects its action.
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Me.Aceptar()
            Case "Cancelar"
                Me.Cancelar()
        End Select
    End Sub

    Private Sub frmCierreCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub WindowsUIButtonPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel1.Click

    End Sub

    Private Sub btnEfectivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEfectivo.Click
        Efectivo()
    End Sub

#End Region

End Class
