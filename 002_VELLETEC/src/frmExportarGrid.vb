''' <summary>
''' Lets the user pick one of four export formats: each button stores its format in Opcion, sets
''' Seleccionado to True and closes the form. Callers read both properties after it closes;
''' Seleccionado starts False on a new instance, so closing without a button leaves it False and
''' Opcion at its default.
''' </summary>
Public Class frmExportarGrid
    Public Property Opcion As ocxExportarGrid.ENUMOpcion
    Public Property Seleccionado As Boolean

    Private Sub btnPDF_Click(sender As Object, e As EventArgs) Handles btnPDF.Click
        Me.Opcion = ocxExportarGrid.ENUMOpcion.PDF
        Seleccionado = True

        Me.Close()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Me.Opcion = ocxExportarGrid.ENUMOpcion.XLS
        Seleccionado = True

        Me.Close()
    End Sub

    Private Sub btnWord_Click(sender As Object, e As EventArgs) Handles btnWord.Click
        Me.Opcion = ocxExportarGrid.ENUMOpcion.RTF
        Seleccionado = True

        Me.Close()
    End Sub

    Private Sub btnHtml_Click(sender As Object, e As EventArgs) Handles btnHtml.Click
        Me.Opcion = ocxExportarGrid.ENUMOpcion.HTML
        Seleccionado = True

        Me.Close()
    End Sub
End Class
