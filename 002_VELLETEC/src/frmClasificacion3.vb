''' <summary>
''' Third product classification: lists VSubLinea and saves through SpSubLinea, with the form of frmClasificacion1.
''' </summary>
Public Class frmClasificacion3
    Inherits frmClasificacion1

    Sub New()
        Vista = "VSubLinea"
        Procedimiento = "SpSubLinea"
        lblTitulo.Text = "CLASIFICACION 3"
        Name = "frmClasificacion3"
        Text = "frmClasificacion3"
    End Sub

    Public Property IDSubLinea As Integer
        Get
            Return IDTipoProducto
        End Get
        Set(value As Integer)
            IDTipoProducto = value
        End Set
    End Property

End Class
