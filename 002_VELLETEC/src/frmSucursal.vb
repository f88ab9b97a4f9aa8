' Provides a maintenance screen for branch records of the current entity (vgIDEntidad): a grid
' lists rows from VSucursal, and the focused row is copied into the editors. Load runs
' Inicializar, which registers the editors in vControles and fills the grid; each focus change in
' the grid reloads the editors through ObtenerInformacion. The button panel dispatches on caption
' text: Nuevo and Editar prepare the editors, and Guardar and Eliminar call Procesar, which sends
' every field to the SpSucursal stored procedure and then refreshes the grid. The vNuevo flag, set
' by Nuevo and cleared by Editar and Cancelar, decides whether Guardar inserts or updates.
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking2010

Public Class frmSucursal

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Editors registered in CargarInformacion; CSistema uses this array to enable or clear them as
    ''' a group in ControlBotonesABM and InicializaControles. txtID is not in it.
    ''' </summary>
    Dim vControles() As Control 

    ''' <summary>
    ''' When True, a successful save sets Procesado, stores the saved ID in IDTipoProducto and
    ''' closes the form, so a caller can read both afterwards.
    ''' </summary>
    Public Property Seleccionar As Boolean
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean

#Region "Metodos"

    Sub Inicializar()

        'Limpiar memoria
        vNuevo = False

        'TP
        chkEstado.IsOn = True

        'Botones
        EstablecerBotones(CSistema.NUMOperacionesABM.INS)

        'Informacion
        CargarInformacion()

        'Foco
        dgv.Focus()

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        'Controles
        ReDim vControles(-1)

        'TP
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, txtCodigo)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, txtTelefono)
        CSistema.CargaControl(vControles, txtReferencia)

        'Funciones
        Listar()

    End Sub

    Sub SeleccionarPrimero()

        'Validar
        If dgv.RowCount = 0 Then
            Exit Sub
        End If

        dgv.SelectRow(0)

    End Sub

    Sub ObtenerInformacion()

        'Validar
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            EstablecerBotones(CSistema.NUMOperacionesABM.INS)
            Exit Sub
        End If

        ' The ID is read from the focused row, while the check above only counts selected rows.
        Dim Identificador As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        Dim dt As New DataTable
        Dim oRow As DataRow

        'Cargamos el datatable
        dt = CSistema.ExecuteToDataTable("Select *  From VSucursal Where IDEntidad=" & vgIDEntidad & " And ID=" & Identificador, "", 30, True, True, True)

        'Validamos
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        'Obtenemos el primer registro
        oRow = dt.Rows(0)

        'Cargamos los datos
        CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
        CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
        CSistema.CargarRowEnControl(oRow, "Codigo", txtCodigo, False)
        CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia, False)
        CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)
        CSistema.CargarRowEnControl(oRow, "Direccion", txtDireccion, False)
        CSistema.CargarRowEnControl(oRow, "Telefono", txtTelefono, False)

        'Botones
        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub

    ''' <summary>
    ''' ID defaults to 0, which skips repositioning; a positive ID moves the grid to that record
    ''' after the reload.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        'Listar
        CSistema.SqlToDataGrid(dgv, "Select * From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True)

        'Agregamos las columnas
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Codigo", "Descripcion", "Referencia", "Direccion", "Telefono"})

        'Formato
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub


    Sub InicializarControles()

        'Controles  
        CSistema.InicializaControles(vControles)

        'Limpiar
        txtDescripcion.ResetText()
        txtDireccion.ResetText()
        txtCodigo.ResetText()
        txtTelefono.ResetText()

        'TP
        chkEstado.IsOn = True

        'ID
        If vNuevo = True Then
            ' The proposed ID for a new record is one past the entity's highest ID, e.g. max 7
            ' gives 8; with no rows Max is NULL and IsNull yields 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Sucursal Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            ' Outside insert mode, the grid is refilled and moved to the highest existing ID, or
            ' to ID 1 when the entity has none.
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Sucursal Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        'Foco
        txtDescripcion.Focus()

    End Sub

    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validaciones
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Validamos
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then

            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

        End If

        'Validamos la eliminacion
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' Button2 (No) is the default, so pressing Enter on this prompt cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim ID As Integer = txtID.EditValue

        'Procesamos
        Dim param(-1) As SqlClient.SqlParameter

        ' Every parameter, including the integer ID and the boolean Estado, is sent with the
        ' VarChar type.
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Codigo", txtCodigo.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Direccion", txtDireccion.Text.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Telefono", txtTelefono.Text.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' @Mensaje and @Procesado are output parameters filled by the procedure; Mensaje below is
        ' what gets shown if the call reports failure.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""

        'Procesamos
        If CSistema.ExecuteStoreProcedure(param, "SpSucursal", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            'Guardamos el ID
            IDTipoProducto = ID

            'Limpiar memoria
            If Seleccionar = True Then
                Procesado = True
                Me.Close()
            End If

            'Listamos
            Listar(ID)

            'Botones
            EstablecerBotones(CSistema.NUMOperacionesABM.DEL)

        End If

    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
    End Sub

#End Region


#Region "Eventos"

    Private Sub frmSucursal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Enter moves focus to the next control, and Escape closes the form without saving.
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBotones_ButtonClick(sender As System.Object, e As ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Buttons are told apart only by caption, so renaming a caption in the designer silently
        ' disables its branch.
        Select Case CType(e.Button, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption

            Case "Nuevo"

                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                ' Set after EstablecerBotones and before InicializarControles, which reads it to
                ' compute the next ID instead of repositioning the grid.
                vNuevo = True

                'Inicializamos el control del formulario.
                InicializarControles()

            Case "Editar"

                EstablecerBotones(CSistema.NUMOperacionesABM.EDITAR)
                vNuevo = False

                'Foco
                txtDescripcion.Focus()
                txtDescripcion.SelectAll()

            Case "Guardar"
                ' vNuevo is True only after Nuevo, so any save begun with Editar, or after
                ' Cancelar, runs as an update.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                    Exit Sub
                End If

                Procesar(CSistema.NUMOperacionesABM.UPD)

            Case "Cancelar"

                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                ' Clearing resets vNuevo first so InicializarControles repositions the grid;
                ' ObtenerInformacion then reloads the editors from the focused row.
                InicializarControles()
                ObtenerInformacion()

            Case "Eliminar"

                ' The buttons are switched to the cancel state before Procesar, so they stay that
                ' way if validation fails or the user declines the prompt.
                EstablecerBotones(CSistema.NUMOperacionesABM.CANC)
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"
                Me.Close()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ' Reloads the editors every time grid focus moves, including when Listar refills or
        ' repositions the grid.
        ObtenerInformacion()
    End Sub

    Private Sub frmSucursal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

#End Region

End Class
