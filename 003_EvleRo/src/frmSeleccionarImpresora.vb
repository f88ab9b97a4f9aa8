' Lets the user choose the ticket printer from the printers installed on the machine, set whether
' tickets print automatically, and choose a ticket format. Loading the form runs Inicializar,
' which reads the IMPRESORAS section of the INI file, lists the printers in the grid and focuses
' the saved one. Seleccionar writes the choices back to the INI file and the globals, then closes
' the form. Cancelar closes the form without saving.
Imports System.Drawing.Printing
Public Class frmSeleccionarImpresora
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim dt As DataTable
    Public Sub Inicializar()
        vgImpresoraTicket = CArchivoInicio.IniGet("IMPRESORAS", "TICKET", "")

        dt = New DataTable
        dt.Columns.Add("Nombre")
        For Each Str As String In PrinterSettings.InstalledPrinters
            Dim dr As DataRow = dt.NewRow
            dr("Nombre") = Str
            dt.Rows.Add(dr)
        Next
        CSistema.dtToGrid(dgv, dt)
        ' Only the first row matching the saved printer gets focus; if none matches, focus stays
        ' unchanged.
        For iFila As Integer = 0 To dgv.RowCount - 1
            If dgv.GetRowCellValue(iFila, "Nombre") = vgImpresoraTicket Then
                dgv.FocusedRowHandle = iFila
                Exit For
            End If
        Next
        If CArchivoInicio.IniGet("IMPRESORAS", "IMPRIMIR AUTOMATICAMENTE", False) = True Then chkImprimirAutomaticamente.EditValue = True
        ' Without a saved format, "80" is selected.
        rdbFormato.EditValue = CArchivoInicio.IniGet("IMPRESORAS", "FORMATO", "80")
    End Sub
    Public Sub Seleccionar()
        ' With no selected row, nothing is saved and the form stays open.
        If dgv.SelectedRowsCount = 0 Then

        Else
            CArchivoInicio.IniWrite("IMPRESORAS", "TICKET", CSistema.GetRowCellValue(dgv, "Nombre"))
            CArchivoInicio.IniWrite("IMPRESORAS", "IMPRIMIR AUTOMATICAMENTE", chkImprimirAutomaticamente.EditValue)
            CArchivoInicio.IniWrite("IMPRESORAS", "FORMATO", rdbFormato.EditValue.ToString)
            ' Imprimir reads the printer from these, not from the INI.
            vgImpresoraTicket = CSistema.GetRowCellValue(dgv, "Nombre")
            vgImprimirAutomaticamente = chkImprimirAutomaticamente.EditValue
            Me.Close()
        End If
    End Sub
    Public Sub Cancelar()
        Me.Close()
    End Sub
    Private Sub frmSeleccionarImpresora_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnSeleccionar_Click(sender As Object, e As EventArgs) Handles btnSeleccionar.Click
        Seleccionar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub
End Class
