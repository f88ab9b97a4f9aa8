''' <summary>
''' Lets the cashier tick the complement options (VDetalleComplemento) of the product's complement
''' group. Complemento returns the ticked options as one text, which the caller stores as the
''' line's observation.
''' </summary>
Public Class frmVentaComplemento

    Dim CSistema As New CSistema

    Public Property IDProducto As Integer
    Public Property Complemento As String
    Public Property Procesado As Boolean

    Sub Inicializar()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@IDProducto", IDProducto)
        ' The options come from the complement group assigned to the product, so IDProducto must
        ' be set before the form loads. A product with no group matches no rows and gets no
        ' buttons.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select ID, Descripcion From VDetalleComplemento Where IDEntidad=@IDEntidad And IDComplemento=(Select IDComplemento From VProductoInformacion Where IDEntidad=@IDEntidad And ID=@IDProducto) Order By ID", param)

        ' With no table the panel stays empty, so Aceptar finds nothing checked and the form can
        ' only be left through Cancelar.
        If dt Is Nothing Then
            Exit Sub
        End If

        ' One toggle button per option.
        For Each oRow As DataRow In dt.Rows
            Dim btn As New DevExpress.XtraEditors.CheckButton
            ' The text is the only link back to the option, because Aceptar collects texts, not
            ' IDs.
            btn.Text = oRow("Descripcion").ToString
            btn.Size = New Size(140, 60)
            btn.Font = New Font("Tahoma", 10, FontStyle.Bold)
            flpComplemento.Controls.Add(btn)
        Next

    End Sub

    Sub Aceptar()

        Dim Seleccion As New List(Of String)

        ' Every control in the panel is cast to CheckButton, so the panel must hold only the
        ' buttons Inicializar adds.
        For Each btn As DevExpress.XtraEditors.CheckButton In flpComplemento.Controls
            If btn.Checked = True Then
                Seleccion.Add(btn.Text)
            End If
        Next

        ' At least one option is required. With none ticked, the form stays open and Procesado is
        ' not changed.
        If Seleccion.Count = 0 Then
            MessageBox.Show("Seleccione un complemento para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Texts are joined in panel order, which is the query's ID order. Ticking Queso and Jamon
        ' gives "Queso, Jamon".
        Complemento = String.Join(", ", Seleccion)
        ' Callers should read Complemento only when this is True, since Cancelar leaves it
        ' untouched.
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmVentaComplemento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Cancelar()
    End Sub

    Private Sub frmVentaComplemento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' F8 and Escape do the same as the Aceptar and Salir buttons.
        Select Case e.KeyCode
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
