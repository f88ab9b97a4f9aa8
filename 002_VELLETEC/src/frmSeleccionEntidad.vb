''' <summary>
''' Lets the user pick one of the companies of the licence database in which this terminal
''' (CodigoHardware) is registered, when it is registered in more than one. Returns the chosen
''' company as IDEntidad, with Procesado; it grants nothing, CLicencia goes on checking it.
''' </summary>
Public Class frmSeleccionEntidad

    Dim CSistema As New CSistema

    Public Property CodigoHardware As String
    Public Property IDEntidad As Integer
    Public Property Procesado As Boolean

    Sub Inicializar()

        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@Codigo", CodigoHardware)

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select 'ID'=E.ID, E.RazonSocial, E.RUC From Terminal T Join Empresa E On E.ID=T.IDEmpresa Where T.Codigo=@Codigo Order By E.RazonSocial", param, VGCadenaConexionLicencia)

        If dt Is Nothing Then
            Exit Sub
        End If

        CSistema.dtToGrid(dgv, dt)
        CSistema.DataGridColumnasBestFill(dgv, {"RazonSocial"})

        GridControl1.Focus()

    End Sub

    Sub Seleccionar()

        If dgv.FocusedRowHandle < 0 Then
            MessageBox.Show("Seleccione una empresa!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        IDEntidad = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmSeleccionEntidad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Seleccionar()
            Case "Cancelar"
                Cancelar()
        End Select
    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
        Seleccionar()
    End Sub

    Private Sub frmSeleccionEntidad_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter, vgKeyProcesar
                Seleccionar()
            Case vgKeyCerrar
                Cancelar()
        End Select
    End Sub

End Class
