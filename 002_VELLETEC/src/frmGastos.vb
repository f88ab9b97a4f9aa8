' Declares a class whose only method takes the standard event-handler arguments and does nothing.
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports VELLETEC.Dialogos
Public Class frmGastos


    Private Sub txtComprobante_GotFocus(sender As Object, e As EventArgs)

    End Sub
End Class
