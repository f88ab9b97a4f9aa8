' Maintains the terminal records of the current entity (vgIDEntidad): a grid lists them and edit
' controls show the description, deposit and activation code of the focused one. On load,
' Inicializar fills the vControles list, loads the deposit combo and the grid, then sets the
' button state. Moving the grid focus calls ObtenerInformacion, which reloads the edit controls
' from VTerminal. Toolbar buttons are dispatched by caption; they switch button state through
' EstablecerBotones and set vNuevo, which decides whether Guardar inserts or updates. Procesar
' builds an "Exec SpTerminal" command, shows the message from its first result row and relists the
' grid on success.
Imports DevExpress.XtraBars.Docking2010

Public Class frmTerminal

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Edit controls collected in CargarInformacion and handed to CSistema for initialization and
    ''' for ControlBotonesABM; vNuevo above stays True only between Nuevo and a later Editar,
    ''' Cancelar or reload.
    ''' </summary>
    Dim vControles() As Control

    Sub frmTerminal_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Sub Inicializar()

        ' Starting with vNuevo False means a Guardar pressed before Nuevo is sent as an update.
        vNuevo = False

        ' Funciones principales
        CargarInformacion()

        'Inicializaiones
        CSistema.InicializaControles(vControles)


        'Botones
        EstablecerBotones()

        'Foco
        dgv.Focus()

        'Formato Grilla
        CSistema.DataGridFormat(dgv, VELLETEC.CSistema.NUMFormatoGrilla.ABM)


    End Sub

    Sub CargarInformacion()

        'Controles
        ReDim vControles(-1)

        ' ReDim vControles(-1) above leaves a zero-length array, so each call rebuilds the list
        ' from these three controls instead of adding to an old one.
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, cbxDeposito)
        CSistema.CargaControl(vControles, txtCodigoActivacion)

        'Combos
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Grilla
        Listar(0)

    End Sub

    ''' <summary>
    ''' Refreshes the edit controls from the database using the ID of the focused grid row; runs on
    ''' every focus change and after Cancelar.
    ''' </summary>
    Sub ObtenerInformacion()

        'Validar
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' With no row selected the buttons fall back to the browsing (SELECT) state.
            EstablecerBotones(CSistema.NUMOperacionesABM.SELECT)
            Exit Sub
        End If

        'Obtenemos el ID de la fila
        Dim ID As Integer
        ID = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        'Declaramos nuestro DataTable
        Dim dt As New DataTable

        'txtID,txtDescripcion,cbxDeposito
        dt = CSistema.ExecuteToDataTable("Select *  From VTerminal Where IDEntidad=" & vgIDEntidad & " And ID=" & ID & "", "", 30, True, True, True)

        'Validar
        If dt.Rows.Count > 0 Then

            'Mapiamos a los controles
            Dim oRow As DataRow = dt.Rows(0)

            'Cargamos los valores en los controles
            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            ' Column names must match VTerminal; IDDeposito fills the combo loaded with VDeposito
            ' IDs.
            CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
            CSistema.CargarRowEnControl(oRow, "IDDeposito", cbxDeposito, False)
            CSistema.CargarRowEnControl(oRow, "CodigoActivacion", txtCodigoActivacion, False)
            'Botones
            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    ''' <summary>
    ''' Reloads the whole grid for the entity, ordered by description, and refocuses the row whose
    ''' ID is given; 0 or less leaves the focus where the grid puts it.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VTerminal Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Descripcion", "Sucursal", "Deposito", "CodigoActivacion", "Activado", "Caja"})
        ' Only Descripcion is stretched to fill the remaining grid width.
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Sub InicializarControles()

        CSistema.InicializaControles(vControles)
        txtDescripcion.ResetText()
        cbxDeposito.ResetText()
        txtCodigoActivacion.ResetText()


        'Obtenemos el ultimo ID

        If vNuevo = True Then
            ' Proposes the next ID: with a highest ID of 7 the box shows 8, and with no terminals
            ' IsNull yields 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Terminal Where IDEntidad=" & vgIDEntidad & "  ", "", 10, True, True))
        Else
            ' Outside insert mode the grid is reloaded and positioned on the highest ID, or on 1
            ' when the table is empty for this entity.
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Terminal Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        txtDescripcion.Focus()

    End Sub

    Sub Procesar(ByVal Operacion As VELLETEC.CSistema.NUMOperacionesABM)

        'Validar
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Validar
        If Operacion = VELLETEC.CSistema.NUMOperacionesABM.UPD Or Operacion = VELLETEC.CSistema.NUMOperacionesABM.DEL Then

            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

        End If

        'Validar el delete
        If Operacion = VELLETEC.CSistema.NUMOperacionesABM.DEL Then
            ' Button2 makes No the default, so pressing Enter cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        'INS/UPD/DEL     TerminalS
        'txtID,txtDescripcion,cbxDeposito
        Dim IDTerminal As Integer
        ' For an insert this is the ID proposed in InicializarControles, so the grid can be
        ' repositioned on it afterwards.
        IDTerminal = txtID.EditValue
        Dim param As String = "Exec SpTerminal"
        CSistema.ConcatenarParametro(param, "@ID", IDTerminal, False)
        CSistema.ConcatenarParametro(param, "@Descripcion", txtDescripcion.EditValue.ToString, False)
        CSistema.ConcatenarParametro(param, "@IDDeposito", cbxDeposito.EditValue, False)
        CSistema.ConcatenarParametro(param, "@CodigoActivacion", txtCodigoActivacion.EditValue.ToString, False)
        CSistema.ConcatenarParametro(param, "@Operacion", Operacion.ToString, False)
        CSistema.ConcatenarParametro(param, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(param, "@IDTerminal", vgIDTerminal, False)
        'agregado para recuperar el ID del mensaje
        CSistema.ConcatenarParametro(param, "@Mensaje", "", False)
        CSistema.ConcatenarParametro(param, "@Procesado", "0", False)


        Dim dt As DataTable
        dt = CSistema.ExecuteToDataTable(param, "", 30, True, True, True)

        'Validamos
        If dt Is Nothing Then
            Exit Sub
        End If

        'Validamos
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        'Mensaje
        Dim oRow As DataRow
        oRow = dt.Rows(0)

        ' A False Procesado shows the message as an error and leaves the grid as is; otherwise the
        ' grid is relisted and focused on the saved ID.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show(oRow("Mensaje").ToString, "Terminal", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Listar(IDTerminal)
        End If

    End Sub

    ''' <summary>
    ''' Without an argument the buttons return to the SELECT state.
    ''' </summary>
    Sub EstablecerBotones(Optional ByVal Operacion As VELLETEC.CSistema.NUMOperacionesABM = VELLETEC.CSistema.NUMOperacionesABM.SELECT)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control through CSistema; Escape closes the form.
    ''' </summary>
    Private Sub frmTerminal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter

                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape

                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Buttons are matched on their caption text, so renaming a caption in the designer silently
    ''' disables its action.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        'Nuevo
        If e.Button.Properties.Caption = "Nuevo" Then
            EstablecerBotones(CSistema.NUMOperacionesABM.INS)
            vNuevo = True
            InicializarControles()
        End If

        'Editar
        If e.Button.Properties.Caption = "Editar" Then
            EstablecerBotones(CSistema.NUMOperacionesABM.ECT)
            vNuevo = False
            txtDescripcion.Focus()
            txtDescripcion.SelectAll()
        End If

        'Guardar 
        If e.Button.Properties.Caption = "Guardar" Then

            ' vNuevo, set by Nuevo or Editar, picks INS or UPD for the same Guardar button.
            If vNuevo = True Then
                Procesar(CSistema.NUMOperacionesABM.INS)
            Else
                Procesar(CSistema.NUMOperacionesABM.UPD)
            End If

        End If

        'Cancelar
        If e.Button.Properties.Caption = "Cancelar" Then
            EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
            vNuevo = False
            InicializarControles()
            ObtenerInformacion()
        End If

        'Eliminar
        If e.Button.Properties.Caption = "Eliminar" Then
            EstablecerBotones(CSistema.NUMOperacionesABM.CAN)
            Procesar(CSistema.NUMOperacionesABM.DEL)
        End If

        'Salir
        If e.Button.Properties.Caption = "Salir" Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Every focus change reloads the edit controls, so unsaved edits are replaced by the newly
    ''' focused record.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub
    
End Class
