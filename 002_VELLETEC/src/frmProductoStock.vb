''' <summary>
''' Shows one product's stock in every depot of the entity in vgIDEntidad: on Load, Inicializar
''' queries each depot with the product's existence (0 where no record exists), fills and formats
''' the grid, and titles the form with the product description. IDProducto must be set before the
''' form is shown, and Escape and the close button both go through Cerrar.
''' </summary>
Public Class frmProductoStock

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES

    Property IDProducto As Integer

    Sub Inicializar()

        'TECLAS DE FUNCION
        KeyPreview = True

        'AcceptButton
        AcceptButton = btnCerrar

        'Tabla
        Dim Consulta As String = "Select 'Producto'=(Select Descripcion From VProducto Where IDEntidad=" & vgIDEntidad & " And ID=" & IDProducto & "), 'Deposito'=D.[Suc-Dep], 'Existencia'=IsNull((Select ED.Existencia From VExistenciaDeposito ED Where IDEntidad=" & vgIDEntidad & " And ED.IDDeposito=D.ID And ED.IDProducto=" & IDProducto & "), 0) From VDeposito D Where IDEntidad=" & vgIDEntidad & " Order By D.IDSucursal"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
        CSistema.dtToGrid(dgv, dt)

        'Formato
        CSistema.DataGridFormat(Me.dgv, CSistema.NUMFormatoGrilla.ABM)

        'Datos
        If dt.Rows.Count > 0 Then
            ' Every row repeats the same product description, so the first row suffices for the
            ' title; with no depots the title keeps its designer text.
            Dim oRow As DataRow = dt.Rows(0)

            lblTitulo.Text = oRow("Producto")
        End If

        'Columnas
        dgv.Columns("Producto").Visible = False

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Existencia"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgv, {"Deposito", "Existencia"})

    End Sub

    Sub Cerrar()

        Me.Close()

    End Sub

    ''' <summary>
    ''' KeyPreview, set in Inicializar, lets the form receive Escape even while the grid has focus.
    ''' </summary>
    Private Sub frmProductoStock_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                Cerrar()
        End Select

    End Sub

    Private Sub frmProductoStock_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click

        Cerrar()

    End Sub

End Class
