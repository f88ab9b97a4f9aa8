' A picker dialog that lists products to pair with a given product and returns the row the user
' chose. On Load, Inicializar puts Producto in the group caption and calls Listar, which fills the
' grid from SpProductoListar with the 'PORMITAD' type, filtered by the current entity and
' IDProducto. The caller sets IDProducto and Producto before showing the form. After it closes,
' the caller reads Procesado, IDProductoSecundario and PrecioProductoSecundario.
Imports System.Windows.Forms
Public Class frmVentaPorMitad

    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDProducto As Integer
    Public Property Producto As String
    Public Property Precio As Decimal
    Public Property IDProductoSecundario As Integer

    ''' <summary>
    ''' Set to True only by Procesar and to False by Cancelar, so the caller can tell an accepted
    ''' choice from a cancel.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property Cantidad As Decimal
    Public Property PrecioProductoSecundario As Decimal
    Public Property Total As Decimal

    'FUNCIONES
    Sub Inicializar()

        LayoutControlGroup2.Text = "VENTA POR MITAD: " & Producto
        Listar()

        Me.ActiveControl = GridControl1
        GridControl1.Focus()
    End Sub

    Sub Procesar()

        ' Both values come from the focused row; ID is hidden in the grid but still read here.
        Me.IDProductoSecundario = CInt(CSistema.DataGridGetCellValue(Me.dgv, "ID"))
        Me.PrecioProductoSecundario = CDec(CSistema.DataGridGetCellValue(Me.dgv, "Precio"))

        ' Choosing the product itself sells it whole, with no second half.
        If Me.IDProductoSecundario = Me.IDProducto Then
            Me.IDProductoSecundario = 0
        End If
        Me.Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Me.Procesado = False
        Me.Close()

    End Sub

    Sub Listar(Optional ByVal Busqueda As String = "", Optional ByVal Operacion As String = "CONSULTA")

        ' IDProducto must be set before the form is shown, because Listar runs from Load
        ' and builds the query from it.
        Dim Consulta As String = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @Tipo='PORMITAD', @IDProducto=" & Me.IDProducto & " "

        ' Clearing the columns first keeps columns from an earlier fill from staying beside the
        ' new result.
        dgv.Columns.Clear()
        CSistema.SqlToDataGrid(dgv, Consulta, "", 30, True)

        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Bold)
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.Row.ForeColor = Color.Black
        dgv.Appearance.Row.BackColor = Color.White
        dgv.Appearance.Row.BackColor2 = Color.White
        dgv.RowHeight = 30
        dgv.OptionsSelection.MultiSelect = False
        dgv.OptionsSelection.EnableAppearanceFocusedRow = True
        dgv.OptionsSelection.EnableAppearanceHideSelection = False
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        dgv.Focus()

        'Formato a las columnas
        CSistema.DataGridColumnasOculas(dgv, {"ID"})
        CSistema.DataGridColumnasNumericas(dgv, {"Precio"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})
        dgv.OptionsFind.AlwaysVisible = True
        dgv.Focus()

    End Sub

    Private Sub frmVentaPorMitad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnOpciones_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        ' Buttons are matched by caption text, so renaming a button's caption makes its click do
        ' nothing.
        Dim Boton As String = DirectCast(e.Button, Global.DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption

        If Boton = "Aceptar" Then
            Procesar()
        ElseIf Boton = "Salir" Then
            Cancelar()
        End If

    End Sub

End Class
