''' <summary>
''' Lets the user browse, create, edit and delete Deposito records of the current entity
''' (vgIDEntidad) in a grid with an edit panel. On load, Inicializar registers the edit controls in
''' vControles, fills the branch combo and the grid, and sets the button state. Each focused-row
''' change reloads that record from VDeposito into the controls. The toolbar sets vNuevo: Nuevo and
''' Editar set it, and Guardar reads it to pick insert or update. Procesar validates the fields,
''' sends them to the stored procedure SpDeposito, then relists the grid on the saved ID. When the
''' caller sets Seleccionar, a successful save marks Procesado and closes the form.
''' </summary>
Public Class frmDeposito

    'CLASES
    Private CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Holds the edit controls that CSistema clears and enables together. It is empty until
    ''' CargarInformacion fills it, so that must run before InicializaControles or
    ''' ControlBotonesABM.
    ''' </summary>
    Dim vControles() As Control

    ''' <summary>
    ''' Set by the caller; when True, a successful save sets Procesado to True and closes the form.
    ''' </summary>
    Public Property Seleccionar As Boolean
    ''' <summary>
    ''' Receives the ID of the last record saved through Procesar.
    ''' </summary>
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean

    
    Sub Inicializar()

        vNuevo = False

        'Controles
        chkEstado.IsOn = True

        'Funciones
        CargarInformacion()
        ' Runs after CargarInformacion because vControles has no controls before that call.
        CSistema.InicializaControles(vControles)

        'Botones
        EstablecerBotones()

        'Foco
        dgv.Focus()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        'Cargamos todos los controles en el vector para inicializar
        ReDim vControles(-1)
        ' The ReDim above empties the array, so calling this again does not register the same
        ' controls twice.
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, cbxSucursal)

        ' Only branches of the current entity are listed, ordered by the second column
        ' (Descripcion).
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        Listar()

    End Sub

    Sub ObtenerInformacion()

        ' With no selected row, the buttons go back to the default mode (0) and nothing is loaded.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotones()
            Exit Sub
        End If

        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        'Cargamos la informacion en el formulario
        Dim Consulta As String = "Select *  From VDeposito Where IDEntidad=" & vgIDEntidad & " And ID=" & ID
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)

        ' If the ID is no longer found, the controls keep their previous values and the buttons
        ' are not switched.
        If dt.Rows.Count > 0 Then
            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Deposito", txtDescripcion, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)
            CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxSucursal, False)
            

            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If


    End Sub

    ''' <summary>
    ''' An ID of 0 (the default) leaves the grid where SqlToDataGrid puts it; a positive ID
    ''' refocuses that row.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By Deposito", "", 30, True)

        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Codigo", "Deposito", "Sucursal"})
        CSistema.DataGridColumnasBestFill(dgv, {"Deposito"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Sub InicializarControles()

        'Inicializamos los controles
        CSistema.InicializaControles(vControles)
        txtDescripcion.ResetText()
        chkEstado.IsOn = True
        cbxSucursal.ResetText()

        If vNuevo = True Then
            ' The new ID is worked out here as the entity's highest ID plus one. For example, with
            ' IDs 1, 2 and 5 it shows 6. With no rows, IsNull gives 1. Procesar later sends this
            ' value as @ID.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Deposito Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            ' When not creating, the grid is relisted and focused on the highest ID, or on 1 when
            ' the entity has none.
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Deposito Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If


        'Foco
        txtDescripcion.Focus()

    End Sub

    ''' <summary>
    ''' The checks run in a fixed order, and any failure exits before the database is touched.
    ''' Description comes first, then branch, then a selected row for UPD or DEL. Last, DEL asks for
    ''' confirmation, with No as the default button.
    ''' </summary>
    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar 
        'Descripcion        
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Sucursal
        If cbxSucursal.EditValue Is Nothing Then
            MessageBox.Show("Debe seleccionar una sucursal!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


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

        ' For INS this is the ID precomputed in InicializarControles; for UPD and DEL it is the
        ' one loaded by ObtenerInformacion.
        Dim ID As Integer = txtID.EditValue

    
        'Procesar
        Dim param(-1) As SqlClient.SqlParameter

        ' Every parameter is sent as VarChar, including the numeric ID and the Boolean Estado;
        ' @Mensaje is an output of up to 200 characters.
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDSucursal", cbxSucursal.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)


        'Procesamos
        Dim Mensaje As String = ""
        Dim RetornoJson As String = ""
        ' On failure, the message filled by ExecuteStoreProcedure is shown, and IDTipoProducto and
        ' the grid are left unchanged.
        If CSistema.ExecuteStoreProcedure(param, "SpDeposito", False, False, Mensaje, RetornoJson, True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        'Actualizamos el ID de referencia para otros formularios
        '-------------------------------------------------
        Me.IDTipoProducto = ID
        '-------------------------------------------------

        'SeleccionarYAlir
        '-------------------------------------------------
        If Me.Seleccionar = True Then
            Me.Procesado = True
            ' Close does not end this method, so Listar below still runs after the form is closed.
            Me.Close()
        End If
        '-------------------------------------------------

        Listar(ID)

    End Sub

    Sub EstablecerBotones(Optional ByVal Operacion As CSistema.NUMOperacionesABM = 0)

        ' ControlBotonesABM decides which buttons and controls in vControles are enabled for the
        ' given mode; 0 is the default mode.
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    Private Sub frmDeposito_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus to the next control, while Escape closes the form.
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Actions are chosen by the button's caption text, so a renamed caption stops matching its
        ' case.
        Select Case e.Button.Properties.Caption
            Case "Nuevo"

                EstablecerBotones(CSistema.NUMOperacionesABM.INS)

                vNuevo = True

                InicializarControles()

            Case "Editar"

                ' Editing uses the sum of INS and UPD as a combined button mode.
                EstablecerBotones(CSistema.NUMOperacionesABM.INS + CSistema.NUMOperacionesABM.UPD)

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

                ' Cancelar clears the panel and relists on the highest ID, then reloads whichever
                ' row is focused.
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)

                vNuevo = False

                InicializarControles()
                ObtenerInformacion()

            Case "Eliminar"

                ' Mode 5 is passed as a raw value cast to the enum before the delete is attempted.
                EstablecerBotones(CType(5, CSistema.NUMOperacionesABM))

                Procesar(CSistema.NUMOperacionesABM.DEL)


            Case "Salir"
                Me.Close()



        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ' Each focus change queries the database again rather than reading the grid row.
        ObtenerInformacion()
    End Sub

    Private Sub frmDeposito_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

End Class
