''' <summary>
''' Fills the card view's grid with a data table from CSistema when Inicializar is called.
''' </summary>
Public Class ocxReporteDashBoard
    Private CSistema As New CSistema

    Public Sub Inicializar()
        Dim dtDatos = Me.CSistema.ExecuteToDataTable("", "", 30, True, True, True)
        Me.CardView1.GridControl.DataSource = dtDatos
    End Sub
End Class
