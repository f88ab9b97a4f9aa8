''' <summary>
''' A search dialog for sales documents: Busqueda fills dgv from SpComprobanteListar, each change of
''' focused row loads that document's lines into dgvDetalle, and Seleccionar records the chosen
''' document and closes the form. The result leaves through IDTransaccionTicket and Procesado.
''' Administrador should be set before the form loads, because Inicializar reads it once at Load;
''' Busqueda also passes it to the listing query.
''' </summary>
Public Class frmBuscarComprobante

    'PROPIEDADES
    Public Property IDTransaccionTicket As Integer
    Public Property Cliente As DataRow
    Public Property Procesado As Boolean
    Public Property Administrador As Boolean

    'CLASES
    Dim CSistema As New CSistema

    Sub Inicializar()

        ' Hiding Aceptar only removes the button; Enter and F8 still reach Seleccionar.
        If Administrador = True Then
            WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = False
        End If

        'Formato de Grillas
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)
        CSistema.DataGridFormat(dgvDetalle, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub Seleccionar()

        ' DevExpress uses negative handles for "no row" and group rows. In that case the form
        ' stays open and Procesado keeps its current value.
        If dgv.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' This reads the hidden IDTransaccion column. Busqueda hides that column but keeps it in
        ' the grid, so the value is still there.
        IDTransaccionTicket = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDTransaccion")

        Procesado = True

        Me.Close()

    End Sub

    Sub Busqueda()

        Dim Consulta As String
        ' Sucursal is never changed, so @IDSucursal is always sent as 0.
        Dim Sucursal As Integer = 0

        ' Single quotes in the search text are doubled so the text stays one SQL literal, e.g.
        ' O'Brien becomes 'O''Brien'. Administrador is sent as 'True' or 'False'.
        Consulta = "Exec SpComprobanteListar @IDEntidad=" & vgIDEntidad & ", @IDSucursal=" & Sucursal & ", @Busqueda='" & Replace(txtBusqueda.Text, "'", "''") & "', @Administrador='" & Administrador.ToString & "' "

        CSistema.SqlToDataGrid(dgv, Consulta, "", 30, True)

        dgv.Columns("Ticket").BestFit()
        dgv.Columns("Ticket").AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        dgv.Columns("Estado").BestFit()
        CSistema.DataGridColumnasBestFill(dgv, {"Cliente"})

        ' Only cells whose value is exactly "FAT" are rewritten to "FACTURA". Any other type code
        ' is left as it is.
        For i = 0 To dgv.RowCount - 1

            If dgv.GetRowCellValue(i, "TipoComprobante") = "FAT" Then
                dgv.SetRowCellValue(i, "TipoComprobante", "FACTURA")
            End If

        Next

        dgv.Columns("TipoComprobante").Visible = False
        dgv.Columns("IDTransaccion").Visible = False
        dgv.Columns("IDTransaccionCaja").Visible = False

        CSistema.DataGridColumnasNumericas(dgv, {"Total"}, False, 2)

        dgv.Focus()

    End Sub

    Sub ListarDetalle()

        ' The source is cleared before the check below, so the previous detail does not stay on
        ' screen when no document is resolved.
        GridControl2.DataSource = Nothing

        Dim Consulta As String
        Dim IDTransaccion As Integer = CSistema.DataGridGetCellValue(dgv, "IDTransaccion")

        ' An IDTransaccion of 0 skips the query, and the detail stays empty.
        If IDTransaccion = 0 Then
            Exit Sub
        End If

        'Consulta

        Consulta = "Exec SpComprobanteDetalleListar @IDEntidad=" & vgIDEntidad & ", @IDTransaccion=" & IDTransaccion & " "

        CSistema.SqlToDataGrid(dgvDetalle, Consulta, "", 30, True)

        'Formato
        CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        dgvDetalle.Columns("Cantidad").BestFit()

    End Sub

    Sub Cancelar()
        ' Only Cancelar sets Procesado to False. The Escape handlers close the form without
        ' touching it.
        Procesado = False
        Me.Close()
    End Sub

    Private Sub frmBuscarComprobante_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        Dim NombreBoton As String = DirectCast(e.Button, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption

        Select Case NombreBoton

            Case "Aceptar"
                Call Seleccionar()

            Case "Cancelar"
                Call Cancelar()

        End Select

    End Sub

    Private Sub frmBuscarComprobante_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select e.KeyCode

            Case Keys.Enter
                Me.Seleccionar()

            Case Keys.F8
                Me.Seleccionar()

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Me.Busqueda()
    End Sub

    Private Sub txtBusqueda_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtBusqueda.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                Me.Busqueda()

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub GridControl1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyUp

        ' The form opens without KeyPreview, so the grid answers the form's keys itself (frmBuscarComprobante_KeyUp):
        ' Enter and F8 select, Escape closes. The search box keeps Enter for searching.
        Select Case e.KeyCode

            Case Keys.Enter, Keys.F8
                Call Seleccionar()

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged

        ' Every focus change runs one detail query against the newly focused document.
        Call ListarDetalle()

    End Sub

End Class
