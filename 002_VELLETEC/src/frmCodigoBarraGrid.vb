''' <summary>
''' The entity's barcode label layouts (VCodigoBarra), each edited in frmCodigoBarras.
''' </summary>
Public Class frmCodigoBarraGrid

    Dim CSistema As New CSistema

    Sub Inicializar()

        ' KeyPreview lets the form's KeyUp handler see Enter and Escape while the grid is focused.
        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Listar()

    End Sub

    Sub Listar()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)

        ' Only the current entity's layouts are listed, in IDCodigoBarra order.
        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select IDCodigoBarra, Descripcion, Impresora, CantidadColumnas, Activo From VCodigoBarra Where IDEntidad=@IDEntidad Order By IDCodigoBarra", param))
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

    End Sub

    Sub Editar(ByVal Nuevo As Boolean)

        ' A new layout needs no focused row, so the selection check applies only to edits.
        If Nuevo = False And dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim frm As New frmCodigoBarras
        ' The editor is told the table and whether to insert; for an edit, it also gets the
        ' focused row's IDCodigoBarra.
        frm.vTabla = "CodigoBarra"
        frm.vNuevo = Nuevo

        If Nuevo = False Then
            frm.IDCodigoBarra = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDCodigoBarra")
        End If

        FGMostrarFormulario(Me, frm, "Código de Barras", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' The grid is requeried after FGMostrarFormulario returns, so it shows whatever the editor
        ' had saved by then.
        Listar()

    End Sub

    Private Sub frmCodigoBarraGrid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
        Editar(False)
    End Sub

    Private Sub frmCodigoBarraGrid_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter opens the editor only while the grid control itself has focus.
                If GridControl1.Focused Then
                    Editar(False)
                End If
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Nuevo"
                Editar(True)
            Case "Editar"
                Editar(False)
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
