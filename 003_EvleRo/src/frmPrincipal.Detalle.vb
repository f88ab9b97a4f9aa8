' Holds the ticket-editing logic and event handlers of the main sales window. It works on the
' DataSet tables "Ticket", "DetalleTicket" and "Producto", always for the ticket whose number is
' in txtTicket. Products reach a ticket by barcode entry, from the product grid, or through the
' quantity dialog, and each of these paths ends in AgregarProducto. AgregarProducto either grows
' an existing line or appends a new one, then refreshes the grid through ListarDetalle. Each
' method that changes detail lines first asks EstadoTicket and does nothing unless the ticket is
' pending.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region "Extra Partials"

    ''' <summary>
    ''' PrecioUnitario 0 means "use the catalog price". Only a line with the same price is merged: a
    ''' line at price 5 with quantity 2, plus 3 more at price 5, becomes quantity 5 and total 25. If
    ''' the first matching line has another price, a new line is appended instead, so one product
    ''' can sit on two lines at different prices.
    ''' </summary>
    Public Sub AgregarProducto(ByVal IDProducto As Integer, Optional ByVal Cantidad As Decimal = 1, Optional ByVal PrecioUnitario As Decimal = 0, Optional ByVal PorcentajeDescuento As Decimal = 0)

        ' Anulado, Cobrado and SinEstado (no ticket loaded) all block the edit here.
        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Verificamos si el producto existe en el detalle
        Dim filas As DataRow() = DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "' And IDProducto=" & IDProducto)

        For Each fila As DataRow In filas

            ' The price compared is the one passed in, before the zero-to-catalog substitution
            ' below. A call with price 0 therefore only merges into a line whose stored price is
            ' 0.
            If fila("PrecioUnitario") <> PrecioUnitario Then
                Exit For
            End If

            ' Cantidad comes back from the row as Object, so the sum is converted before it is
            ' stored in the column.
            fila("Cantidad") = Convert.ToDecimal(fila("Cantidad") + Cantidad)
            fila("Total") = fila("PrecioUnitario") * fila("Cantidad")

            'Actualizamos el grid
            ListarDetalle(True, 0)

            ' Leaves after the first merge so that no second, duplicate line is appended below.
            Exit Sub

        Next

        ' The row is only attached by Rows.Add further down. If the product is not found, this
        ' detached row is simply dropped.
        Dim NewRow As DataRow = DS.Tables("DetalleTicket").NewRow

        Dim Filas2 As DataRow() = DS.Tables("Producto").Select("ID='" & IDProducto & "'")

        ' An unknown product ID ends the call silently, with no message and no grid refresh.
        If Filas2.Count = 0 Then
            Exit Sub
        End If

        Dim RowProducto As DataRow = DS.Tables("Producto").Select("ID='" & IDProducto & "'")(0)

        If PrecioUnitario = 0 Then
            PrecioUnitario = RowProducto("Precio")
        End If

        NewRow("IDTransaccion") = IDTransaccion
        ' The next ID is taken over the whole DetalleTicket table, not per ticket, so line IDs
        ' stay distinct across tickets. EliminarDetalle and CantidadDetalle rely on this to find a
        ' line.
        NewRow("ID") = ObtenerSiguienteID(DS, "DetalleTicket", "ID")
        NewRow("Numero") = txtTicket.EditValue
        NewRow("IDProducto") = RowProducto("ID").ToString
        NewRow("Producto") = RowProducto("Descripcion").ToString
        NewRow("CodigoBarra") = RowProducto("CodigoBarra").ToString
        NewRow("PrecioUnitario") = PrecioUnitario
        NewRow("Cantidad") = Convert.ToDecimal(Cantidad)
        NewRow("Total") = NewRow("PrecioUnitario") * NewRow("Cantidad")

        DS.Tables("DetalleTicket").Rows.Add(NewRow)

        ListarDetalle(True, 0)

    End Sub

    ''' <summary>
    ''' Stamps the current time on the ticket row matching txtTicket and shows it in txtFechaHora.
    ''' If no row matches, nothing changes. Unlike the line edits, it does not check the ticket
    ''' state.
    ''' </summary>
    Public Sub ActualizarFechaHora()

        Dim filas As DataRow() = DS.Tables("Ticket").Select("Numero='" & txtTicket.EditValue & "'")

        For Each fila As DataRow In filas

            fila("Fecha") = DateTime.Now()
            txtFechaHora.EditValue = fila("Fecha")

        Next

    End Sub

    ''' <summary>
    ''' With Automatico True (a scanned code) one unit is added at the catalog price. With False
    ''' (manual entry) the quantity and price are taken from txtCantidad and txtPrecioUnitario. A
    ''' price of 0 there falls back to the catalog price inside AgregarProducto.
    ''' </summary>
    Public Sub SeleccionarProductoCodigoBarra(Optional ByVal Automatico As Boolean = True)

        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        ' The code is trimmed before lookup, so stray spaces from a scanner or from typing do not
        ' cause a miss.
        If DS.Tables("Producto").Select("CodigoBarra='" & txtCodigo.EditValue.ToString.Trim & "'").Count = 0 Then
            MessageBox.Show("No se encontro el producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtID.EditValue = ""
            txtProductoSeleccionado.EditValue = ""
            ' Selecting the text lets the next scan overwrite the rejected code.
            txtCodigo.SelectAll()
            txtCodigo.Focus()
            Exit Sub
        End If

        ' When several products share a barcode, only the first one returned is added, because of
        ' the Exit For below.
        For Each RowProducto As DataRow In DS.Tables("Producto").Select("CodigoBarra='" & txtCodigo.EditValue.ToString.Trim & "'")
            Dim IDProducto As Integer = RowProducto("ID")
            Dim PrecioUnitario As Decimal = RowProducto("Precio")

            If Automatico = True Then
                AgregarProducto(IDProducto, 1, PrecioUnitario, 0)
            Else
                AgregarProducto(IDProducto, txtCantidad.EditValue, txtPrecioUnitario.EditValue, 0)
            End If

            Exit For

        Next

        ' Resetting to quantity 1 and price 0 makes the next manual entry start from the defaults
        ' again.
        txtCodigo.ResetText()
        txtCantidad.EditValue = 1
        txtPrecioUnitario.EditValue = 0
        txtCodigo.Focus()


    End Sub

    ''' <summary>
    ''' Voided is checked before closed, so a ticket flagged both Anulado and Cerrado reports
    ''' Anulado. A null flag, or one that CSistema.IsBool rejects, counts as not set. A missing
    ''' table or missing ticket gives SinEstado, which the editing methods refuse just like a closed
    ''' ticket.
    ''' </summary>
    Public Function EstadoTicket() As ENUMEstadoTicket

        'Inicializamos
        EstadoTicket = ENUMEstadoTicket.SinEstado

        'Si no hay tabla
        If DS.Tables("Ticket") Is Nothing Then
            EstadoTicket = ENUMEstadoTicket.SinEstado
            Exit Function
        End If

        'Si no hay ticket
        If DS.Tables("Ticket").Select("Numero='" & txtTicket.EditValue & "'").Count = 0 Then
            EstadoTicket = ENUMEstadoTicket.SinEstado
            Exit Function
        End If

        'Cargamos el ticket
        Dim oRow As DataRow = DS.Tables("Ticket").Select("Numero='" & txtTicket.EditValue & "'")(0)


        'Verificamos si esta anulado
        If IsDBNull(oRow("Anulado")) = False Then
            ' Convert.ToBoolean is only reached once the value has passed CSistema.IsBool.
            If CSistema.IsBool(oRow("Anulado")) = True Then
                If Convert.ToBoolean(oRow("Anulado")) = True Then
                    EstadoTicket = ENUMEstadoTicket.Anulado
                    Exit Function
                End If
            End If
        End If

        'Verificamos si esta cobrado
        If IsDBNull(oRow("Cerrado")) = False Then
            If CSistema.IsBool(oRow("Cerrado")) = True Then
                If Convert.ToBoolean(oRow("Cerrado")) = True Then
                    EstadoTicket = ENUMEstadoTicket.Cobrado
                    Exit Function
                End If
            End If
        End If

        EstadoTicket = ENUMEstadoTicket.Pendiente

    End Function

    ''' <summary>
    ''' The line to remove is found by the line ID of the focused grid row. Other lines of the same
    ''' product stay on the ticket.
    ''' </summary>
    Public Sub EliminarDetalle()

        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim Filas As DataRow() = DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "'")

        For Each Fila As DataRow In Filas

            If Fila("ID") = CSistema.GetRowCellValue(dgvDetalle, "ID") Then
                Fila.Delete()
                Exit For
            End If

        Next

        ' AcceptChanges makes the deletion final at once, so the row leaves the table before the
        ' grid is rebuilt. This commits every pending change in DetalleTicket, not just this one.
        DS.Tables("DetalleTicket").AcceptChanges()
        ListarDetalle(True, 0)

    End Sub

    ''' <summary>
    ''' Each space-separated word must appear somewhere in Descripcion, in any order. For example
    ''' "coca 500" gives "Descripcion LIKE '%coca%' And Descripcion LIKE '%500%'". Consecutive
    ''' spaces produce empty words whose '%%' term matches any description.
    ''' </summary>
    Public Sub FiltrarProducto(Optional ByVal Condicion As String = "")

        Dim temp() As String = Condicion.Split(" ")
        Dim Fitro As String = ""

        If temp.Length = 0 Then
            dgvProducto.Columns("Descripcion").FilterInfo = New ColumnFilterInfo
            Exit Sub
        End If

        For i As Integer = 0 To temp.Length - 1

            If Fitro = "" Then
                Fitro = "Descripcion LIKE '%" & temp(i) & "%'"
            Else
                Fitro = Fitro & " And Descripcion LIKE '%" & temp(i) & "%'"
            End If

        Next

        dgvProducto.Columns("Descripcion").FilterInfo = New ColumnFilterInfo(Fitro)

    End Sub

    ''' <summary>
    ''' Adds the focused product of dgvProducto. The guard checks SelectedRowsCount, but the ID and
    ''' price are read from FocusedRowHandle.
    ''' </summary>
    Public Sub SeleccionarEnLista(Optional ByVal vDefinirCantidad As Boolean = False)

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Cargamos el ID
        Dim IDProducto As Integer = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")

        'Cargamos Precio
        Dim PrecioUnitario As Decimal
        ' A missing or unreadable price falls back to zero, which AgregarProducto then replaces
        ' with the catalog price.
        Try
            PrecioUnitario = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Precio").ToString
        Catch ex As Exception
            PrecioUnitario = Decimal.Zero
        End Try

        Dim Cantidad As Decimal = Decimal.One

        If vDefinirCantidad = True Then

            Dim frm As New frmCantidad
            ' The dialog is modal, so Procesado and Cantidad are read only after the user closes
            ' it. A dialog closed without processing cancels the whole addition.
            Me.FGMostrarFormulario(Me, frm, "Cantidad", FormBorderStyle.None, FormStartPosition.CenterScreen, True)

            If frm.Procesado = False Then
                Exit Sub
            End If

            Cantidad = frm.Cantidad

        End If

        AgregarProducto(IDProducto, Cantidad, PrecioUnitario, Decimal.Zero)


    End Sub

    ''' <summary>
    ''' Returns the highest value in the column plus one, or 0 when the table is missing or empty.
    ''' With IDs 0, 3 and 7 the result is 8. Every row must hold a value that CInt accepts. After
    ''' EliminarDetalle removes the line with the highest ID, that ID can be handed out again.
    ''' </summary>
    Public Function ObtenerSiguienteID(ByVal dsOrigen As DataSet, ByVal nombreTabla As String, ByVal nombreColumna As String) As Integer

        If dsOrigen.Tables.Contains(nombreTabla) AndAlso dsOrigen.Tables(nombreTabla).Rows.Count > 0 Then
            Return dsOrigen.Tables(nombreTabla).AsEnumerable().Max(Function(obj) CInt(obj(nombreColumna))) + 1
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' When no ticket printer is set, the user is asked for one first. If it is still empty
    ''' afterwards, nothing is printed.
    ''' </summary>
    Public Sub Imprimir()

        If FGVariablesGlobales.vgImpresoraTicket = "" Then
            SeleccionarImpresora()
        End If

        If FGVariablesGlobales.vgImpresoraTicket = "" Then
            Exit Sub
        End If

        Dim oImpresion As New CImpresion

        ' The header and the detail lines are both filtered to the current ticket number before
        ' they are handed to CImpresion.
        oImpresion.dt = CSistema.FiltrarDataTable(DS.Tables("Ticket"), "Numero='" & txtTicket.EditValue & "'")
        oImpresion.dtDetalle = CSistema.FiltrarDataTable(DS.Tables("DetalleTicket"), "Numero='" & txtTicket.EditValue & "'")

        oImpresion.ImprimirTicketVenta()

    End Sub

    ''' <summary>
    ''' Opens the printer dialog modally. Imprimir reads vgImpresoraTicket again once this returns.
    ''' </summary>
    Public Sub SeleccionarImpresora()

        Dim frm As New frmSeleccionarImpresora()

        Me.FGMostrarFormulario(Me, frm, "Impresora", FormBorderStyle.SizableToolWindow, FormStartPosition.CenterScreen, True)


    End Sub

    ''' <summary>
    ''' The line is looked up by the product of the focused row, not by its line ID. When the
    ''' product has several lines, the first matching row is changed, which is the focused one only
    ''' if the product has a single line.
    ''' </summary>
    Public Sub SumarProducto()

        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.GetRowCellValue(dgvDetalle, "IDProducto")

        Dim Filas As DataRow() = DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "' And IDProducto='" & IDProducto & "'")

        For Each Fila As DataRow In Filas

            Fila("Cantidad") = Convert.ToDecimal(Fila("Cantidad") + 1)
            Fila("Total") = Fila("PrecioUnitario") * Fila("Cantidad")

            'Actualizamos el grid
            ListarDetalle(False, dgvDetalle.FocusedRowHandle)

            Exit For

        Next

    End Sub

    ''' <summary>
    ''' Quantity 1 is the lower bound: a line at 3 goes to 2, then 1, and further presses leave it
    ''' at 1. Removing a line is done through EliminarDetalle.
    ''' </summary>
    Public Sub RestarProducto()

        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim IDProducto As Integer = CSistema.GetRowCellValue(dgvDetalle, "IDProducto")

        Dim Filas As DataRow() = DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "' And IDProducto='" & IDProducto & "'")

        For Each Fila As DataRow In Filas

            If Fila("Cantidad") = 1 Then
                Exit For
            End If

            Fila("Cantidad") = Convert.ToDecimal(Fila("Cantidad") - 1)
            Fila("Total") = Fila("PrecioUnitario") * Fila("Cantidad")

            'Actualizamos el grid
            ListarDetalle(False, dgvDetalle.FocusedRowHandle)

            Exit For

        Next

    End Sub

    ''' <summary>
    ''' Replaces the quantity of the focused line with the dialog value; it does not add to it.
    ''' Cancelling the dialog leaves the line as it was.
    ''' </summary>
    Public Sub CantidadDetalle()

        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim frm As New frmCantidad
        Me.FGMostrarFormulario(Me, frm, "Cantidad", FormBorderStyle.None, FormStartPosition.CenterScreen, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ' The focused line is found by its ID, as in EliminarDetalle.
        For Each Fila As DataRow In DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "' And ID='" & CSistema.GetRowCellValue(dgvDetalle, "ID") & "'")
            ' Total is recomputed from the stored unit price, so a line at price 4 set to quantity
            ' 2.5 gets a total of 10.
            Fila("Cantidad") = frm.Cantidad
            Fila("Total") = Fila("PrecioUnitario") * Fila("Cantidad")
            ListarDetalle(False, dgvDetalle.FocusedRowHandle)
            Exit For
        Next

    End Sub

    ''' <summary>
    ''' Lets the user edit the free-text note of the focused line, again found by line ID.
    ''' </summary>
    Public Sub ObservacionDetalle()

        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The observation is kept in the line and written with DetalleTicket.XML.
        For Each Fila As DataRow In DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "' And ID='" & CSistema.GetRowCellValue(dgvDetalle, "ID") & "'")
            ' InputBox returns an empty string when cancelled, and that empty string is stored as
            ' the observation.
            Fila("Observacion") = InputBox("Observacion", FGVariablesGlobales.VGSoftwareNombre, Fila("Observacion").ToString)
            Exit For
        Next

    End Sub

    ''' <summary>
    ''' Does not check the ticket state. The check happens when the product is finally added through
    ''' SeleccionarProductoCodigoBarra and AgregarProducto.
    ''' </summary>
    Public Sub CambiarPrecio()

        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The product is loaded as the "+code" entry loads it, with the focus on the price: Enter
        ' there (or btnAgregarProducto) adds it at the price typed.
        txtID.EditValue = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "ID")
        txtCodigo.EditValue = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "CodigoBarra")
        txtPrecioUnitario.EditValue = dgvProducto.GetRowCellValue(dgvProducto.FocusedRowHandle, "Precio")
        txtPrecioUnitario.SelectAll()
        txtPrecioUnitario.Focus()

    End Sub

    ''' <summary>
    ''' Gives a dialog the shared caption prefix, icon, border and placement, makes it an MDI child
    ''' when the parent is an MDI container, then shows it modally or modeless. The result is True
    ''' once the form has been shown. This overload takes an XtraForm parent and casts it to Form
    ''' where needed.
    ''' </summary>
    Public Function FGMostrarFormulario(ByVal Padre As DevExpress.XtraEditors.XtraForm, ByVal frm As DevExpress.XtraEditors.XtraForm, ByVal Nombre As String, Optional ByVal Estilo As FormBorderStyle = FormBorderStyle.Sizable, Optional ByVal Localizacion As FormStartPosition = FormStartPosition.CenterScreen, Optional ByVal ShowDialog As Boolean = False, Optional ByVal AjustarTamañoCompleto As Boolean = False, Optional ByVal SelectNextControl As Boolean = True) As Boolean

        FGMostrarFormulario = False

        frm.Text = FGVariablesGlobales.VGSoftwareNombre & " :: " & Nombre
        frm.FormBorderStyle = Estilo
        frm.MinimizeBox = True
        frm.StartPosition = Localizacion
        ' With no accept button, pressing Enter triggers none of the form's own buttons (a button
        ' that is not on the form, as before, makes Enter throw under Mono).
        frm.AcceptButton = Nothing
        frm.Icon = My.Resources.tpv
        frm.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow

        If CType(Padre, Form).IsMdiContainer = True Then
            frm.MdiParent = CType(Padre, Form)
        End If

        If AjustarTamañoCompleto = True Then
            ' AjustarTamañoCompleto sizes the dialog to the parent's current outer size.
            frm.Size = New System.Drawing.Size(CType(Padre, Form).Size.Width, CType(Padre, Form).Size.Height)
        End If

        If ShowDialog = True Then
            ' A modal call blocks here until the dialog closes, which is why callers can read its
            ' properties right after this returns.
            frm.ShowDialog(Padre)
        Else
            frm.Show()
        End If

        frm.BringToFront()

        FGMostrarFormulario = True

    End Function

    ''' <summary>
    ''' Same steps for a plain Form parent. In this partial the class inherits Form, so the calls
    ''' Me.FGMostrarFormulario(Me, ...) in this file bind to this overload.
    ''' </summary>
    Public Function FGMostrarFormulario(ByVal Padre As Form, ByVal frm As XtraForm, ByVal Nombre As String, Optional ByVal Estilo As FormBorderStyle = FormBorderStyle.Sizable, Optional ByVal Localizacion As FormStartPosition = FormStartPosition.CenterScreen, Optional ByVal ShowDialog As Boolean = False, Optional ByVal AjustarTamañoCompleto As Boolean = False, Optional ByVal SelectNextControl As Boolean = True) As Boolean

        FGMostrarFormulario = False

        frm.Text = FGVariablesGlobales.VGSoftwareNombre & " :: " & Nombre
        frm.FormBorderStyle = Estilo
        frm.MinimizeBox = True
        frm.StartPosition = Localizacion
        frm.AcceptButton = Nothing
        frm.Icon = My.Resources.tpv
        frm.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow

        If Padre.IsMdiContainer = True Then
            frm.MdiParent = Padre
        End If

        If AjustarTamañoCompleto = True Then
            frm.Size = New System.Drawing.Size(Padre.Size.Width, Padre.Size.Height)
        End If

        If ShowDialog = True Then
            frm.ShowDialog(Padre)
        Else
            frm.Show()
        End If

        frm.BringToFront()

        FGMostrarFormulario = True

    End Function

#End Region


    '/////////////// EVENTOS ///////////////
    Private Sub frmPrincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the window always runs CerrarSistema first.
        CerrarSistema()
    End Sub

    Private Sub frmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        CargarDatos()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        AbrirArchivo()
    End Sub

    ''' <summary>
    ''' A "+" typed in the search box opens the quantity dialog for the focused product instead of
    ''' filtering. Any other text re-filters the product grid on every change.
    ''' </summary>
    Private Sub txtBusqueda_EditValueChanged(sender As Object, e As EventArgs) Handles txtBusqueda.EditValueChanged

        'Preguntamos para seleccionar
        If txtBusqueda.EditValue.ToString.Contains("+") = True Then
            If dgvProducto.SelectedRowsCount > 0 Then
                SeleccionarEnLista(True)
            End If
            Exit Sub
        End If

        FiltrarProducto(txtBusqueda.EditValue.ToString.Trim)

    End Sub

    ''' <summary>
    ''' Down moves into the grid so the arrows pick a product. Enter adds the focused product with
    ''' quantity 1, then puts focus back in the search box for the next search.
    ''' </summary>
    Private Sub txtBusqueda_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBusqueda.KeyDown

        If e.KeyCode = Keys.Down Then
            If dgvProducto.SelectedRowsCount > 0 Then
                dgvProducto.Focus()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If dgvProducto.SelectedRowsCount > 0 Then
                SeleccionarEnLista(False)
                txtBusqueda.Focus()
            End If
        End If

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnCargarXML_Click(sender As Object, e As EventArgs) Handles btnCargarXML.Click
        AbrirArchivo()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        CargarDatos()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub

    Private Sub gcProducto_DoubleClick(sender As Object, e As EventArgs) Handles gcProducto.DoubleClick
        ' A double-click adds one unit of the focused product at its listed price.
        SeleccionarEnLista()
    End Sub

    Private Sub btnTicketNuevo_Click(sender As Object, e As EventArgs) Handles btnTicketNuevo.Click
        Nuevo()
    End Sub

    ''' <summary>
    ''' A plain code adds one unit straight away. A code starting with "+" only loads the product
    ''' into txtID and txtPrecioUnitario and moves to txtCantidad. Enter there moves to the price,
    ''' and Enter on the price adds the line at the typed quantity and price.
    ''' </summary>
    Private Sub txtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodigo.KeyDown

        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If

        Dim CodigoBarra As String = txtCodigo.EditValue.ToString.Trim

        If CodigoBarra.StartsWith("+") Then

            ' "+ABC" becomes "ABC". A lone "+" becomes an empty code, which matches only products
            ' with an empty barcode.
            CodigoBarra = CodigoBarra.Substring(1, CodigoBarra.Length - 1)

            'Buscar el producto
            If DS.Tables("Producto").Select("CodigoBarra='" & CodigoBarra & "'").Count = 0 Then
                MessageBox.Show("No se encontro el producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtID.EditValue = ""
                txtProductoSeleccionado.EditValue = ""
                txtCodigo.SelectAll()
                txtCodigo.Focus()
                Exit Sub
            End If

            Dim IDProducto As Integer = DS.Tables("Producto").Select("CodigoBarra='" & CodigoBarra & "'")(0)("ID")
            Dim PrecioUnitario As Decimal = DS.Tables("Producto").Select("CodigoBarra='" & CodigoBarra & "'")(0)("Precio")

            txtID.EditValue = IDProducto
            txtPrecioUnitario.EditValue = PrecioUnitario
            ' The code is written back without the "+" so that the later manual add finds the
            ' product by its plain barcode.
            txtCodigo.EditValue = CodigoBarra
            txtCantidad.Focus()

        Else
            SeleccionarProductoCodigoBarra()
            txtCodigo.ResetText()
        End If


    End Sub

    Private Sub txtCodigo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCodigo.KeyUp


    End Sub

    Private Sub btnTicketAnterior_Click(sender As Object, e As EventArgs) Handles btnTicketAnterior.Click
        Navegar(ENUMDireccion.Anterior, 0)
    End Sub

    Private Sub btnTicketSiguiente_Click(sender As Object, e As EventArgs) Handles btnTicketSiguiente.Click
        Navegar(ENUMDireccion.Siguiente, 0)
    End Sub

    Private Sub btnTicketUltimo_Click(sender As Object, e As EventArgs) Handles btnTicketUltimo.Click
        Navegar(ENUMDireccion.Ultimo, 0)
    End Sub

    Private Sub btnMinimizar_Click(sender As Object, e As EventArgs) Handles btnMinimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnCobrar_Click(sender As Object, e As EventArgs) Handles btnCobrar.Click
        Cobrar()
    End Sub

    Private Sub btnAgregarProducto_Click(sender As Object, e As EventArgs) Handles btnAgregarProducto.Click
        ' Uses the manual path, so the quantity and price typed in the fields are used.
        SeleccionarProductoCodigoBarra(False)
    End Sub

    Private Sub txtCantidad_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCantidad.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Enter on the quantity only moves to the price field. The line is added from there.
            txtPrecioUnitario.Focus()

        End If

    End Sub

    Private Sub txtPrecioUnitario_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPrecioUnitario.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Enter on the price completes the manual entry and adds the line with the typed
            ' quantity and price.
            SeleccionarProductoCodigoBarra(False)

        End If
    End Sub

    Private Sub btnDetalleEliminar_Click(sender As Object, e As EventArgs) Handles btnDetalleEliminar.Click
        EliminarDetalle()
    End Sub

    Private Sub btnConfiguracionImpresion_Click(sender As Object, e As EventArgs) Handles btnConfiguracionImpresion.Click
        SeleccionarImpresora()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    Private Sub btnAnular_Click(sender As Object, e As EventArgs) Handles btnAnular.Click
        Anular()
    End Sub

    Private Sub btnDetalleMas_Click(sender As Object, e As EventArgs) Handles btnDetalleMas.Click
        SumarProducto()
    End Sub

    Private Sub btnDetalleMenos_Click(sender As Object, e As EventArgs) Handles btnDetalleMenos.Click
        RestarProducto()
    End Sub

    Private Sub CantidadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CantidadToolStripMenuItem.Click
        ' The context-menu entry does the same as typing "+" in the search box: it asks for a
        ' quantity before adding the focused product.
        SeleccionarEnLista(True)
    End Sub

    Private Sub CambiarPrecioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CambiarPrecioToolStripMenuItem.Click
        CambiarPrecio()
    End Sub

    Private Sub btnLiberar_Click(sender As Object, e As EventArgs) Handles btnLiberar.Click
        Liberar()
    End Sub

    Private Sub btnDetalleCantidad_Click(sender As Object, e As EventArgs) Handles btnDetalleCantidad.Click
        CantidadDetalle()
    End Sub

    Private Sub btnDetalleObservacion_Click(sender As Object, e As EventArgs) Handles btnDetalleObservacion.Click
        ObservacionDetalle()
    End Sub
End Class
