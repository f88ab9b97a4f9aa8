' Lets the user give products of the current entity one of three classifications (TipoProducto,
' Linea, SubLinea) and take it away again. Three toggle switches pick the active classification,
' and their Toggled handlers turn the other two off and reload both grids. The top grid lists
' products that lack the active classification and the lower grid lists those that have it.
' Asociar sends each checked top-grid product with the chosen list ID to SpProductoClasificacion,
' while DesAsociar sends the lower-grid selection with @Asociar set to False.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Public Class frmClasificacionesProducto

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Set once the grid handlers in Inicializar are attached. Inicializar also runs from
    ''' SimpleButton3, and attaching again would run each handler twice per event: one Space press
    ''' on row 4 would toggle row 4, move focus to row 5, then toggle row 5 as well.
    ''' </summary>
    Dim HandlersAsignados As Boolean = False

    ''' <summary>
    ''' Formats the grids and lists, loads the three lists with no item selected, and turns switch 1
    ''' on before filling both grids, so the form starts filtered by TipoProducto.
    ''' </summary>
    Sub Inicializar()

        'Formato
        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.ListBoxFormat(lbClasificacion1, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.ListBoxFormat(lbClasificacion2, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.ListBoxFormat(lbClasificacion3, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.DataGridFormat(dgvProductoClasificado, CSistema.NUMFormatoGrilla.REPORTE)

        'Listar en las listas
        ListarClasificacion1()
        ListarClasificacion2()
        ListarClasificacion3()

        'DE-Seleccionar todos
        lbClasificacion1.SelectedIndex = -1
        lbClasificacion2.SelectedIndex = -1
        lbClasificacion3.SelectedIndex = -1

        'Activar
        chkActivarClasificacion1.IsOn = True

        'Listar Productos
        ListarProductos()

        'Listar Productos ya asociados
        ListarProductosAsignados()

        ' Asignar eventos del grid
        If Not HandlersAsignados Then
            ' RowStyle paints checked rows, and KeyDown/KeyUp let Space and Enter flip the Sel
            ' checkbox from the keyboard.
            AddHandler dgvProducto.RowStyle, AddressOf dgvProducto_RowStyle
            AddHandler dgvProducto.KeyDown, AddressOf dgvProducto_KeyDown
            AddHandler dgvProducto.KeyUp, AddressOf dgvProducto_KeyUp
            HandlersAsignados = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the top grid with products of the entity whose active classification is still
    ''' unassigned.
    ''' </summary>
    Sub ListarProductos()

        ' 'Sel' is a computed bit column that starts at 0 for every row; it is the checkbox
        ' Asociar reads, and it is the only editable column. The string ends in "And" so the Where
        ' text below completes it.
        Dim SQL As String = "Select ID, 'Sel'=convert(bit, 0), Descripcion From VProducto Where IDEntidad=" & vgIDEntidad & " And  "
        ' With no switch on, the condition is always false and the grid comes back empty.
        Dim Where As String = " 0=1 "

        If chkActivarClasificacion1.IsOn = True Then
            ' Null, empty and the listed placeholder texts all count as unassigned here, matching
            ' the Not In list used by ListarProductosAsignados.
            Where = " (TipoProducto Is Null Or TipoProducto = '' Or TipoProducto = '[Vacío]' Or TipoProducto = '---') "
        End If

        If chkActivarClasificacion2.IsOn = True Then
            Where = " (Linea Is Null Or Linea = '' Or Linea = '[Vacío]' Or Linea = '---') "
        End If

        ' Each If replaces Where rather than adding to it, so if two switches were on the later
        ' one wins (1 and 3 on filters by SubLinea only). The Toggled handlers keep only one on.
        If chkActivarClasificacion3.IsOn = True Then
            Where = " (SubLinea Is Null Or SubLinea = '' Or SubLinea = '[Vacío]' Or SubLinea = '---') "
        End If

        CSistema.SqlToDataGrid(dgvProducto, SQL & Where & " Order By Descripcion ")

        'Ordenar
        CSistema.DataGridColumnasOculas(dgvProducto, {"ID"})
        dgvProducto.BestFitColumns()

        'Buscador
        dgvProducto.OptionsFind.AllowFindPanel = True
        dgvProducto.OptionsFind.AlwaysVisible = True

        'Solo lectura
        CSistema.DataGridColumnasEditables(dgvProducto, {"Sel"})

    End Sub

    ''' <summary>
    ''' Saves the active list's selected ID on every checked product, one stored procedure call per
    ''' product, then drops those products from the top grid.
    ''' </summary>
    Sub Asociar()

        ' Commits a checkbox still being edited so its value is in the DataTable before the rows
        ' are read.
        dgvProducto.CloseEditor()
        dgvProducto.UpdateCurrentRow()

        ' obtengo el datatable de la grilla
        Dim dttModificado As System.Data.DataTable
        ' Reads the DataTable behind the grid's DataView, so the loop sees every loaded row and
        ' not only those passing the find panel.
        dttModificado = TryCast(dgvProducto.DataSource, DataView).Table

        If dttModificado Is Nothing Then
            Exit Sub
        End If

        Dim ListaFilasBorrar As New List(Of DataRow)

        ' SelectedValue is converted to String; a list with no selection or a switch that is off
        ' gives Nothing, which IsNumeric treats as not numeric.
        Dim IDClasificacion1 As String = If(chkActivarClasificacion1.IsOn, lbClasificacion1.SelectedValue, Nothing)
        Dim IDClasificacion2 As String = If(chkActivarClasificacion2.IsOn, lbClasificacion2.SelectedValue, Nothing)
        Dim IDClasificacion3 As String = If(chkActivarClasificacion3.IsOn, lbClasificacion3.SelectedValue, Nothing)

        ' Leaves without touching the database when no active list has a numeric ID selected, for
        ' example right after the Cancelar button cleared it.
        If IsNumeric(IDClasificacion1) = False And IsNumeric(IDClasificacion2) = False And IsNumeric(IDClasificacion3) = False Then
            Exit Sub
        End If

        ' Rows whose Sel is DBNull or False are skipped, so only checked products are sent.
        For Each ROW As DataRow In dttModificado.Rows

            'No tiene seleccion
            If IsDBNull(ROW("Sel")) Then
                Continue For
            End If

            'No esta seleccionado
            If Convert.ToBoolean(ROW("Sel")) = False Then
                Continue For
            End If

            Dim SQL As String = "Exec SpProductoClasificacion"
            CSistema.ConcatenarParametro(SQL, "@IDProducto", ROW("ID"))

            ' Only the list whose switch is on is sent; lists whose switch is off were read as
            ' Nothing above. DesactivarControles disables lists but does not clear their selection.
            If IsNumeric(IDClasificacion1) = True Then
                CSistema.ConcatenarParametro(SQL, "@IDTipoProducto", IDClasificacion1.ToString)
            End If

            If IsNumeric(IDClasificacion2) = True Then
                CSistema.ConcatenarParametro(SQL, "@IDLinea", IDClasificacion2.ToString)
            End If

            If IsNumeric(IDClasificacion3) = True Then
                CSistema.ConcatenarParametro(SQL, "@IDSubLinea", IDClasificacion3.ToString)
            End If

            Dim Afectados As Integer = CSistema.ExecuteNonQuery(SQL)

            ' Rows are collected and removed after the loop because removing from Rows while For
            ' Each walks it would break the enumeration.
            ListaFilasBorrar.Add(ROW)

        Next

        For Each ROW As DataRow In ListaFilasBorrar
            dttModificado.Rows.Remove(ROW)
        Next

        ' Only the lower grid is reloaded; the top grid already reflects the change through the
        ' removed rows.
        ListarProductosAsignados()

        'DE-Seleccionar todos
        lbClasificacion1.SelectedIndex = -1
        lbClasificacion2.SelectedIndex = -1
        lbClasificacion3.SelectedIndex = -1

    End Sub

    Sub DesAsociar()

        If MessageBox.Show("Este procedimiento Desasocia las clasificaciones configuradas de los productos seleccionados! Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If


        Dim Consulta As String = ""

        ' obtengo las filas seleccionadas del grid
        Dim selectedRows As Integer() = dgvProductoClasificado.GetSelectedRows()

        ' GetSelectedRows returns row handles, not DataRows; several are possible because
        ' ListarProductosAsignados turns on multi-select.
        For Each rowHandle As Integer In selectedRows

            ' GetDataRow gives Nothing for handles without a data row, such as group rows, which
            ' the check below skips.
            Dim row As DataRow = dgvProductoClasificado.GetDataRow(rowHandle)

            ' si la fila es valida
            If Not row Is Nothing Then

                Consulta = "Exec SpProductoClasificacion"
                CSistema.ConcatenarParametro(Consulta, "@IDProducto", row("ID"))
                ' Only the product ID and the flag are passed; no classification ID is sent.
                CSistema.ConcatenarParametro(Consulta, "@Asociar", CStr(False))

                Dim Afectados As Integer = CSistema.ExecuteNonQuery(Consulta)

            End If

        Next

        ' Both grids are reloaded because unassigned products should move back to the top grid.
        ListarProductos()
        ListarProductosAsignados()

    End Sub

    ''' <summary>
    ''' Fills the lower grid with products whose active classification is set, showing all three
    ''' classification texts.
    ''' </summary>
    Sub ListarProductosAsignados()

        Dim SQL As String = "Select ID, Descripcion, 'Clasificacion 1'=TipoProducto, 'Clasificacion 2'=Linea, 'Clasificacion 3'=SubLinea From VProducto Where IDEntidad=" & vgIDEntidad & "  "
        ' Same always-false default as ListarProductos; each switch's condition is the exact
        ' opposite of that method's filter, so a product appears in exactly one grid.
        Dim Where As String = " And 0=1 "

        If chkActivarClasificacion1.IsOn = True Then
            Where = " And TipoProducto Is Not Null And TipoProducto Not In ('', '[Vacío]', '---') "
        End If

        If chkActivarClasificacion2.IsOn = True Then
            Where = " And Linea Is Not Null And Linea Not In ('', '[Vacío]', '---')  "
        End If

        If chkActivarClasificacion3.IsOn = True Then
            Where = " And SubLinea Is Not Null And SubLinea Not In ('', '[Vacío]', '---')  "
        End If

        CSistema.SqlToDataGrid(dgvProductoClasificado, SQL & Where & " Order By Descripcion ")

        'Ordenar
        CSistema.DataGridColumnasOculas(dgvProductoClasificado, {"ID"})
        dgvProductoClasificado.BestFitColumns()

        'Buscador
        dgvProductoClasificado.OptionsFind.AllowFindPanel = True
        dgvProductoClasificado.OptionsFind.AlwaysVisible = True

        'Seleccion multiple
        dgvProductoClasificado.OptionsSelection.MultiSelect = True
        ' Row multi-select lets DesAsociar act on several products at once.
        dgvProductoClasificado.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect

    End Sub

    ''' <summary>
    ''' Colours rows with Sel checked light blue; negative handles are group or special rows and are
    ''' ignored.
    ''' </summary>
    Private Sub dgvProducto_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)

        ' se asegura que ejecute solo si es una fila
        If e.RowHandle >= 0 Then

            Dim gView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim selectedVal As [Object] = gView.GetRowCellValue(e.RowHandle, "Sel")

            ' comprueba los estados de las filas
            If Not IsDBNull(selectedVal) AndAlso Convert.ToBoolean(selectedVal) = True Then

                ' resaltar fila
                e.Appearance.BackColor = Color.LightBlue

            End If

        End If

    End Sub

    ''' <summary>
    ''' Space flips Sel on the focused row and moves focus one row down, so holding or repeating
    ''' Space marks consecutive rows. Handled and SuppressKeyPress stop the grid from also
    ''' processing the key.
    ''' </summary>
    Private Sub dgvProducto_KeyDown(sender As Object, e As KeyEventArgs)

        ' comprueba si presiono la barra espaciadora
        If e.KeyCode = Keys.Space Then

            e.Handled = True
            e.SuppressKeyPress = True

            Dim gView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' Commits any open editor first so the value read below is the current one.
            gView.CloseEditor()
            gView.UpdateCurrentRow()

            Dim selectedRow As Integer = gView.FocusedRowHandle

            ' si es fila
            If selectedRow >= 0 Then

                Dim selected As Boolean = False
                Dim selectedVal As [Object] = gView.GetRowCellValue(selectedRow, "Sel")

                If Not IsDBNull(selectedVal) Then
                    selected = Convert.ToBoolean(selectedVal)
                End If

                ' settear el valor opuesto
                gView.SetRowCellValue(selectedRow, "Sel", Not selected)

                ' muevo el foco al siguiente row
                If selectedRow < gView.RowCount - 1 Then
                    ' With 10 rows, Space on handle 3 flips it and focuses 4; on handle 9, the
                    ' last, focus stays put.
                    gView.FocusedRowHandle = selectedRow + 1
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same toggle-and-advance as the Space handler, triggered when Enter is released; it does not
    ''' close the editor first.
    ''' </summary>
    Private Sub dgvProducto_KeyUp(sender As Object, e As KeyEventArgs)

        ' comprueba si presiono la tecla enter
        If e.KeyCode = Keys.Enter Then

            e.Handled = True
            e.SuppressKeyPress = True

            Dim gView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim selectedRow As Integer = gView.FocusedRowHandle

            ' si es fila
            If selectedRow >= 0 Then

                Dim selected As Boolean = False
                Dim selectedVal As [Object] = gView.GetRowCellValue(selectedRow, "Sel")

                If Not IsDBNull(selectedVal) Then
                    selected = Convert.ToBoolean(selectedVal)
                End If

                ' settear el valor opuesto
                gView.SetRowCellValue(selectedRow, "Sel", Not selected)

                ' muevo el foco al siguiente row
                If selectedRow < gView.RowCount - 1 Then
                    gView.FocusedRowHandle = selectedRow + 1
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the TipoProducto management form in selection mode and reloads the list only when that
    ''' form reports Procesado. The other two Administrar methods work the same for Linea and
    ''' SubLinea.
    ''' </summary>
    Sub AdministrarClasificacion1()

        Dim frm As New frmClasificacion1
        frm.Seleccionar = True
        FGMostrarFormulario(Me, frm, "Clasificacion 1 ", Windows.Forms.FormBorderStyle.None, , True, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ListarClasificacion1()

    End Sub

    Sub AdministrarClasificacion2()

        Dim frm As New frmClasificacion2
        frm.Seleccionar = True
        FGMostrarFormulario(Me, frm, "Clasificacion 2 ", Windows.Forms.FormBorderStyle.None, , True, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ListarClasificacion2()

    End Sub

    Sub AdministrarClasificacion3()

        Dim frm As New frmClasificacion3
        frm.Seleccionar = True
        FGMostrarFormulario(Me, frm, "Clasificacion 3 ", Windows.Forms.FormBorderStyle.None, , True, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ListarClasificacion3()

    End Sub

    Sub ListarClasificacion1()

        Dim SQL As String = "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & "  Order By Descripcion"
        CSistema.SqlToListBox(lbClasificacion1, SQL)

    End Sub

    Sub ListarClasificacion2()

        Dim SQL As String = "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & "  Order By Descripcion"
        CSistema.SqlToListBox(lbClasificacion2, SQL)

    End Sub

    Sub ListarClasificacion3()

        Dim SQL As String = "Select ID, Descripcion From VSubLinea Where IDEntidad=" & vgIDEntidad & "  Order By Descripcion"
        CSistema.SqlToListBox(lbClasificacion3, SQL)

    End Sub

    ''' <summary>
    ''' Disables and greys all three lists and their buttons; the Toggled handlers call it first and
    ''' then re-enable only the active one. Selections are kept.
    ''' </summary>
    Sub DesactivarControles()

        lbClasificacion1.Enabled = False
        lbClasificacion1.Appearance.BackColor = Color.Gainsboro
        btnAdministrarClasificacion1.Enabled = False
        btnCancelarClasificacion1.Enabled = False

        lbClasificacion2.Enabled = False
        lbClasificacion2.Appearance.BackColor = Color.Gainsboro
        btnAdministrarClasificacion2.Enabled = False
        btnCancelarClasificacion2.Enabled = False

        lbClasificacion3.Enabled = False
        lbClasificacion3.Appearance.BackColor = Color.Gainsboro
        btnAdministrarClasificacion3.Enabled = False
        btnCancelarClasificacion3.Enabled = False

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close() 
    End Sub

    Private Sub frmClasificacionesProducto_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub btnAdministrarClasificacion1_Click(sender As Object, e As EventArgs) Handles btnAdministrarClasificacion1.Click
        AdministrarClasificacion1()
    End Sub

    Private Sub btnAdministrarClasificacion2_Click(sender As Object, e As EventArgs) Handles btnAdministrarClasificacion2.Click
        AdministrarClasificacion2()
    End Sub

    Private Sub btnAdministrarClasificacion3_Click(sender As Object, e As EventArgs) Handles btnAdministrarClasificacion3.Click
        AdministrarClasificacion3()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Asociar()
    End Sub

    ''' <summary>
    ''' Clearing the selection makes Asociar see no ID for this list.
    ''' </summary>
    Private Sub btnCancelarClasificacion1_Click(sender As Object, e As EventArgs) Handles btnCancelarClasificacion1.Click

        lbClasificacion1.SelectedIndex = -1

    End Sub

    Private Sub btnCancelarClasificacion2_Click(sender As Object, e As EventArgs) Handles btnCancelarClasificacion2.Click

        lbClasificacion2.SelectedIndex = -1

    End Sub

    Private Sub btnCancelarClasificacion3_Click(sender As Object, e As EventArgs) Handles btnCancelarClasificacion3.Click

        lbClasificacion3.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Turning this switch on turns the other two off and filters both grids by TipoProducto.
    ''' Turning it off leaves everything disabled and the grids unchanged.
    ''' </summary>
    Private Sub chkActivarClasificacion1_Toggled(sender As Object, e As EventArgs) Handles chkActivarClasificacion1.Toggled

        ' Everything is disabled first; only the branch below re-enables this switch's controls.
        DesactivarControles()

        If sender.IsOn = True Then

            ' Setting these to False raises their own Toggled handlers, which run
            ' DesactivarControles again. That is why this list is enabled only afterwards;
            ' enabling it earlier would be undone.
            chkActivarClasificacion2.IsOn = False
            chkActivarClasificacion3.IsOn = False

            ' Inside this branch sender.IsOn is True, so these lines enable the controls; the
            ' value is read late-bound from sender.
            lbClasificacion1.Enabled = sender.IsOn
            lbClasificacion1.Appearance.BackColor = Color.WhiteSmoke
            btnAdministrarClasificacion1.Enabled = sender.IsOn
            btnCancelarClasificacion1.Enabled = sender.IsOn

            'Listar Productos
            ListarProductos()

            'Listar Productos ya asociados
            ListarProductosAsignados()

        End If

    End Sub

    ''' <summary>
    ''' Same as the first switch handler, for Linea.
    ''' </summary>
    Private Sub chkActivarClasificacion2_Toggled(sender As Object, e As EventArgs) Handles chkActivarClasificacion2.Toggled

        DesactivarControles()

        If sender.IsOn = True Then

            chkActivarClasificacion1.IsOn = False
            chkActivarClasificacion3.IsOn = False

            lbClasificacion2.Enabled = sender.IsOn
            lbClasificacion2.Appearance.BackColor = Color.WhiteSmoke
            btnAdministrarClasificacion2.Enabled = sender.IsOn
            btnCancelarClasificacion2.Enabled = sender.IsOn

            'Listar Productos
            ListarProductos()

            'Listar Productos ya asociados
            ListarProductosAsignados()

        End If

    End Sub

    ''' <summary>
    ''' Same as the first switch handler, for SubLinea.
    ''' </summary>
    Private Sub chkActivarClasificacion3_Toggled(sender As Object, e As EventArgs) Handles chkActivarClasificacion3.Toggled

        DesactivarControles()

        If sender.IsOn = True Then

            chkActivarClasificacion1.IsOn = False
            chkActivarClasificacion2.IsOn = False

            lbClasificacion3.Enabled = sender.IsOn
            lbClasificacion3.Appearance.BackColor = Color.WhiteSmoke
            btnAdministrarClasificacion3.Enabled = sender.IsOn
            btnCancelarClasificacion3.Enabled = sender.IsOn

            'Listar Productos
            ListarProductos()

            'Listar Productos ya asociados
            ListarProductosAsignados()

        End If

    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs)
        Inicializar()
    End Sub

    ''' <summary>
    ''' Re-runs Inicializar, which resets list selections, switches back to TipoProducto and reloads
    ''' both grids; the handler flag prevents duplicate grid handlers.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Inicializar()
    End Sub

    ''' <summary>
    ''' SimpleButton2 removes classifications, and SimpleButton1 above assigns them.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        DesAsociar()
    End Sub

End Class
