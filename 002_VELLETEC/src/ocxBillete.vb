' Shows a banknote value as a currency-formatted button and passes its clicks on as the Precionado
' event. Right-clicking opens a color picker. The chosen color is applied to the button and saved
' for that banknote through SpBillete, using the ID looked up in the Billete table by matching
' Valor.
Imports System.Windows.Forms

Public Class ocxBillete

    Dim CSistema As New CSistema

    Public Event Precionado(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Dim ValorValue As String
    Public Property Valor() As String
        Get
            Return ValorValue
        End Get
        Set(ByVal value As String)
            Me.ValorValue = value
            ' The raw value is kept for lookups and saving; only the button caption is formatted.
            Me.btn.Text = CSistema.FormatoMoneda(value, False)
        End Set
    End Property

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn.Click
        RaiseEvent Precionado(sender, e)
    End Sub

    Private Sub btn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            EstablecerColor(sender)
        End If
    End Sub

    Public Sub EstablecerColor(ByVal rdb As DevExpress.XtraEditors.SimpleButton)

        ColorDialog1.Color = rdb.Appearance.BackColor
        Dim Operacion As String = "UPD"
        Dim ID As Integer = 0

        ' Cancelling leaves both the button color and the stored color unchanged.
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then

            Exit Sub

        End If

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From Billete", "", 30, False, True, True)

        ' If no row matches, ID stays 0; if several match, the last one wins.
        For Each oRow As DataRow In dt.Rows

            If oRow("Valor") = Me.Valor Then

                ID = oRow("ID")

            End If

        Next

        rdb.Appearance.BackColor = ColorDialog1.Color

        Dim SQL As String = "Exec SpBillete"
        CSistema.ConcatenarParametro(SQL, "@ID", ID, False)
        CSistema.ConcatenarParametro(SQL, "@Valor", CSistema.FormatoMonedaBaseDatos(Me.Valor, False), False)
        ' The color is sent as a signed ARGB integer.
        CSistema.ConcatenarParametro(SQL, "@Color", ColorDialog1.Color.ToArgb, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)
        CSistema.ExecuteToDataTable(Nothing, SQL, "", 30)

    End Sub

End Class
