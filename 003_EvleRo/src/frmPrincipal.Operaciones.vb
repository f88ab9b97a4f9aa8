' Runs a point-of-sale ticket screen over a DataSet loaded from three XML files (products,
' tickets, ticket lines) in a configured folder. Inicializar reads the folder and printer settings
' from the ini file, styles the detail grid, loads the data through CargarDatos and opens a ticket
' through Nuevo. The ticket number shown in txtTicket is the shared current-ticket state: Cobrar,
' Anular, Liberar and Navegar read it, change the Cerrado or Anulado flags on that Ticket row, and
' redisplay through CargarTicket and ListarDetalle. CerrarSistema writes the Ticket and
' DetalleTicket tables back to their files.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder, not a file, that holds Producto.XML, Ticket.XML and DetalleTicket.XML; each file
    ''' name is appended after a backslash.
    ''' </summary>
    Public Property PathXML As String
    ''' <summary>
    ''' Set only by Nuevo when it creates a ticket row: 1 for the first ticket, otherwise the value
    ''' from ObtenerSiguienteID.
    ''' </summary>
    Public Property IDTransaccion As Integer

#Region "General"
    Public Sub Inicializar()
        ' Obtener la ruta donde se encuentra el archivo xml con los datos
        PathXML = CArchivoInicio.IniGet("CONFIG", "PATH", "")
        ' An empty path means no folder has been saved yet. AbrirArchivo lets the user pick one
        ' and loads it; if the dialog is cancelled the path stays empty, CargarDatos finds no
        ' files, DS stays without tables and Nuevo returns at once.
        If PathXML = "" Then
            MessageBox.Show("Es necesario ubicar el archivo DS.XML para continuar. " & _
                            "Debe encontrarse en C:\Fabrikam\TPV\Temporales\DS.XML", "Archivo XML", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AbrirArchivo()
        End If
        Me.Text = "SISTEMA TPV"

        ' General
        dgvDetalle.Appearance.Row.ForeColor = Color.Black
        dgvDetalle.Appearance.Row.BackColor = Color.WhiteSmoke
        dgvDetalle.Appearance.Row.BackColor2 = Color.WhiteSmoke
        dgvDetalle.Appearance.FocusedRow.ForeColor = Color.Blue
        dgvDetalle.Appearance.FocusedRow.BackColor = Color.WhiteSmoke
        dgvDetalle.Appearance.FocusedRow.BackColor2 = Color.WhiteSmoke
        ' Row text is size 8 regular; the focused row reuses the same font name in bold.
        dgvDetalle.Appearance.Row.Font = New Drawing.Font(dgvDetalle.Appearance.Row.Font.Name, 8, FontStyle.Regular)
        dgvDetalle.Appearance.FocusedRow.Font = New Drawing.Font(dgvDetalle.Appearance.Row.Font.Name, 8, FontStyle.Bold)

        ' Cargar Datos del archivo ini
        vgImpresoraTicket = CArchivoInicio.IniGet("IMPRESORAS", "TICKET", "")
        vgImprimirAutomaticamente = CArchivoInicio.IniGet("IMPRESORAS", "IMPRIMIR AUTOMATICAMENTE", False)
        vgImpresoraFormato = CArchivoInicio.IniGet("IMPRESORAS", "FORMATO", "80")

        ' Nuevo must run after CargarDatos because it reads the Ticket and DetalleTicket tables
        ' that CargarDatos creates.
        InicializarControles()
        CargarDatos()
        Nuevo()
    End Sub

    Public Sub InicializarControles()
        txtCodigo.EditValue = ""
        txtProductoSeleccionado.EditValue = ""
        txtCantidad.EditValue = 1
        txtPrecioUnitario.EditValue = 0
        txtTotal.EditValue = 0
    End Sub

    Public Sub AbrirArchivo()
        Dim folderDialog As New FolderBrowserDialog
        With folderDialog
            .Description = "Carpeta de archivos XML"
            .RootFolder = System.Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = False
            ' The default folder is preselected only if it exists, so the dialog never opens on a
            ' missing path.
            If System.IO.Directory.Exists("C:\Fabrikam\TPV\Temporales") Then
                .SelectedPath = "C:\Fabrikam\TPV\Temporales"
            End If
        End With

        ' Cancelling keeps the previous PathXML and leaves the ini file untouched.
        If folderDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        PathXML = folderDialog.SelectedPath
        ' Saving the folder lets the next start skip the dialog.
        CArchivoInicio.IniWrite("CONFIG", "PATH", PathXML)
        CargarDatos()
    End Sub

    Public Sub CargarDatos()
        ' Tables are cleared before any file check, so a reload never duplicates tables. If any
        ' file is missing, DS ends with no tables at all.
        DS.Tables.Clear()

        ' When Producto.XML is missing nothing is loaded.
        If Not System.IO.File.Exists(PathXML & "\Producto.XML") Then
        Else

            ' Definir variables
            Dim dtProducto As New DataTable
            Dim dtTicket As New DataTable
            Dim dtDetalleTicket As New DataTable

            ' Verificar si existen los archivos a utilizar
            If Not System.IO.File.Exists(PathXML & "\Ticket.XML") Then
                ' All three files are checked before anything is read, so an incomplete folder
                ' loads nothing.
                Exit Sub
            End If
            If Not System.IO.File.Exists(PathXML & "\DetalleTicket.XML") Then
                Exit Sub
            End If

            ' Producto is read straight into the emptied DS, which makes it Tables(0) for the grid
            ' binding below.
            DS.ReadXml(PathXML & "\Producto.XML")

            ' Values read from XML arrive as text, so Precio is converted before the grid applies
            ' numeric formatting to it.
            CSistema.StringADecimalDataTable(DS.Tables("Producto"), "Precio")
            CSistema.dtToGrid(dgvProducto, DS.Tables(0))

            dgvProducto.Appearance.Row.ForeColor = Color.Black
            dgvProducto.Appearance.Row.BackColor = Color.White
            dgvProducto.Appearance.Row.BackColor2 = Color.White

            CSistema.DataGridColumnasVisibles(dgvProducto, {"Descripcion", "Referencia", "CodigoBarra", "Precio"})
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Precio", "Stock"}, False, 2)
            CSistema.DataGridColumnasBestFill(dgvProducto, {"Descripcion"})

            dgvProducto.RowHeight = 30

            dgvProducto.OptionsSelection.MultiSelect = False
            dgvProducto.OptionsSelection.EnableAppearanceFocusedRow = True
            dgvProducto.OptionsSelection.EnableAppearanceHideSelection = False
            dgvProducto.OptionsView.ShowIndicator = False
            dgvProducto.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

            ' Ticket and DetalleTicket go through a scratch DataSet so they can be renamed to
            ' fixed names before they join DS.
            Dim dsTemporal As New DataSet

            dsTemporal.ReadXml(PathXML & "\Ticket.XML")
            dtTicket = dsTemporal.Tables(0)
            dtTicket.TableName = "Ticket"
            ' Numero must be numeric for the Max(Numero) lookups in Nuevo, Cobrar and Navegar. As
            ' text, "9" would sort above "10".
            CSistema.StringADIntegerDataTable(dtTicket, "IDTransaccion")
            CSistema.StringADIntegerDataTable(dtTicket, "Numero")
            ' A copy is added because the table already belongs to dsTemporal, and a DataTable can
            ' belong to only one DataSet.
            DS.Tables.Add(dtTicket.Copy)

            ' Clearing the scratch set makes the next file's table Tables(0).
            dsTemporal.Tables.Clear()
            dsTemporal.ReadXml(PathXML & "\DetalleTicket.XML")
            dtDetalleTicket = dsTemporal.Tables(0)
            dtDetalleTicket.TableName = "DetalleTicket"
            ' Total must be decimal for the sum ListarDetalle shows as the ticket total.
            CSistema.StringADecimalDataTable(dtDetalleTicket, "Total")
            CSistema.StringADecimalDataTable(dtDetalleTicket, "PrecioUnitario")
            CSistema.StringADecimalDataTable(dtDetalleTicket, "Cantidad")
            DS.Tables.Add(dtDetalleTicket.Copy)

            ' Opens the highest-numbered ticket. If none exist, Navegar falls through to Nuevo.
            Navegar(ENUMDireccion.Ultimo, 0)

        End If
    End Sub

    Public Sub CerrarSistema()
        ' Only the two tables that change are saved; Producto is never written back. Both tables
        ' must already be loaded by CargarDatos.
        DS.Tables("Ticket").WriteXml(PathXML & "\Ticket.XML")
        DS.Tables("DetalleTicket").WriteXml(PathXML & "\DetalleTicket.XML")
    End Sub

    Public Sub ListarDetalle(Optional ByVal IrAlUltimo As Boolean = True, Optional ByVal FocusedRowHandle As Integer = 0)
        ' Only the lines of the ticket number currently in txtTicket are listed.
        Dim dtDetalleTicket As DataTable = CSistema.FiltrarDataTable(DS.Tables("DetalleTicket"), "Numero=" & txtTicket.EditValue)

        For Each fila As DataRow In dtDetalleTicket.Rows
            ' Bar codes are shortened in the rows bound to the grid so they fit the fixed 80-pixel
            ' column.
            fila("CodigoBarra") = AbreviarCodigoBarra(fila("CodigoBarra").ToString)
        Next

        CSistema.dtToGrid(dgvDetalle, dtDetalleTicket)
        CSistema.DataGridColumnasVisibles(dgvDetalle, {"Producto", "CodigoBarra", "Cantidad", "PrecioUnitario", "Total"})
        CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        dgvDetalle.Columns("Cantidad").Caption = "Cant."
        dgvDetalle.Columns("PrecioUnitario").Caption = "P. Uni."
        dgvDetalle.Columns("CodigoBarra").Caption = "Cod. Bar."


        dgvDetalle.RowHeight = 50

        dgvDetalle.OptionsSelection.MultiSelect = False
        dgvDetalle.OptionsSelection.EnableAppearanceFocusedCell = False
        dgvDetalle.OptionsSelection.EnableAppearanceFocusedRow = True
        dgvDetalle.OptionsSelection.EnableAppearanceHideSelection = False
        dgvDetalle.OptionsView.ShowIndicator = False
        dgvDetalle.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgvDetalle.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        ' With IrAlUltimo the last line gets focus, so a newly added item is visible. On an empty
        ' ticket RowCount - 1 is -1.
        If IrAlUltimo Then
            dgvDetalle.MakeRowVisible(dgvDetalle.RowCount - 1)
            dgvDetalle.FocusedRowHandle = dgvDetalle.RowCount - 1
        Else
            dgvDetalle.MakeRowVisible(FocusedRowHandle)
            dgvDetalle.FocusedRowHandle = FocusedRowHandle
        End If


        ' The four numeric and code columns have fixed widths, which leaves the remaining width to
        ' Producto.
        dgvDetalle.Columns("CodigoBarra").OptionsColumn.AllowSize = False
        dgvDetalle.Columns("Cantidad").OptionsColumn.AllowSize = False
        dgvDetalle.Columns("PrecioUnitario").OptionsColumn.AllowSize = False
        dgvDetalle.Columns("Total").OptionsColumn.AllowSize = False

        dgvDetalle.Columns("CodigoBarra").Width = 80
        dgvDetalle.Columns("Cantidad").Width = 35
        dgvDetalle.Columns("PrecioUnitario").Width = 50
        dgvDetalle.Columns("Total").Width = 70

        dgvDetalle.Columns("CodigoBarra").VisibleIndex = 0
        dgvDetalle.Columns("Producto").VisibleIndex = 1
        dgvDetalle.Columns("Cantidad").VisibleIndex = 2
        dgvDetalle.Columns("PrecioUnitario").VisibleIndex = 3
        dgvDetalle.Columns("Total").VisibleIndex = 4

        ' The ticket total is the sum of the stored line totals, not a recomputation of quantity
        ' times unit price.
        Dim Total As Decimal = CSistema.dtSumColumn(dtDetalleTicket, "Total")

        txtTotal.EditValue = CSistema.FormatoNumero(Total, False)

        ActualizarFechaHora()
    End Sub

    ''' <summary>
    ''' Keeps the last 8 characters behind an asterisk: "7791234567890" becomes "*34567890", and
    ''' "12345678" becomes "*12345678". Shorter codes, including the empty text of a DBNull value,
    ''' come back unchanged.
    ''' </summary>
    Public Function AbreviarCodigoBarra(ByVal codigoBarra As String) As String
        If codigoBarra.Length >= 8 Then
            Return "*" & codigoBarra.Substring(codigoBarra.Length - 8)
        Else
            Return codigoBarra
        End If
    End Function
#End Region

#Region "Ticket"
    Public Sub Nuevo()
        ' No tables means CargarDatos did not load the files, so no ticket can be created.
        If DS.Tables.Count = 0 Then
            Exit Sub
        End If

        ' If the newest ticket has no lines yet, it is reopened instead of adding another empty
        ' ticket, so repeated calls to Nuevo do not pile up blank tickets.
        If DS.Tables("Ticket").Rows.Count > 0 Then
            Dim NumeroUltimo As Integer = CInt(DS.Tables("Ticket").Compute("Max(Numero)", String.Empty))
            If DS.Tables("DetalleTicket").Select("Numero='" & NumeroUltimo & "'").Count = 0 Then
                CargarTicket(NumeroUltimo)
                Exit Sub
            End If
        End If

        Dim NuevoNumero As Integer

        ' The first ticket of an empty table gets transaction 1 and number 1.
        If DS.Tables("Ticket").Rows.Count = 0 Then
            IDTransaccion = 1
            NuevoNumero = 1
        Else
            IDTransaccion = ObtenerSiguienteID(DS, "Ticket", "IDTransaccion")
            NuevoNumero = ObtenerSiguienteID(DS, "Ticket", "Numero")
        End If

        Dim dtTabla As DataTable = DS.Tables("Ticket")
        Dim drFila As DataRow = dtTabla.NewRow
        drFila("IDTransaccion") = IDTransaccion
        drFila("Numero") = NuevoNumero
        ' Anulado is left unset (DBNull), which CargarTicket allows for with its IsDBNull test.
        drFila("Fecha") = Date.Now
        drFila("Cerrado") = False

        dtTabla.Rows.Add(drFila)
        CargarTicket(NuevoNumero)
    End Sub

    Public Sub Cobrar()
        ' Validaciones
        ' El ticket debe estar en estado pendiente
        If EstadoTicket() <> ENUMEstadoTicket.Pendiente Then
            MessageBox.Show("El ticket no esta habilitado para su edicion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' El ticket debe tener al menos un detalle
        If DS.Tables("DetalleTicket").Select("Numero='" & txtTicket.EditValue & "'").Count = 0 Then
            MessageBox.Show("El ticket no tiene ningun detalle a cobrar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Marcar Cerrado como verdadero
        Dim FilasEncontradas() As DataRow = DS.Tables("Ticket").Select("Numero='" & txtTicket.EditValue & "'")

        For Each fila As DataRow In FilasEncontradas
            fila("Cerrado") = True
        Next

        ' Imprimir Factura
        If vgImprimirAutomaticamente Then Imprimir()

        ' Charging the newest ticket starts a new one, for example charging 5 when the maximum is
        ' 5 creates 6. Charging an older one, such as 3, just jumps to 5.
        Dim UltimoNumero As Integer = DS.Tables("Ticket").Compute("MAX(Numero)", String.Empty)
        If txtTicket.EditValue = UltimoNumero Then
            Nuevo()
        Else
            Navegar(ENUMDireccion.Ultimo, 0)
        End If

    End Sub

    ''' <summary>
    ''' Any ticket that is not already voided can be voided, whether pending or charged.
    ''' </summary>
    Public Sub Anular()
        ' Validaciones
        ' El ticket no debe estar anulado
        If EstadoTicket() = ENUMEstadoTicket.Anulado Then
            MessageBox.Show("El ticket ya esta anulado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Pedir confirmacion
        If MessageBox.Show("Desea anular el registro?", "Anulacion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        ' Marcar Anulado como verdadero
        Dim FilasEncontradas() As DataRow = DS.Tables("Ticket").Select("Numero='" & txtTicket.EditValue & "'")

        For Each fila As DataRow In FilasEncontradas
            fila("Anulado") = True
        Next

        ' Reloading shows the ANULADO state, which overrides COBRADO.
        CargarTicket(txtTicket.EditValue)
        MessageBox.Show("Registro Anulado!", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub Liberar()
        ' Validaciones
        ' Solo un ticket cobrado se libera: vuelve a pendiente para poder editarlo
        If EstadoTicket() <> ENUMEstadoTicket.Cobrado Then
            MessageBox.Show("El ticket no esta cobrado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Pedir confirmacion
        If MessageBox.Show("Desea liberar el ticket?", "Liberar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        ' Marcar Cerrado como falso
        For Each fila As DataRow In DS.Tables("Ticket").Select("Numero='" & txtTicket.EditValue & "'")
            fila("Cerrado") = False
        Next

        CargarTicket(txtTicket.EditValue)
    End Sub

    Public Sub Navegar(ByVal Direccion As ENUMDireccion, Optional ByVal Numero As Integer = 0)
        Select Case Direccion
            Case ENUMDireccion.Anterior
                ' Going back stops at ticket 1.
                If Not IsNumeric(txtTicket.EditValue) Then Exit Sub
                If txtTicket.EditValue <= 1 Then Exit Sub
                Dim NumeroInt As Integer = CInt(txtTicket.EditValue)
                If NumeroInt < 1 Then Exit Sub
                NumeroInt -= 1
                CargarTicket(NumeroInt)
            Case ENUMDireccion.Siguiente
                If Not IsNumeric(txtTicket.EditValue) Then Exit Sub
                ' No upper bound is checked. Past the last ticket no row matches in CargarTicket,
                ' so the header keeps the current ticket and its lines are relisted.
                Dim NumeroInt As Integer = txtTicket.EditValue + 1
                CargarTicket(NumeroInt)
            Case ENUMDireccion.Ultimo
                ' Hallar el numero del ultimo ticket
                Dim UltimoNumero As String = DS.Tables("Ticket").Compute("Max(Numero)", "").ToString
                If Not IsNumeric(UltimoNumero) Then UltimoNumero = 0

                If UltimoNumero = 0 Then
                    Nuevo()
                    Exit Sub
                End If

                CargarTicket(UltimoNumero)
            Case ENUMDireccion.Actual
                If Not IsNumeric(txtTicket.EditValue) Then Exit Sub
                CargarTicket(txtTicket.EditValue)
            Case ENUMDireccion.Buscar
        End Select
    End Sub


    Public Sub CargarTicket(ByVal vNumero As String)
        ' The quoted number is converted by the DataTable to the type of the Numero column before
        ' matching.
        Dim FilasEncontradas() As DataRow = DS.Tables("Ticket").Select("Numero='" & vNumero & "'")
        For Each fila As DataRow In FilasEncontradas
            txtTicket.EditValue = fila("Numero")
            txtFechaHora.EditValue = fila("Fecha")

            ' The display state starts as PENDIENTE, is overridden by Cerrado, then by Anulado, so
            ' ANULADO takes priority over COBRADO.
            Dim Estado As String = "PENDIENTE"
            txtEstado.BackColor = Color.Yellow
            txtEstado.ForeColor = Color.Red

            If fila("Cerrado") = True Then
                Estado = "COBRADO"
                txtEstado.BackColor = Color.Teal
                txtEstado.ForeColor = Color.WhiteSmoke
            End If

            ' Anulado needs the DBNull check because Nuevo never sets it on new rows.
            If Not IsDBNull(fila("Anulado")) Then
                If fila("Anulado") = True Then
                    Estado = "ANULADO"
                    txtEstado.BackColor = Color.Red
                    txtEstado.ForeColor = Color.WhiteSmoke
                End If
            End If
            txtEstado.Text = Estado
        Next

        ' Lines are always relisted with focus on the last one, even when no Ticket row matched.
        ListarDetalle(True, 0)
    End Sub
#End Region

End Class
