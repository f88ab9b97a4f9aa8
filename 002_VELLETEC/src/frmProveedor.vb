''' <summary>
''' One supplier: new (Nuevo, or no IDProveedor given) or the one of IDProveedor. Saves through
''' SpProveedor and leaves IDProveedor set to the saved supplier, which the purchase, expense and
''' payment screens then select in their supplier list.
''' </summary>
Public Class frmProveedor

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDProveedor As Integer
    ''' <summary>
    ''' A caller may set this to force an insert. Inicializar also sets it whenever IDProveedor is
    ''' 0.
    ''' </summary>
    Public Property Nuevo As Boolean

    Sub Inicializar()

        Me.KeyPreview = True
        ' A button that is not on the form becomes AcceptButton, so Enter does not click
        ' btnAceptar. The KeyUp handler uses Enter to move between fields, and saving is done with
        ' F8 or the button.
        Me.AcceptButton = New Button

        If IDProveedor = 0 Then
            Nuevo = True
        End If

        If Nuevo = True Then
            ' The entity's highest ID plus one, or 1 for its first supplier.
            Dim param(-1) As SqlClient.SqlParameter
            CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
            Dim dt As DataTable = CSistema.ExecuteToDataTable("Select 'ID'=IsNull(Max(ID)+1, 1) From VProveedor Where IDEntidad=@IDEntidad", param)
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                txtID.EditValue = CInt(dt.Rows(0)("ID"))
            End If
        Else
            ' If no row matches, the fields stay empty while Nuevo stays False, so saving would
            ' send an update.
            ObtenerInformacion()
        End If

        txtReferencia.Focus()

    End Sub

    Sub ObtenerInformacion()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@ID", IDProveedor)

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VProveedor Where IDEntidad=@IDEntidad And ID=@ID", param)

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)
        CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
        CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia, False)
        CSistema.CargarRowEnControl(oRow, "RazonSocial", txtRazonSocial, False)
        CSistema.CargarRowEnControl(oRow, "RUC", txtRuc, False)

    End Sub

    Sub Procesar()

        ' Razon social and RUC are required; Referencia may be empty.
        If txtRazonSocial.Text.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una razon social valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtRazonSocial.Focus()
            Exit Sub
        End If

        If txtRuc.Text.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un RUC valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtRuc.Focus()
            Exit Sub
        End If

        Dim Operacion As CSistema.NUMOperacionesABM = CSistema.NUMOperacionesABM.UPD
        If Nuevo = True Then
            Operacion = CSistema.NUMOperacionesABM.INS
        End If

        ' For a new supplier this is the ID proposed in Inicializar; otherwise it is the loaded
        ' ID. Either way it is sent as @ID.
        Dim ID As Integer = txtID.EditValue

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' These three text parameters are passed without an explicit SQL type, unlike the ID and
        ' Operacion parameters.
        CSistema.SetSQLParameter(param, "@RazonSocial", txtRazonSocial.Text, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@RUC", txtRuc.Text, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.Text, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        If CSistema.ExecuteStoreProcedure(param, "SpProveedor", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' IDProveedor changes only after a successful save. Cancel or Escape leave it as it was,
        ' which is 0 for a new supplier.
        IDProveedor = ID
        Me.Close()

    End Sub

    Private Sub frmProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmProveedor_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter only moves focus. F8 saves, and Escape closes without saving.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Procesar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Procesar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
