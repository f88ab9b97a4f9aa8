''' <summary>
''' First product classification: lists VTipoProducto and saves through SpTipoProducto.
''' frmClasificacion2, frmClasificacion3 and frmTipoCliente inherit it with their own view and procedure.
''' </summary>
Public Class frmClasificacion1

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' vControles is the list of editors that CSistema enables and disables with the buttons;
    ''' CargarInformacion fills it with txtDescripcion only.
    ''' </summary>
    Dim vControles() As Control
    ''' <summary>
    ''' Subclasses replace Vista and Procedimiento. Both are concatenated into SQL text as they are,
    ''' so Vista must name a view with ID, Descripcion and IDEntidad columns.
    ''' </summary>
    Protected Vista As String = "VTipoProducto"
    Protected Procedimiento As String = "SpTipoProducto"

    ''' <summary>
    ''' With Seleccionar the form closes after a successful save, with Procesado and IDTipoProducto set
    ''' for the opener.
    ''' </summary>
    Public Property Seleccionar As Boolean
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean

    Sub Inicializar()

        vNuevo = False

        CargarInformacion()

        ' CargarInformacion must run first, because it is what fills vControles for this call.
        CSistema.InicializaControles(vControles)

        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        dgv.Focus()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtDescripcion)

        'Listado
        Listar()

    End Sub

    ''' <summary>
    ''' The grid already holds every column of the record, so the focused row fills the editors.
    ''' </summary>
    Sub ObtenerInformacion()

        If dgv.SelectedRowsCount = 0 Then
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' ID and Descripcion are read by the focused row handle, which Listar sets when it finds a
        ' saved record.
        txtID.EditValue = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        txtDescripcion.EditValue = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Descripcion")

        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub

    ''' <summary>
    ''' Lists the entity's records by description and focuses the one with ID, if given.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)

        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select ID, Descripcion From " & Vista & " Where IDEntidad=@IDEntidad Order By Descripcion", param))
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        ' With the default ID of 0, no row normally matches and focus stays where dtToGrid left
        ' it. After a save, the saved ID is found and focused, which raises FocusedRowChanged and
        ' refills the editors.
        For i As Integer = 0 To dgv.RowCount - 1
            If dgv.GetRowCellValue(i, "ID") = ID Then
                dgv.FocusedRowHandle = i
                Exit For
            End If
        Next

    End Sub

    Sub InicializarControles()

        CSistema.InicializaControles(vControles)

        txtDescripcion.ResetText()

        ' A new record proposes the entity's highest ID plus one, or 1 when there is none yet.
        If vNuevo = True Then
            Dim param(-1) As SqlClient.SqlParameter
            CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
            ' The proposed ID is the entity's highest plus one. With IDs 1, 2 and 5 it proposes 6,
            ' and with no rows Max is null and IsNull gives 1. The number is only shown and not
            ' reserved.
            Dim dt As DataTable = CSistema.ExecuteToDataTable("Select 'ID'=IsNull(Max(ID)+1, 1) From " & Vista & " Where IDEntidad=@IDEntidad", param)
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                txtID.EditValue = CInt(dt.Rows(0)("ID"))
            End If
        End If

        txtDescripcion.Focus()

    End Sub

    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Descripcion
        If txtDescripcion.Text.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Editar, eliminar
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        'Eliminar
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' The default button is No, so pressing Enter on the prompt does not delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' The ID on screen is converted to Integer here and then sent as VarChar along with the
        ' other parameters.
        Dim ID As Integer = txtID.EditValue

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.Text, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' Mensaje carries the procedure's explanation, which is shown when ExecuteStoreProcedure
        ' reports failure.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        If CSistema.ExecuteStoreProcedure(param, Procedimiento, False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' IDTipoProducto is set after any successful operation, a delete included.
        IDTipoProducto = ID

        If Seleccionar = True Then
            Procesado = True
            Me.Close()
            Exit Sub
        End If

        ' After a delete, the ID is gone from the list, so Listar focuses no matching row.
        vNuevo = False
        Listar(ID)

    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    Private Sub frmClasificacion1_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                ' Enter moves on to the next control instead of saving.
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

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

                ' vNuevo, set by Nuevo and cleared by Editar, decides between an insert and an
                ' update of the same editors.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"

                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                InicializarControles()
                ' InicializarControles has just cleared the editors, so ObtenerInformacion refills
                ' them from the focused row, discarding the unsaved edits.
                ObtenerInformacion()

            Case "Eliminar"

                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"

                Me.Close()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged

        ' Any change of focused row refills the editors, including the change Listar makes after a
        ' save.
        ObtenerInformacion()

    End Sub

    Private Sub frmClasificacion1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

End Class
