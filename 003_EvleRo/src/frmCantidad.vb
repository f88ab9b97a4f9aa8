' Dialog that asks for a quantity. It opens with 2 preselected. Enter in the editor or the accept
' button stores the value in Cantidad and sets Procesado True, while Escape or the cancel button
' closes with Procesado False, so callers read both properties after the form closes.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Public Class frmCantidad

    Dim CSistema As New CSistema
    ''' <summary>
    ''' Only meaningful when Procesado is True.
    ''' </summary>
    Public Property Cantidad As Decimal
    Public Property Procesado As Boolean

    Public Sub Inicializar()
        ' Selecting the whole default lets the user overwrite the 2 by simply typing.
        Me.txtCantidad.EditValue = 2
        Me.ActiveControl = Me.txtCantidad
        Me.txtCantidad.SelectAll()
        Me.txtCantidad.Focus()
    End Sub
    Public Sub Aceptar()

        ' Set before reading the editor value, so the flag is already True if that conversion
        ' throws.
        Procesado = True

        Cantidad = Me.txtCantidad.EditValue

        Me.Close()

    End Sub

    Private Sub brnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles brnCancelar.Click
        Procesado = False
        Me.Close()
    End Sub

    Private Sub frmCantidad_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode

            Case Keys.Escape
                Me.Procesado = False
                Me.Close()
        End Select
        e.SuppressKeyPress = True
    End Sub

    Private Sub frmCantidad_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub txtCantidad_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCantidad.KeyUp
        ' Acceptance happens when Enter is released, not pressed.
        If e.KeyCode = Keys.Enter Then
            Aceptar()
        End If
        e.SuppressKeyPress = True
    End Sub
End Class
