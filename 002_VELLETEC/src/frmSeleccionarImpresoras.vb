Imports System.Drawing.Printing

''' <summary>
''' Lists the printers installed on this machine and returns the chosen one as Impresora, with
''' Procesado. The caller decides where the choice is kept (INI key TICKET or FACTURA). Works like
''' EvleRo's frmSeleccionarImpresora, which writes its own INI keys instead.
''' </summary>
Public Class frmSeleccionarImpresoras

    Dim CSistema As New CSistema

    Public Property Impresora As String
    Public Property Procesado As Boolean

    Sub Inicializar()

        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Dim dt As New DataTable
        dt.Columns.Add("Nombre")
        For Each Nombre As String In PrinterSettings.InstalledPrinters
            dt.Rows.Add(Nombre)
        Next
        CSistema.dtToGrid(dgv, dt)

        ' The printer already chosen, or else the default one, gets the focus.
        Dim Actual As String = Impresora
        If Actual = "" Then
            Actual = New PrinterSettings().PrinterName
        End If
        For i As Integer = 0 To dgv.RowCount - 1
            If dgv.GetRowCellValue(i, "Nombre") = Actual Then
                dgv.FocusedRowHandle = i
                Exit For
            End If
        Next

        GridControl1.Focus()

    End Sub

    Sub Seleccionar()

        If dgv.FocusedRowHandle < 0 Then
            MessageBox.Show("Seleccione una impresora!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Impresora = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Nombre").ToString
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmSeleccionarImpresoras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Seleccionar()
            Case "Cancelar"
                Cancelar()
        End Select
    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
        Seleccionar()
    End Sub

    Private Sub frmSeleccionarImpresoras_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter, vgKeyProcesar
                Seleccionar()
            Case vgKeyCerrar
                Cancelar()
        End Select
    End Sub

End Class
