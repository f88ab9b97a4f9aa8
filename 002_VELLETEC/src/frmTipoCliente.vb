''' <summary>
''' Customer types (frmCliente's Tipo de Cliente): lists VTipoCliente and saves through SpTipoCliente, with the form of frmClasificacion1.
''' </summary>
Public Class frmTipoCliente
    Inherits frmClasificacion1

    Sub New()
        Vista = "VTipoCliente"
        Procedimiento = "SpTipoCliente"
        lblTitulo.Text = "TIPOS DE CLIENTES"
        Name = "frmTipoCliente"
        Text = "frmTipoCliente"
    End Sub

End Class
