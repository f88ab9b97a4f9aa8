''' <summary>
''' Second product classification: lists VLinea and saves through SpLinea, with the form of frmClasificacion1.
''' </summary>
Public Class frmClasificacion2
    Inherits frmClasificacion1

    Sub New()
        Vista = "VLinea"
        Procedimiento = "SpLinea"
        lblTitulo.Text = "CLASIFICACION 2"
        Name = "frmClasificacion2"
        Text = "frmClasificacion2"
    End Sub

    Public Property IDLinea As Integer
        Get
            Return IDTipoProducto
        End Get
        Set(value As Integer)
            IDTipoProducto = value
        End Set
    End Property

End Class
