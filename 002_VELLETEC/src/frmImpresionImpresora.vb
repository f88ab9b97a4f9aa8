' Maintains which installed printer each print form uses on a terminal, within the current entity
' (vgIDEntidad). On load it fills the form combo from VFormularioImpresion, the printer combo from
' this machine's installed printers, and the grid from VFormularioImpresionTerminal. Clicking or
' focusing a grid row calls ObtenerInformacion, which reloads both combos for that terminal and
' form pair. Toolbar captions route to Procesar, which sends the current choice and the operation
' name to SpFormularioImpresionTerminal and relists on success. vNuevo, set by the Nuevo, Editar
' and Cancelar buttons, decides whether Guardar inserts or updates.
Imports System.Drawing.Printing

Public Class frmImpresionImpresora

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Controls that ControlBotonesABM switches together with the ABM buttons; CargarInformacion
    ''' fills this array, so it must run before EstablecerBotones.
    ''' </summary>
    Dim vControles() As Control

    Public Sub Inicializar()

        'INICIALIZAR CONTROLES
        CSistema.InicializaControles(Me)

        'DEFAULT
        vNuevo = False

        'CARGAR INFORMACION
        CargarInformacion()

        'ESTABLECER BOTONES
        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        lvLista.Focus()

    End Sub

    Public Sub CargarInformacion()

        'CARGAR OPCIONES
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, cbxFormularioImpresion)
        CSistema.CargaControl(vControles, cbxImpresora)

        ' Only forms of the current entity are offered; the ID becomes the combo value and
        ' Descripcion the visible text.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("select IDFormularioImpresion, Descripcion From VFormularioImpresion Where IDEntidad=" & vgIDEntidad & " ")
        cbxFormularioImpresion.Properties.ValueMember = dt.Columns("IDFormularioImpresion").ToString
        cbxFormularioImpresion.Properties.DisplayMember = dt.Columns("Descripcion").ToString
        cbxFormularioImpresion.Properties.DataSource = dt

        ' These fields hold the running terminal's global ID and name, not the selected row's, and
        ' Procesar reads txtID, so saves apply to this terminal.
        txtID.Text = vgIDTerminal
        txtTerminal.Text = vgTerminal

        DesplegarImpresoras()

        'LISTAR
        Listar()

    End Sub

    Public Sub DesplegarImpresoras()

        Me.cbxImpresora.Properties.Items.Clear()

        ' The list only holds printers installed on this machine, so a stored name from elsewhere
        ' may be missing here; ObtenerInformacion sets Text directly, so such a name still shows.
        For Each printer As String In PrinterSettings.InstalledPrinters
            cbxImpresora.Properties.Items.Add(printer)
        Next

    End Sub

    Public Sub ObtenerInformacion()

        ' Clearing first means a row with no stored record leaves the printer blank instead of
        ' keeping the previous row's printer.
        cbxImpresora.Text = ""


        If lvLista.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The key values come from the hidden ID columns of the focused row.
        Dim IDTerminal As Integer = lvLista.GetFocusedRowCellValue("IDTerminal")
        Dim IDFormularioImpresion As Integer = lvLista.GetFocusedRowCellValue("IDFormularioImpresion")

        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select * From VFormularioImpresionTerminal Where IDEntidad=" & vgIDEntidad & " And IDTerminal=" & IDTerminal & " And IDFormularioImpresion=" & IDFormularioImpresion & " ")

        ' When no record matches, the form combo keeps whatever value it already had.
        If dt.Rows.Count > 0 Then

            Dim DR As DataRow = dt.Rows(0)

            cbxFormularioImpresion.EditValue = DR("IDFormularioImpresion")
            cbxImpresora.Text = DR("Impresora").ToString

        End If

    End Sub

    ''' <summary>
    ''' With ID 0 the first row gets focus; otherwise the first row whose IDTerminal equals ID is
    ''' selected.
    ''' </summary>
    Public Sub Listar(Optional ByVal ID As Integer = 0)

        ' Rows are sorted by terminal, then form, so the first row found for a terminal in the
        ' loop below is its first form alphabetically.
        CSistema.SqlToDataGrid(lvLista, "Select IDTerminal, IDFormularioImpresion, Terminal, Formulario, Impresora From VFormularioImpresionTerminal Where IDEntidad=" & vgIDEntidad & " Order By Terminal, Formulario")

        'OCULTAR COLUMNAS
        lvLista.Columns("IDTerminal").Visible = False
        lvLista.Columns("IDFormularioImpresion").Visible = False

        'TAMAñO COLUMNAS
        If lvLista.Columns.Count > 0 Then
            If lvLista.RowCount > 0 Then
                If ID = 0 Then
                    lvLista.FocusedRowHandle = 0
                Else
                    For i As Integer = 0 To lvLista.RowCount - 1
                        If lvLista.GetRowCellValue(i, "IDTerminal").ToString = ID.ToString Then
                            lvLista.SelectRow(i)
                            Exit For
                        End If
                    Next
                End If
            End If
        End If

        ' Indexes 0 and 1 are the two ID columns because of the SELECT order, so changing that
        ' order shifts which columns collapse.
        lvLista.Columns(0).Width = 0
        lvLista.Columns(1).Width = 0

    End Sub

    Public Sub InicializarControles()

    End Sub

    Public Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'CONTROLES
        If cbxFormularioImpresion.EditValue = 0 Then
            Dim MensajeFormulario As String = "Seleccione correctamente un formulario!"
            MessageBox.Show(MensajeFormulario, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'SELECCIONE UN REGISTRO CORRECTAMENTE
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If lvLista.SelectedRowsCount = 0 Then
                Dim MensajeRegistro As String = "Seleccione un registro!"
                MessageBox.Show(MensajeRegistro, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Exit Sub
            End If
        End If

        ' The Integer comes from converting txtID's text, which holds the current terminal's ID.
        Dim ID As Integer = txtID.Text

        'SPECK CONFIGURACION
        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@IDTerminalConfiguracion", ID)
        CSistema.SetSQLParameter(param, "@IDFormularioImpresion", cbxFormularioImpresion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Impresora", cbxImpresora.Text)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString)
        ' The procedure returns its message here (up to 200 characters); it is shown whether the
        ' call succeeds or fails.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output)

        Dim Mensaje As String = ""

        If CSistema.ExecuteStoreProcedure(param, "SpFormularioImpresionTerminal", False, False, Mensaje, "", True) = True Then
            MessageBox.Show(Mensaje, "Informe:", MessageBoxButtons.OK)
            ' Passing the terminal ID makes Listar select that terminal's first row after the
            ' refresh.
            Listar(txtID.Text)
        Else
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK)
        End If

    End Sub

    Public Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
    End Sub

    Private Sub lvLista_Click(sender As System.Object, e As System.EventArgs) Handles lvLista.Click
        ObtenerInformacion()
    End Sub

    Private Sub lvLista_FocusedRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLista.FocusedRowChanged
        ObtenerInformacion()
        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)
    End Sub

    Private Sub frmImpresionImpresora_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Dispatch depends on the exact button captions, so renaming a button in the designer
        ' silently disables its action.
        Select Case e.Button.Properties.Caption
            Case "Nuevo"
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                vNuevo = True
                InicializarControles()

            Case "Editar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False

            Case "Guardar"
                ' vNuevo is True only after Nuevo; Editar and Cancelar reset it, so Guardar then
                ' updates.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                InicializarControles()
                ObtenerInformacion()

            Case "Eliminar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                ' Procesar asks for confirmation with No as the default button, so a cancelled
                ' delete leaves the record intact.
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"

                Me.Close()

        End Select

    End Sub

End Class
