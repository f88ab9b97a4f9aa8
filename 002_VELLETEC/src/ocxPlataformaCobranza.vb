Public Class ocxPlataformaCobranza


    Public Property IDPlataformaCobranza As Integer
    Public Property Imagen As System.Drawing.Image
    Public Property Activo As Boolean
    Public Property Seleccion As Boolean = False


    Public Event BotonPulsado(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub Cargar()

        ' The button name carries the platform ID, converted from Integer to String.
        btn.Name = IDPlataformaCobranza
        btn.Image = Imagen
        chkActivo.IsOn = Activo

        ' With Seleccion set, the toggle row is removed and disposed, leaving only the picture
        ' button, so set the properties before calling this.
        If Seleccion = True Then EliminarUltimaFila()

    End Sub

    Public Sub Desmarcar()

        btn.Appearance.BorderColor = System.Drawing.Color.Transparent
        btn.Appearance.Options.UseBorderColor = False
        btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BorderStyle = BorderStyle.None
        btn.BackColor = System.Drawing.Color.WhiteSmoke

    End Sub

    Public Sub Marcar()

        btn.Appearance.BorderColor = System.Drawing.Color.Blue
        btn.Appearance.Options.UseBorderColor = True
        btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BorderStyle = BorderStyle.Fixed3D
        btn.BackColor = System.Drawing.Color.Blue

    End Sub

    ''' <summary>
    ''' Drops the bottom row, which is the toggle row in the designer layout, along with its
    ''' controls and row style. ToList copies the controls first so removing them does not disturb
    ''' the loop.
    ''' </summary>
    Private Sub EliminarUltimaFila()

        If TableLayoutPanel1.RowCount = 0 Then Exit Sub

        ' Obtenemos la última fila
        Dim lastRow As Integer = TableLayoutPanel1.RowCount - 1

        ' Recorremos todos los controles para eliminarlos
        For Each ctl As Control In TableLayoutPanel1.Controls.Cast(Of Control).ToList

            ' Si el control se encuentra en la última fila, lo eliminamos
            If TableLayoutPanel1.GetRow(ctl) = lastRow Then

                ' Quitamos el control del panel
                TableLayoutPanel1.Controls.Remove(ctl)

                ' Liberamos los recursos del control
                ctl.Dispose()

            End If

        Next

        ' Eliminamos el estilo asociado a la última fila
        If TableLayoutPanel1.RowStyles.Count > lastRow Then TableLayoutPanel1.RowStyles.RemoveAt(lastRow)

        ' Quitamos la última fila del panel
        TableLayoutPanel1.RowCount -= 1

    End Sub

    Private Sub chkActivo_Toggled(sender As Object, e As EventArgs) Handles chkActivo.Toggled

        Activo = chkActivo.IsOn

    End Sub

    Private Sub btn_Click(sender As Object, e As EventArgs) Handles btn.Click

        ' Me is passed as sender so the selection panel can cast it back to this control.
        RaiseEvent BotonPulsado(Me, e)

    End Sub

End Class
