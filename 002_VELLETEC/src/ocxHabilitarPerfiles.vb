''' <summary>
''' Shows one ocxPerfil row with a toggle switch for each control of the form in IDFormulario, and
''' saves each switch change as an access setting for the profile in IDPerfil. GenerarControles
''' disposes the old rows, loads the form's controls, and turns every switch on. It then applies the
''' stored settings from VAccesoPerfilTPV for the current entity and profile. A toggle goes through
''' chkHabilitar_Toggled to Procesar, which calls SpAccesoPerfilTPV. Bandera blocks saving while the
''' list is built, and IDFormulario and IDPerfil must be set before Inicializar is called.
''' </summary>
Public Class ocxHabilitarPerfiles


    Public Property IDFormulario As Integer
    Public Property IDPerfil As Integer

    ''' <summary>
    ''' False while GenerarControles is building the list, so Procesar saves nothing until loading
    ''' ends.
    ''' </summary>
    Dim Bandera As Boolean = False

    Dim CSistema As New CSistema
    Dim Habilitar As Boolean
    Dim IDControl As Integer

    Public Sub Inicializar()

        GenerarControles()

    End Sub

    Public Sub GenerarControles()

        Bandera = False

        ' The old controls are copied to an array before the clear so each can be unhooked and
        ' disposed; otherwise disposed switches would stay wired to the handler.
        Dim oAnteriores(FlowLayoutPanel1.Controls.Count - 1) As Control
        FlowLayoutPanel1.Controls.CopyTo(oAnteriores, 0)
        FlowLayoutPanel1.Controls.Clear()
        For Each oAnterior As Control In oAnteriores
            If TypeOf oAnterior Is ocxPerfil Then
                RemoveHandler CType(oAnterior, ocxPerfil).chkHabilitar.Toggled, AddressOf chkHabilitar_Toggled
            End If
            oAnterior.Dispose()
        Next

        'Coleccion
        Dim dtControles As DataTable = CSistema.ExecuteToDataTable("Select * From VFormularioTPVControl where IDFormulario=" & IDFormulario & " ", "", 30, False, True, True)

        ' Each row gives one ocxPerfil, and the row ID also goes into the switch's Tag so the
        ' handler knows which control changed.
        For Each oRow In dtControles.Rows

            Dim oControl As New ocxPerfil
            AddHandler oControl.chkHabilitar.Toggled, AddressOf chkHabilitar_Toggled

            FlowLayoutPanel1.Controls.Add(oControl)

            oControl.lblNombreControl.Name = "lbl." & oRow("Nombre").ToString & ""
            oControl.lblNombreControl.Text = oRow("Nombre").ToString
            oControl.lblComentario.Text = oRow("Comentario").ToString

            oControl.ID = oRow("ID")

            'Habilitar control
            oControl.chkHabilitar.Properties.Tag = oRow("ID")
            oControl.chkHabilitar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            oControl.chkHabilitar.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
            oControl.chkHabilitar.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
            ' On by default, so a control with no stored setting shows as enabled.
            oControl.chkHabilitar.IsOn = True

        Next

        'Cargamos los Perfiles habilitados
        Dim dtPermisosPerfil As DataTable = CSistema.ExecuteToDataTable("Select IDControl, Habilitar From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & IDPerfil & " And IDFormulario=" & IDFormulario, "", 30, False, True, True)

        'Actualizamos los que ya tienen acceso
        For Each oControl As ocxPerfil In FlowLayoutPanel1.Controls

            ' Only controls with a stored row are changed; for example, if control 7 is stored
            ' with Habilitar false, its switch is turned off.
            If dtPermisosPerfil.Select("IDControl=" & oControl.ID).Count > 0 Then

                Dim Habilitar As Boolean = dtPermisosPerfil.Select("IDControl=" & oControl.ID)(0)("Habilitar").ToString
                oControl.chkHabilitar.IsOn = Habilitar

            End If

        Next

        ' Set last, so only toggles made after loading reach the database.
        Bandera = True

    End Sub

    Public Sub chkHabilitar_Toggled(sender As Object, e As EventArgs)

        Dim oTS As DevExpress.XtraEditors.ToggleSwitch = CType(sender, DevExpress.XtraEditors.ToggleSwitch)

        ' The Tag holds the control ID set in GenerarControles.
        IDControl = oTS.Properties.Tag
        Habilitar = oTS.IsOn

        Procesar(IDControl, Habilitar)

    End Sub

    Sub Procesar(IDControl As Integer, Habilitado As Boolean)

        ' Nothing is saved during loading or while any ID is zero.
        If Bandera = False Then
            Exit Sub
        End If

        If IDPerfil = 0 Then
            Exit Sub
        End If

        If IDFormulario = 0 Then
            Exit Sub
        End If

        If IDControl = 0 Then
            Exit Sub
        End If

        Dim sql As String
        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@IDPerfil", IDPerfil, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDFormulario", IDFormulario, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDControl", IDControl, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Habilitar", Habilitado, ParameterDirection.Input, 0, SqlDbType.VarChar)
        sql = ""

        ' If the call returns False, the text left in sql is shown as a warning and nothing more
        ' is done.
        If CSistema.ExecuteStoreProcedure(param, "SpAccesoPerfilTPV", False, False, sql, "", False, "") = False Then
            MessageBox.Show(sql, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

    End Sub

End Class
