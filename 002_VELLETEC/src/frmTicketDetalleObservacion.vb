''' <summary>
''' Dialog that loads the observation of one ticket detail line, lets the user edit it, and on
''' accept copies the text into Observacion and sets Procesado, so the caller can tell accept from
''' cancel after closing.
''' </summary>
Public Class frmTicketDetalleObservacion

    Dim CSistema As New CSistema

    Public Property IDTransaccion As Integer
    Public Property IDProducto As Integer
    Public Property ID As Integer
    Public Property Observacion As String
    Public Property Procesado As Boolean = False

    Sub Inicializar()

        ' The caller must set IDTransaccion, IDProducto and ID before showing the form, because
        ' Load runs this lookup with them.
        txtObservacion.EditValue = CSistema.ExecuteScalar("Select Observacion From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " And IDProducto=" & IDProducto & " And ID=" & ID & " ", "", 10, True, True)

    End Sub

    Sub Aceptar()

        Me.Observacion = txtObservacion.EditValue
        Me.Procesado = True
        Me.Close()

    End Sub

    Private Sub frmTicketDetalleObservacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Call Aceptar()
            Case "Cancelar"
                ' Cancel leaves Procesado False and Observacion unchanged.
                Me.Close()
        End Select

    End Sub

End Class
