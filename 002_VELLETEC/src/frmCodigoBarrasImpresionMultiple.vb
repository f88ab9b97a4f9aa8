''' <summary>
''' Builds a list of products with label quantities and prints barcode labels for each one, using a
''' label configuration chosen from the CodigoBarra table. On load, Inicializar creates the columns
''' of the in-memory table dt, fills the configuration lookup, restores the last choice from the INI
''' file and derives the label column count. AgregarProducto and QuitarProducto change dt, and each
''' change calls Listar to rebind dt to the grid. Imprimir walks the grid rows and passes each one
''' to CCodigoBarra.ImprimirCodigo. FormClosing writes the current configuration back to the INI
''' file so the next load can restore it.
''' </summary>
Public Class frmCodigoBarrasImpresionMultiple

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    ''' <summary>
    ''' Holds the pending labels; its columns are created in Inicializar, and it is the source for
    ''' every grid rebind.
    ''' </summary>
    Dim dt As New DataTable

    'VARIABLES
    Dim Index As Integer
    Dim CantidadColumnas As Integer

    Sub Inicializar()

        Me.KeyPreview = True
        ' A new Button that is never placed on the form is the accept button, so pressing Enter
        ' clicks no visible button and is left to the KeyUp handlers.
        Me.AcceptButton = New Button

        'DETALLE
        Try
            ' DataColumnCollection.Add throws if a column name already exists, so a repeated call
            ' to Inicializar ends in the empty Catch instead of failing.
            dt.Columns.Add("ID")
            dt.Columns.Add("CodigoBarra")
            dt.Columns.Add("Descripcion")
            dt.Columns.Add("Precio")
            dt.Columns.Add("Cantidad")
        Catch ex As Exception

        End Try

        Limpiar()

        ' Only configurations of the current entity (vgIDEntidad) are offered, sorted by
        ' description.
        Dim dtConfiguracion As DataTable = CSistema.ExecuteToDataTable("Select IDCodigoBarra, Descripcion From CodigoBarra Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True, True, True)
        lueConfiguracion.Properties.DisplayMember = "Descripcion"
        lueConfiguracion.Properties.ValueMember = "IDCodigoBarra"
        lueConfiguracion.Properties.DataSource = dtConfiguracion
        lueConfiguracion.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        lueConfiguracion.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete

        ' These values are saved in FormClosing; the ID only decides whether a previous choice
        ' exists, and the description is what is put back into the editor.
        Dim IDCodigoBarra As String = CArchivoInicio.IniGet(VGArchivoINI, "CODIGOBARRAS", "IDCODIGOBARRAS", "")
        Dim CodigoBarras As String = CArchivoInicio.IniGet(VGArchivoINI, "CODIGOBARRAS", "CODIGOBARRAS", "")

        If IDCodigoBarra <> "" Then
            lueConfiguracion.Text = CodigoBarras
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("Debe seleccionar un tipo de configuración de etiqueta!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        'CANTIDAD DE COLUMNAS DE LA ETIQUETA
        CantidadColumnasEtiqueta()

        'Listamos
        Listar()

        'Colocamos el foco en el control
        txtProducto.txtCodigo.Focus()

    End Sub



    Sub CantidadColumnasEtiqueta()

        'Sino hay ID, salimos
        If lueConfiguracion.EditValue = Nothing Then
            ' With no configuration selected, CantidadColumnas and the option list keep their
            ' previous values.
            Exit Sub
        End If

        'Obtenemos la cantidad de columnas:
        CantidadColumnas = CSistema.ExecuteScalar("Select IsNull((Select CantidadColumnas From CodigoBarra Where IDEntidad=" & vgIDEntidad & " And IDCodigoBarra =  " & lueConfiguracion.EditValue.ToString & "), 0)", "", 10, True, True)

        ' IsNull(..., 0) makes the query return 0 when the ID has no row for this entity, and 0
        ' matches no Case below.
        cbxSeleccionEtiqueta.Properties.Items.Clear()

        Select Case CantidadColumnas - 1
            Case 0
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
            Case 1
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 2")
            Case 2
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 2")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 3")
            Case 3
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 2")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 3")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 4")
        End Select

        'Seleccionamos por defecto el primer item
        cbxSeleccionEtiqueta.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Nothing is added unless the product selector has a selection; the new row copies the code
    ''' and description from the selector's record, then the selector is cleared and the grid is
    ''' rebuilt.
    ''' </summary>
    Sub AgregarProducto()

        If txtProducto.Seleccionado = False Then
            Exit Sub
        End If

        If dt Is Nothing = True Then
            Exit Sub
        End If

        Dim NewRow As DataRow = dt.NewRow()

        ' The ID is the row count plus one at the moment of adding, so the third row gets 3;
        ' QuitarProducto finds rows by this value.
        NewRow("ID") = dt.Rows.Count + 1
        NewRow("CodigoBarra") = txtProducto.Registro("CodigoBarra")
        NewRow("Descripcion") = txtProducto.Registro("Descripcion")
        ' Price is stored as text already formatted as currency, without further conversion.
        NewRow("Precio") = CSistema.FormatoMoneda(txtProducto.Precio, False)
        NewRow("Cantidad") = txtCantidad.EditValue

        dt.Rows.Add(NewRow)

        Limpiar()
        Listar()

    End Sub

    ''' <summary>
    ''' Only the product selector's texts are cleared; txtCantidad keeps its value for the next
    ''' product.
    ''' </summary>
    Sub Limpiar()

        txtProducto.txtCodigo.Text = ""
        txtProducto.txtDescripcion.Text = ""
        txtProducto.txtReferencia.Text = ""
        txtProducto.lblCodigoBarra.Text = ""

    End Sub


    Sub QuitarProducto()

        If dgv.SelectedRowsCount < 1 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The row is found in the table by the ID of the focused grid row.
        Dim fila As DataRow = dt.Select("ID='" & dgv.GetFocusedRowCellValue("ID").ToString & "'")(0)
        fila.Delete()
        Listar()

    End Sub

    Sub SeleccionarProducto()

    End Sub


    ''' <summary>
    ''' Rebinds the whole table on every call and reapplies the grid's fonts, sizes and selection
    ''' options; any exception is swallowed, so a failed rebind leaves the grid as it was.
    ''' </summary>
    Sub Listar()

        Try


            'Verificamos si la tabla temporal no esta vacia
            If dt Is Nothing = True Then
                Exit Sub
            End If


            'Importamos a la grilla
            CSistema.dtToGrid(dgv, dt)

            'Desplegar la Grilla
            dgv.BestFitColumns()

            dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Bold)
            dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Regular)
            dgv.Appearance.Row.ForeColor = Color.Black
            dgv.Appearance.Row.BackColor = Color.White
            dgv.Appearance.Row.BackColor2 = Color.White

            dgv.RowHeight = 30

            dgv.OptionsSelection.MultiSelect = False
            dgv.OptionsSelection.EnableAppearanceFocusedRow = True
            dgv.OptionsSelection.EnableAppearanceHideSelection = False


            dgv.OptionsView.ShowIndicator = False
            dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.True

            ' Cantidad and Precio both get numeric formatting with 2 decimals.
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 2)
            CSistema.DataGridColumnasNumericas(dgv, {"Precio"}, False, 2)

        Catch ex As Exception

        End Try

    End Sub

    Sub Imprimir()

        For i = 0 To dgv.RowCount - 1

            ' The cell value is converted to Integer, so a decimal quantity is rounded before the
            ' checks below.
            Dim Cantidad As Integer = dgv.GetRowCellValue(i, "Cantidad")
            If Cantidad = 0 Then
                Cantidad = 1
            End If
            If Cantidad < 0 Then
                Cantidad = 1
            End If

            If cbxSeleccionEtiqueta.Text = "TODOS" Then

                'Calculamos para cuantas laminas es el item
                Cantidad = Math.Ceiling(Cantidad / CantidadColumnas)

            Else
                Cantidad = Cantidad
            End If

            Dim CodigoBarra As String = dgv.GetRowCellValue(i, "CodigoBarra")
            Dim Descripcion As String = dgv.GetRowCellValue(i, "Descripcion")
            Dim Precio As String

            ' When the price switch is off, an empty string is sent as the price.
            If tsConPrecio.IsOn = True Then
                Precio = dgv.GetRowCellValue(i, "Precio")
            Else
                Precio = ""
            End If

            Dim CCodigoBarra As New CCodigoBarra
            ' The configuration ID and the chosen option text travel with every row, so all rows
            ' print with the same settings.
            CCodigoBarra.ImprimirCodigo(Cantidad, CodigoBarra, Descripcion, Precio, lueConfiguracion.EditValue, cbxSeleccionEtiqueta.Text.ToString)

        Next

    End Sub

    ''' <summary>
    ''' Saves both ID and description so the next Inicializar can restore the choice.
    ''' </summary>
    Private Sub frmCodigoBarrasImpresionMultiple_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        CArchivoInicio.IniWrite(VGArchivoINI, "CODIGOBARRAS", "IDCODIGOBARRAS", lueConfiguracion.EditValue)
        CArchivoInicio.IniWrite(VGArchivoINI, "CODIGOBARRAS", "CODIGOBARRAS", lueConfiguracion.Text)

    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control, except on btnAgregar, where focus is left on the
    ''' button.
    ''' </summary>
    Private Sub frmCodigoBarrasImpresionMultiple_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Enter Then

            If btnAgregar.Focused = True Then
                Exit Sub
            End If

            CSistema.SelectNextControl(Me, Keys.ControlKey)

        End If

    End Sub

    Private Sub dgv_RowClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgv.RowClick
        Index = e.RowHandle
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        Dim Caption As String = e.Button.Properties.Caption.ToString

        ' Only the "Cancelar" caption is acted on here.
        If Caption = "Cancelar" Then

            Me.Close()

        End If

    End Sub

    Private Sub WindowsUIButtonPanel2_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel2.ButtonClick

        Dim Caption As String = e.Button.Properties.Caption.ToString

        ' Buttons are told apart by caption text, so renaming a caption changes which action runs.
        If Caption = "Imprimir" Then
            Imprimir()
        ElseIf Caption = "Eliminar Item" Then
            QuitarProducto()
        End If

    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        AgregarProducto()
    End Sub

    Private Sub txtCantidad_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCantidad.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in the quantity box adds the current product directly, as if btnAgregar were
            ' clicked.
            AgregarProducto()
        End If
    End Sub

    Private Sub frmCodigoBarrasImpresionMultiple_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    ''' <summary>
    ''' Changing the configuration refreshes the column count and the print options.
    ''' </summary>
    Private Sub lueConfiguracion_EditValueChanged(sender As Object, e As EventArgs) Handles lueConfiguracion.EditValueChanged
        CantidadColumnasEtiqueta()
    End Sub
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' A menu path to the same printing as the "Imprimir" panel button.
        Imprimir()
    End Sub

End Class
