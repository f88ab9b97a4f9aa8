''' <summary>
''' Maintains the bank list of the current entity (vgIDEntidad): a grid shows the rows of VBanco,
''' and focusing a row loads its ID, description, reference and status into the edit controls. The
''' toolbar captions drive a cycle of new, edit, save, cancel and delete, with vNuevo deciding
''' whether a save inserts or updates. Every write goes through the SpBanco stored procedure, whose
''' output message is shown when it fails. CargarInformacion must fill vControles before
''' InicializaControles or ControlBotonesABM use it, and Inicializar keeps that order on load. When
''' Seleccionar is set, a successful save sets IDBanco and Procesado and closes the form.
''' </summary>
Public Class frmBanco

    Dim CSistema As New CSistema
    ''' <summary>
    ''' Set to True by "Nuevo" and back to False by "Editar" and "Cancelar". It chooses INS or UPD
    ''' on save and decides whether InicializarControles proposes a new ID.
    ''' </summary>
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Holds the edit controls that CSistema enables, disables and clears as a group. It is rebuilt
    ''' from empty in CargarInformacion.
    ''' </summary>
    Dim vControles() As Control

    ''' <summary>
    ''' When True, a successful save closes the form instead of staying in the list.
    ''' </summary>
    Public Property Seleccionar As Boolean
    Public Property IDBanco As Integer
    Public Property Procesado As Boolean

    Sub Inicializar()

        vNuevo = False

        chkEstado.IsOn = True

        'Funciones
        CargarInformacion()

        'Inicializar Controles
        CSistema.InicializaControles(vControles)

        'Botones
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Foco
        dgv.Focus()

        'Formato Grilla
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)


    End Sub

    Sub CargarInformacion()

        'Cargamos los controles
        vControles = {}

        ' Only these three controls are registered, so txtID is left out of the group handling.
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, txtReferencia)
        CSistema.CargaControl(vControles, chkEstado)

        'Cargamos el Listado
        Listar()

    End Sub

    Sub ObtenerInformacion()

        ' With no selected row, the buttons are reset to their start state and the controls keep
        ' their previous values.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        Dim ID As Integer
        ' The ID is read from the focused row, which may differ from the selected rows counted
        ' above.
        ID = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        'Procesamos
        Dim dt As New DataTable

        dt = CSistema.ExecuteToDataTable("Select *  From VBanco Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)

        ' If the row is no longer in VBanco, the controls keep whatever they showed before.
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        'Aqui vamos los controles
        CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
        CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
        CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia, False)
        CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub

    Sub Listar(Optional ID As Integer = Nothing)

        ' Each call re-queries the whole list and reapplies the column formatting.
        CSistema.SqlToDataGrid(dgv, "Select * From VBanco Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Descripcion", "Referencia"})
        ' The Referencia column is captioned "Codigo" in the grid.
        dgv.Columns("Referencia").Caption = "Codigo"
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

    End Sub

    Sub InicializarControles()

        'Inicializamos todos los controles
        CSistema.InicializaControles(vControles)

        'Establecer las propiedades funcionales
        txtDescripcion.ResetText()
        txtReferencia.ResetText()
        chkEstado.IsOn = True

        'Obtener el Codigo
        If vNuevo = True Then
            ' Proposes the next ID as the entity's highest ID plus one. For example, if the
            ' highest is 7, txtID shows 8. With no rows, IsNull gives 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Banco Where IDEntidad=" & vgIDEntidad & "  ", "", 10, True, True))
        Else
            ' Outside insert mode, the grid is simply reloaded.
            Listar(CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Banco Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True)))
        End If

        txtReferencia.Focus()
    End Sub

    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        Dim Mensaje As String = ""
        Dim ID As Integer

        'Validar la descripcion
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Validar que la seleccion no este vacio
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then

            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

        End If

        'validar cuando es para eliminar
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' Button2 (No) is the default, so pressing Enter cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' txtID holds either the proposed new ID or the ID loaded from the focused row, so the
        ' same path serves inserts, updates and deletes.
        ID = txtID.EditValue

        'Todos los demas campos
        Dim param(-1) As SqlClient.SqlParameter

        ' Every parameter is declared VarChar, including the numeric IDs and the Estado boolean,
        ' so SpBanco receives them as text.
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' The enum name is sent, for example "INS", "UPD" or "DEL", and the stored procedure
        ' branches on it.
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)

        'Extra
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)


        'Procesamos
        Dim Resultado As Boolean = CSistema.ExecuteStoreProcedure(param, "SpBanco", False, False, Mensaje, "", True, "")

        ' On failure, the procedure's own message is shown and the grid is not refreshed.
        If Resultado = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Actualizar la grilla
        IDBanco = ID

        ' In selection mode, IDBanco and Procesado are already set when the form closes.
        If Seleccionar = True Then
            Procesado = True
            Me.Close()
        End If

        Listar(ID)


    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)
        'Habilitar botones
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
    End Sub

    ''' <summary>
    ''' Enter moves to the next control and Escape closes the form.
    ''' </summary>
    Private Sub frmBanco_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub


    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' The cases match caption text, so renaming a button's caption disconnects its action.
        Select Case CType(e.Button, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption

            Case "Nuevo"
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                vNuevo = True
                InicializarControles()

            Case "Editar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False
                txtDescripcion.Focus()
                txtDescripcion.SelectAll()

            Case "Guardar"
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"
                ' Cancel clears the controls and then reloads the focused row, discarding any
                ' unsaved edits.
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                InicializarControles()
                ObtenerInformacion()

            Case "Eliminar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                ' Procesar asks for confirmation before anything is deleted.
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"
                Me.Close()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged

        ' Every change of focused row reloads the controls, which overwrites edits not yet saved.
        ObtenerInformacion()


    End Sub

    Private Sub frmBanco_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

End Class
