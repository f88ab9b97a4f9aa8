Imports DevExpress.XtraPrinting

''' <summary>
''' Shows the document that frmReporte builds in its PrintingSystem (the grid of the report on
''' screen) and prints it or exports it to PDF or Excel. NombreReporte names the report in the
''' title and in the proposed file name.
''' </summary>
Public Class frmPrintPReview

    Public printingSystem1 As PrintingSystem
    Public Property NombreReporte As String

    Sub Inicializar()

        Me.KeyPreview = True
        lblTitulo.Text = NombreReporte
        DocumentViewer1.DocumentSource = printingSystem1

    End Sub

    Sub Imprimir()
        printingSystem1.PrintDlg()
    End Sub

    Sub Exportar(ByVal Opcion As ExportTarget)

        Dim Dialogo As New SaveFileDialog
        Dialogo.FileName = NombreReporte

        If Opcion = ExportTarget.Pdf Then
            Dialogo.Filter = "PDF (*.pdf)|*.pdf"
        Else
            Dialogo.Filter = "Excel (*.xls)|*.xls"
        End If

        If Dialogo.ShowDialog(Me) <> DialogResult.OK Then
            Exit Sub
        End If

        If Opcion = ExportTarget.Pdf Then
            printingSystem1.ExportToPdf(Dialogo.FileName)
        Else
            printingSystem1.ExportToXls(Dialogo.FileName)
        End If

        MessageBox.Show("Archivo guardado: " & Dialogo.FileName, "Exportar", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub frmPrintPReview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Imprimir"
                Imprimir()
            Case "PDF"
                Exportar(ExportTarget.Pdf)
            Case "Excel"
                Exportar(ExportTarget.Xls)
            Case "Cerrar"
                Me.Close()
        End Select
    End Sub

    Private Sub frmPrintPReview_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = vgKeyCerrar Then
            Me.Close()
        End If
    End Sub

End Class
