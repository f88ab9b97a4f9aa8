''' <summary>
''' The entity's cash registers opened in a date range (VCaja): an open one can be closed from here
''' (frmCierreCaja), and any one's closing can be printed again (CImpresionTicket.ImprimirCaja).
''' </summary>
Public Class frmAdministrarCierre

    Dim CSistema As New CSistema

    Sub Inicializar()

        Me.KeyPreview = True
        ' The grid is formatted before Listar first fills it.
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        ' The default range runs from the first day of the month to today, and Inicializar lists
        ' it at once.
        dtpDesde.EditValue = CSistema.PrimerDiaMes
        dtpHasta.EditValue = Date.Today

        Listar()

    End Sub

    Sub Listar()

        ' If either picker holds no valid date, the method stops after the warning and the grid
        ' keeps its previous rows.
        If IsDate(dtpDesde.EditValue) = False Or IsDate(dtpHasta.EditValue) = False Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' @Desde drops the time part, and @Hasta is pushed to the last second of its day. For
        ' example, a Hasta of the 10th becomes the 10th at 23:59:59, so registers opened at any
        ' hour of the last day are included.
        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@Desde", SqlDbType.DateTime) With {.Value = CDate(dtpDesde.EditValue).Date},
                                                New SqlClient.SqlParameter("@Hasta", SqlDbType.DateTime) With {.Value = CDate(dtpHasta.EditValue).Date.AddDays(1).AddSeconds(-1)}}

        ' The newest openings come first, and CodigoSucursal is shown under the heading Suc.
        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select IDTransaccion, 'Suc.'=CodigoSucursal, Numero, Terminal, Usuario, FechaApertura, HoraApertura, ImporteApertura, Cerrado, FechaCierre, HoraCierre, SaldoCaja From VCaja Where IDEntidad=@IDEntidad And Apertura Between @Desde And @Hasta Order By Apertura Desc", param))
        ' IDTransaccion is hidden but still read from the focused row by CerrarCaja and Imprimir.
        CSistema.DataGridColumnasOculas(dgv, {"IDTransaccion"})
        ' ImporteApertura and SaldoCaja are shown with two decimals.
        CSistema.DataGridColumnasNumericas(dgv, {"ImporteApertura", "SaldoCaja"}, False, 2)
        dgv.BestFitColumns()

    End Sub

    Function Seleccionado() As Boolean

        ' This only checks that some row is selected. The callers then read the focused row.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione una caja!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Return True

    End Function

    Sub CerrarCaja()

        If Seleccionado() = False Then
            Exit Sub
        End If

        ' A register whose Cerrado value is true is refused here, so frmCierreCaja is opened only
        ' for an open one.
        If CBool(dgv.GetRowCellValue(dgv.FocusedRowHandle, "Cerrado")) = True Then
            MessageBox.Show("La caja ya se encuentra cerrada!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim frm As New frmCierreCaja
        frm.IDTransaccionCaja = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDTransaccion")
        FGMostrarFormulario(Me, frm, "Cierre de Caja", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        ' The list is reloaded only when frmCierreCaja reports Procesado, so the Cerrado and
        ' closing columns refresh after a real close.
        If frm.Procesado = True Then
            Listar()
        End If

    End Sub

    Sub Imprimir()

        If Seleccionado() = False Then
            Exit Sub
        End If

        Dim oImpresionTicket As New CImpresionTicket
        ' Reprinting has no Cerrado check, so it is offered for both open and closed registers.
        oImpresionTicket.IDTransaccion = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDTransaccion")
        oImpresionTicket.FormPadre = Me
        oImpresionTicket.ImprimirCaja()

    End Sub

    Private Sub frmAdministrarCierre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnListar_Click(sender As Object, e As EventArgs) Handles btnListar.Click
        Listar()
    End Sub

    Private Sub frmAdministrarCierre_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Buttons are matched by their caption text, so changing a caption in the designer stops its
    ''' action.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Cerrar Caja"
                CerrarCaja()
            Case "Imprimir"
                Imprimir()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
