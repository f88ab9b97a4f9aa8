''' <summary>
''' Creates the product of a barcode that the sale screen did not find (ocxCodigoBarra.NuevoProducto,
''' with HabilitarSugerenciasdeCodigodeBarras). The generic product base suggests its description,
''' tax and price; the product is saved through SpImportarProductoTPV with its price in the price
''' list IDListaPrecio, so the caller's next search finds it.
''' </summary>
Public Class frmNuevoProducto

    Dim CSistema As New CSistema

    Public Property CodigoBarra As String
    Public Property IDListaPrecio As Integer
    Public Property Procesado As Boolean

    Sub Inicializar()

        Me.KeyPreview = True

        For Each Impuesto As String In {"10", "5", "0"}
            cbxImpuesto.Properties.Items.Add(Impuesto)
        Next
        cbxImpuesto.EditValue = "10"

        txtCodigoBarra.EditValue = CodigoBarra
        Sugerencia()

        Me.ActiveControl = txtDescripcion
        txtDescripcion.Focus()

    End Sub

    ''' <summary>
    ''' Fills the fields from the generic base when it knows the barcode; otherwise they stay empty.
    ''' </summary>
    Sub Sugerencia()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@CodigoBarra", CodigoBarra & "")

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Descripcion, Impuesto, Precio From Producto Where CodigoBarra=@CodigoBarra", param, VGCadenaConexionGenerico)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If

        txtDescripcion.EditValue = dt.Rows(0)("Descripcion").ToString
        cbxImpuesto.EditValue = dt.Rows(0)("Impuesto").ToString.Replace("%", "").Trim
        txtPrecio.EditValue = CDec(dt.Rows(0)("Precio"))

    End Sub

    Sub Guardar()

        If txtDescripcion.Text.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtDescripcion.Focus()
            Exit Sub
        End If

        ' The procedure gives a new product its reference from its ID, as frmProducto does.
        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@CodigoBarra", txtCodigoBarra.Text)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.Text)
        CSistema.SetSQLParameter(param, "@Impuesto", cbxImpuesto.Text)
        CSistema.SetSQLParameter(param, "@Precio", CSistema.FormatoMonedaBaseDatos(txtPrecio.EditValue, True))
        CSistema.SetSQLParameter(param, "@IDListaPrecio", IDListaPrecio)
        CSistema.SetSQLParameter(param, "@ActualizarPrecio", "True")
        CSistema.SetSQLParameter(param, "@IDUsuario", vgIDUsuario)

        Dim dt As DataTable = CSistema.ExecuteToDataTable("SpImportarProductoTPV", param, "", True)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If

        If CBool(dt.Rows(0)("Procesado")) = False Then
            MessageBox.Show(dt.Rows(0)("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Procesado = True
        Me.Close()

    End Sub

    Private Sub frmNuevoProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmNuevoProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Guardar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Guardar"
                Guardar()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
