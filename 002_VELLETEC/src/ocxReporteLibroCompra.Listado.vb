' Builds a purchase ledger report for the current entity (vgIDEntidad) from the VLibroCompra view
' and shows it in a DevExpress grid grouped by type, with group and footer sums. Every path ends
' in Listar: the refresh and period buttons set the date range, and the branch combo, the
' report-type radio and the ordering combos change filters, then each calls it. Listar asks
' CReporte to build the SQL from the form state, loads the result through CSistema, then formats
' the grid. The shared Listando flag blocks re-entry while a listing is in progress. TipoReporte
' and cbxOrdenado also feed Ordenado, which picks a sort column name.
Partial Public Class ocxReporteLibroCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    'CLASES

    'VARIABLES
    Public Enum ENUMTipoReporte
        ''' <summary>
        ''' rdbGeneral_CheckedChanged sets TipoReporte to General when checked and to Detalle when
        ''' unchecked; Ordenado compares only against General.
        ''' </summary>
        General = 1
        Detalle = 2
        Sucursal = 3
    End Enum

    'FUNCIONES
    Public Sub Listar()

        'Validar
        If Listando = True Then
            Exit Sub
        End If

        ' Events raised while the grid is rebuilt return at the guard above, so this flag must be
        ' cleared on every exit, as is done below.
        Listando = True

        'Limpiar el Grid
        dgv.Columns.Clear()
        ' Group summaries are added again on every run, so they are cleared here to keep them from
        ' piling up.
        dgv.GroupSummary.Clear()

        'Variables
        Dim CReporte As New CReporte
        Dim Parcial As Boolean = False
        Dim Where As String = ""

        CReporte.Tabla = "VLibroCompra"
        CReporte.Agrupado = True
        CReporte.ColumnasAgrupado = {"AñoMes", "Grupo1"}
        ' TOTAL is listed as a plain column rather than in ColumnasSuma, so its summaries are
        ' added separately after the loop.
        CReporte.Columnas = {"Fecha", "Sucursal", "Comprobante", "Timbrado", "RazonSocial", "RUC", "[TOTAL]"}
        CReporte.ColumnasSuma = {"Exento", "[GRAVADO5%]", "[GRAVADO10%]", "[IVA5%]", "[IVA10%]"}
        CReporte.OrderBy = {"Fecha"}

        'Anulados
        If chkIncluirAnulados.EditValue = False Then
            ' Trace: both boxes unchecked gives " And Anulado = 0"; IncluirAnulados checked alone
            ' adds no filter.
            If chkSoloAnulados.EditValue = True Then
                Where = " And Anulado = 1"
            Else
                Where = " And Anulado = 0"
            End If
        End If

        ' This overwrites the result above, so SoloAnulados gives " And Anulado = 1" whatever
        ' IncluirAnulados holds.
        If chkSoloAnulados.EditValue = True Then
            Where = " And Anulado = 1"
        End If

        'Where
        CReporte.Where = " Where IDEntidad=" & vgIDEntidad & " And Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' " & Where
        CReporte.AgregarFiltros(cbxSucursal, "IDSucursal")

        'Armamos el SQL
        CReporte.ArmarSQL()

        'Listamos el reporte
        Try
            ' Query errors are swallowed. A failed or column-less load is caught by the column
            ' count check below.
            CSistema.SqlToDataGrid(dgv, CReporte.SQL, "", 30, True)
        Catch ex As Exception

        End Try

        'Si no tiene columnas, salir
        If dgv.Columns.Count = 0 Then
            ' If the flag is not reset before this early exit, every later call returns at the
            ' guard.
            Listando = False
            Exit Sub
        End If

        'Formato
        CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
        dgv.Columns("Grupo1").Caption = "Tipo"
        ' Grouping on Grupo1 in the grid nests rows by type; ExpandAllGroups opens them so detail
        ' rows are visible.
        dgv.Columns("Grupo1").Group()
        dgv.ExpandAllGroups()

        'Total
        CSistema.DataGridColumnasNumericas(dgv, {"Exento", "[GRAVADO5%]", "[GRAVADO10%]", "[IVA5%]", "[IVA10%]", "TOTAL"}, False, 2)

        'Haciendo un for para sumar las columnas
        For i As Integer = 0 To CReporte.ColumnasSuma.Count - 1

            'Sumar Grupo
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, CReporte.ColumnasSuma(i), dgv.Columns(CReporte.ColumnasSuma(i)), "{0:N0}")

            'Mostrar formatos de columnas
            dgv.Columns(CReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' Footer and group sums show no decimals, although the cells are formatted with 2.
            dgv.Columns(CReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(CReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next

        'Sumar Grupo
        dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, "TOTAL", dgv.Columns("TOTAL"), "{0:N0}")

        'Mostrar formatos de columnas
        dgv.Columns("TOTAL").SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        dgv.Columns("TOTAL").SummaryItem.DisplayFormat = "{0:N0}"
        dgv.Columns("TOTAL").Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder


        ' Setting VisibleIndex to the column count moves TOTAL to the last visible position.
        dgv.Columns("TOTAL").VisibleIndex = dgv.Columns.Count

        'Desbloquear
        Listando = False

    End Sub

    Public Function Ordenado() As String

        ' Default is Grupo1. General gives NroTicket. Otherwise it gives Cantidad when the combo
        ' text is exactly "Cantidad", else Grupo1.
        Ordenado = "Grupo1"
        If TipoReporte = ENUMTipoReporte.General Then
            Ordenado = "NroTicket"
        Else

            If cbxOrdenado.Text = "Cantidad" Then
                Ordenado = "Cantidad"
            End If

        End If

        Return Ordenado

    End Function

    'EVENTOS
    Private Sub ocxReporteLibroCompra_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Inicializar
        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Listar()

    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click
        ' Desde and Hasta get the same moment; the start and end of the day come from the flags
        ' passed to FormatoFechaDesdeHastaBaseDatos in Listar.
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click

        txtDesde.EditValue = CSistema.PrimerDiaSemana

        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click

        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now
        Listar()

    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click

        ' Day and month are both 01, so parsing gives January 1 whichever day/month order the
        ' culture uses.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()

    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click

        ' Changing EditValue raises cbxSucursal_EditValueChanged, which re-lists without a branch
        ' value.
        cbxSucursal.EditValue = Nothing

    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged

        Listar()

    End Sub

    Private Sub rdbGeneral_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbGeneral.CheckedChanged

        ' CheckedChanged fires on both check and uncheck, so this handler runs when the radio is
        ' turned on and when it is turned off.
        If rdbGeneral.Checked = True Then
            TipoReporte = ENUMTipoReporte.General
            chkIncluirAnulados.Visible = True
            chkSoloAnulados.Visible = True

            Listar()

            'Ordenado
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False

        Else
            If rdbGeneral.Checked = False Then
                TipoReporte = ENUMTipoReporte.Detalle
                ' Clearing both boxes before Listar means the Detalle listing runs with the " And
                ' Anulado = 0" filter.
                chkIncluirAnulados.Checked = False
                chkSoloAnulados.Checked = False
                chkIncluirAnulados.Visible = False
                chkSoloAnulados.Visible = False

                Listar()

                'Ordenado
                cbxOrdenado.Visible = False
                cbxOrdenadoTipo.Visible = False
                lblOrdenado.Visible = False

            Else
                'Ordenado
                cbxOrdenado.Visible = True
                cbxOrdenadoTipo.Visible = True
                lblOrdenado.Visible = True
            End If
        End If

    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenado.SelectedIndexChanged

        Listar()

    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged

        Listar()

    End Sub

End Class
