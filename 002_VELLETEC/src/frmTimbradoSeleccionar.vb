''' <summary>
''' Lets the user pick an active point of issue for the current entity, branch and operation from a
''' grid, returning its ID and Timbrado through the public properties. Procesado becomes True on
''' accept and False on cancel. Callers set IDoperacion, and optionally IDSucursal, before the form
''' loads and fills the grid. With no rows, the user may open the editing form, after which the grid
''' reloads.
''' </summary>
Public Class frmTimbradoSeleccionar

    Dim CSistema As New CSistema
    Public Property IDPuntoExpedicion As Integer
    Public Property PuntoExpedicion As String
    Public Property Procesado As Boolean
    Public Property IDoperacion As Integer
    Public Property IDSucursal As Integer = 0

    Sub Inicializar()

        CSistema.DataGridFormat(dgv, VELLETEC.CSistema.NUMFormatoGrilla.REPORTE)

        ' An Integer equals Nothing when it is 0, so the default of 0 falls back to the session
        ' branch.
        If IDSucursal = Nothing Then
            IDSucursal = vgIDSucursal
        End If

        'CARGAR LOS PUNTOS DE EXPEDICION
        CSistema.SqlToDataGrid(dgv, "Select ID, Rango, Timbrado, Descripcion, 'Prox. Nro.'=ProximoComprobante, 'Formato'=TipoTimbrado From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And Estado='True' And IDSucursal=" & IDSucursal & " And IDOperacion=" & IDoperacion & " Order By 1 Desc", "", 30, True)


        'ACOMODAR COLUMNAS
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'SI NO EXISTEN PUNTO CREADOS MANDAR A CREARLOS
        If dgv.RowCount = 0 Then
            ' Answering No leaves the grid empty and skips the column fit.
            If MessageBox.Show("No se crearon los puntos de expedicion! Desea agregarlos ahora?", "Puntos de Expedicion", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Editar reruns Inicializar, so this prompt repeats until points exist or the user
            ' answers No.
            Editar()
        End If

        dgv.BestFitColumns()


    End Sub

    Sub Seleccionar()

        ' Without a focused row nothing is returned and the form stays open.
        If dgv.RowCount = 0 OrElse dgv.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        IDPuntoExpedicion = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        PuntoExpedicion = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Timbrado")
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Sub Editar()

        Dim frm As New frmPuntoExpedicion
        FGMostrarFormulario(Me, frm, "Puntos de Expedicion", Windows.Forms.FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)
        Inicializar()

    End Sub

    Private Sub frmTimbradoSeleccionar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        ' Buttons are told apart only by caption text, which must match exactly.
        Select Case e.Button.Properties.Caption

            Case "Aceptar"
                Seleccionar()

            Case "Cancelar"
                Cancelar()

            Case "Nuevo"
                Editar()

        End Select

    End Sub

End Class
