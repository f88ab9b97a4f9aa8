Imports System.Data.SqlClient

Partial Public Class ocxRG90Venta
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Enum ENUMTipoReporte
        Venta = 1
    End Enum

    ''' <summary>
    ''' Called by frmReporte each time the panel is chosen: the current year and month are listed.
    ''' </summary>
    Public Sub Inicializar()

        Listando = True

        TipoReporte = ENUMTipoReporte.Venta
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)
        txtAño.EditValue = Now.Year
        vMes = Now.Month

        Listando = False

        Listar()

    End Sub

    ''' <summary>
    ''' Lists the sales register of the chosen year and month as SpRG90 returns it (LISTAR), in the
    ''' order and columns of the RG90 file, and totals its amount columns.
    ''' </summary>
    Public Sub Listar()

        If Listando = True Or vMes = 0 Then
            Exit Sub
        End If

        Listando = True

        dgv.Columns.Clear()

        Dim param(-1) As SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@Año", CInt(txtAño.EditValue))
        CSistema.SetSQLParameter(param, "@Mes", vMes)
        CSistema.SetSQLParameter(param, "@Compra", "0")
        CSistema.SetSQLParameter(param, "@Venta", "1")
        CSistema.SetSQLParameter(param, "@IRE", If(chkIRE.IsOn, "1", "0"))
        CSistema.SetSQLParameter(param, "@Operacion", "LISTAR")

        Dim dt As DataTable = CSistema.ExecuteToDataTable("SpRG90", param, "", True)

        If dt IsNot Nothing Then

            CSistema.dtToGrid(dgv, dt)

            ' The amounts are the decimal columns; each gets its total in the footer.
            For Each Columna As DataColumn In dt.Columns
                If Columna.DataType Is GetType(Decimal) Then
                    CSistema.DataGridColumnasNumericas(dgv, {Columna.ColumnName}, False, 2)
                    CSistema.DataGridColumnasSumatoria(dgv, {Columna.ColumnName})
                End If
            Next

            dgv.BestFitColumns()

        End If

        Listando = False

    End Sub

    ''' <summary>
    ''' Opens frmGenerarArchivoRG90 with the listed register, which becomes the body of the file.
    ''' </summary>
    Sub GenerarArchivo()

        If dgv.RowCount = 0 Then
            MessageBox.Show("No hay comprobantes en el periodo seleccionado!", "RG90", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim frm As New frmGenerarArchivoRG90
        frm.Venta = True
        frm.Compra = False
        frm.Año = CInt(txtAño.EditValue)
        frm.Mes = vMes
        frm.dtDetalle = GridControl1.DataSource
        FGMostrarFormulario(Me.ParentForm, frm, "Generar Archivo RG90", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnEnero.Click, btnFebrero.Click, btnMarzo.Click, btnAbril.Click, btnMayo.Click, btnJunio.Click, btnJulio.Click, btnAgosto.Click, btnSeptiembre.Click, btnOctubre.Click, btnNoviembre.Click, btnDiciembre.Click
        vMes = Array.IndexOf({btnEnero, btnFebrero, btnMarzo, btnAbril, btnMayo, btnJunio, btnJulio, btnAgosto, btnSeptiembre, btnOctubre, btnNoviembre, btnDiciembre}, sender) + 1
        Listar()
    End Sub

    Private Sub txtAño_EditValueChanged(sender As Object, e As EventArgs) Handles txtAño.EditValueChanged
        Listar()
    End Sub

    Private Sub chkIRE_Toggled(sender As Object, e As EventArgs) Handles chkIRE.Toggled
        Listar()
    End Sub

    Private Sub btnGenerarArchivo_Click(sender As Object, e As EventArgs) Handles btnGenerarArchivo.Click
        GenerarArchivo()
    End Sub

End Class
