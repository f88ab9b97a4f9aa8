' Maintains the bank accounts of the current entity (vgIDEntidad). A grid lists them; focusing a
' row loads that record into the editor controls, and the button panel drives new, edit, save,
' cancel and delete through the single stored procedure SpCuentaBancaria. Load calls Inicializar,
' which registers the editors in vControles before any button state is set, because
' EstablecerBotones passes that array along. The flag vNuevo carries the new-or-existing choice
' from the button clicks to Guardar. When a caller sets Seleccionar, a successful save stores the
' ID in IDTipoProducto, sets Procesado and closes the form.
Imports DevExpress.XtraGrid.Columns
Public Class frmCuentaBancaria

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Editor controls registered by CargarInformacion and handed both to InicializaControles and
    ''' to the button-state logic.
    ''' </summary>
    Dim vControles() As Control

    'PROPIEDADES PUBLICAS
    Public Property Seleccionar As Boolean
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean

    Public Sub Inicializar()

        'VARIABLES
        vNuevo = False
        chkEstado.IsOn = True

        'CONTROLES
        CargarInformacion()
        CSistema.InicializaControles(vControles)

        'Botones
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Foco
        dgv.Focus()

        'Funciones
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Public Sub CargarInformacion()

        ' Empties the array first, so calling CargarInformacion again does not register the same
        ' controls twice.
        ReDim vControles(-1)

        'Cargar Controles
        CSistema.CargaControl(vControles, txtNumero)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, cbxBanco)

        'Bancos
        CSistema.SqlToComboBox(cbxBanco, "Select ID, Descripcion From VBanco Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Funciones
        Listar()

    End Sub

    ''' <summary>
    ''' With no grid selection it warns and returns the buttons to INICIO. Otherwise it takes the ID
    ''' from the focused row, rereads that record from VCuentaBancaria and copies it into the
    ''' controls.
    ''' </summary>
    Public Sub ObtenerInformacion()

        'Validar
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        'Variables
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select *  From VCuentaBancaria Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)

        ' If the query returns no row, the controls keep their previous values and the buttons are
        ' left as they were.
        If dt.Rows.Count > 0 Then

            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Numero", txtNumero, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)
            CSistema.CargarRowEnControl(oRow, "IDBanco", cbxBanco, False)

            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)


        End If

    End Sub

    ''' <summary>
    ''' The default ID of 0 only reloads the grid; a positive ID also moves the focus to that
    ''' record, which fires FocusedRowChanged and loads it into the controls.
    ''' </summary>
    Public Sub Listar(Optional ID As Integer = 0)

        'Listar General
        CSistema.SqlToDataGrid(dgv, "Select * From VCuentaBancaria Where IDEntidad=" & vgIDEntidad & " Order By ID", "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Banco", "Numero", "Estado"})

        'Ajustar Grilla
        CSistema.DataGridColumnasBestFill(dgv, {"Banco"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Public Sub InicializarControles()

        'Inicializar
        CSistema.InicializaControles(vControles)

        'Variables
        txtNumero.ResetText()
        chkEstado.IsOn = True
        cbxBanco.ResetText()

        'ID
        If vNuevo = True Then
            ' The next ID is counted within the current entity only. For example, existing IDs 3
            ' and 7 give 8, and an entity with no accounts gives 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From CuentaBancaria Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            ' When not creating, the grid is repositioned to the highest ID, or to 1 if the entity
            ' has no rows.
            Listar(CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From CuentaBancaria Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True)))
        End If

        'Foco
        txtNumero.Focus()

    End Sub

    ''' <summary>
    ''' The text and bank checks run for every operation, including deletes. Every parameter is sent
    ''' as VarChar, and when the procedure fails, its message in vRes is shown and nothing else
    ''' changes.
    ''' </summary>
    Public Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        'Validar
        If txtNumero.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If cbxBanco.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un banco!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Updates and deletes also need a selected grid row. Deletes then ask for confirmation,
        ' with No as the default button.
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' For inserts this ID was computed in InicializarControles; for updates and deletes it was
        ' loaded by ObtenerInformacion.
        Dim ID As Integer = txtID.EditValue

        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Numero", txtNumero.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDBanco", cbxBanco.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString(), ParameterDirection.Input, 0, SqlDbType.VarChar)

        'Mensaje
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim vRes As String = ""

        'Procesar
        If CSistema.ExecuteStoreProcedure(param, "SpCuentaBancaria", False, False, vRes, "", True, "") = False Then
            MessageBox.Show(vRes, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Valores de devolucion
        IDTipoProducto = ID

        If Seleccionar = True Then
            Procesado = True
            Me.Close()
        End If

        'Listamos
        Listar(ID)

    End Sub

    Public Sub EstablecerBotones(Operacion As CSistema.NUMOperacionesABM)
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
    End Sub

    'EVENTOS
    Private Sub frmCuentaBancaria_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Enter moves focus to the next control, and Escape closes the form.
        Select Case e.KeyCode

            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' The handler dispatches on the button's caption text, so renaming a caption stops its
        ' case from running.
        Select Case CType(e.Button, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption

            Case "Nuevo"

                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                ' Set after InicializarControles would be too late, because that method reads
                ' vNuevo to decide between computing a new ID and repositioning the grid.
                vNuevo = True

                InicializarControles()

            Case "Editar"

                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False

                txtNumero.Focus()
                txtNumero.SelectAll()

            Case "Guardar"

                ' vNuevo is the only thing that decides between an insert and an update here.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"

                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                ' vNuevo is cleared first so the reset repositions the grid instead of computing a
                ' new ID, and the focused record is then reloaded into the controls.
                InicializarControles()

                ObtenerInformacion()

            Case "Eliminar"

                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                ' The delete still stops unless the user confirms it inside Procesar.
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"
                Me.Close()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ' Every focus change reloads the controls, including changes caused by Listar
        ' repositioning the grid.
        ObtenerInformacion()
    End Sub

    Private Sub frmCuentaBancaria_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'Inicializamos
        Inicializar()

    End Sub

End Class
