''' <summary>
''' A pet record editor: it creates or updates a pet through the SpMascota procedure and stores an
''' optional picture for it. Loading the form calls Inicializar, which fills the breed and customer
''' lists, resets the controls, and then either proposes the next number (Nuevo) or reads the pet
''' given by IDMascota. The caller sets Nuevo, IDMascota and optionally IDCliente before showing the
''' form, and reads Editado and IDMascota after it closes. Saving (Aceptar or F8) validates the
''' form, runs the procedure, takes the returned ID, inserts the picture, and only then sets Editado
''' and closes. Pictures come from a file, shrunk to fit 150x120, or from the webcam form.
''' </summary>
Public Class frmMascota

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vControles() As Control
    Property IDMascota As Integer
    ''' <summary>
    ''' False when the form opens and set True only at the end of a successful Procesar, so a caller
    ''' can tell a save from a cancel, as lklCliente_OpenLink does with frmCliente.
    ''' </summary>
    Property Editado As Boolean
    Property Nuevo As Boolean
    ''' <summary>
    ''' When greater than zero, the customer combo is preset to this ID and made read-only, which
    ''' also disables the new-customer link.
    ''' </summary>
    Property IDCliente As Integer = 0

    Sub Inicializar()

        'KeyPreview
        Me.AcceptButton = New Button

        ' AcceptButton points to a button that is never placed on the form, so Enter triggers no
        ' save; KeyPreview lets frmMascota_KeyUp catch F8 and Escape from any focused control.
        Me.KeyPreview = True

        'Funciones 
        CargarInformacion()
        ' Must run after CargarInformacion, because it fills vControles and loads the record into
        ' combos whose lists must already be filled.
        InicializarControles()

        'Nuevo Formulario
        Editado = False

        Me.ActiveControl = txtNombre
        txtNombre.Focus()

        'Si se le dio el formato de CLIENTE, entonces SOLO esta confirmado este cliente
        If IDCliente > 0 Then
            ' Runs after the record is loaded, so in edit mode it overrides the customer stored
            ' with the pet.
            cbxCliente.EditValue = IDCliente
            cbxCliente.Properties.ReadOnly = True
        End If

        pbxImagen.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom

    End Sub

    Sub CargarInformacion()

        'Controles
        ReDim vControles(-1)
        ' Only these controls are reset by CSistema.InicializaControles; txtID, txtNacimiento,
        ' txtAños and the picture are not in the list.
        CSistema.CargaControl(vControles, txtNombre)
        CSistema.CargaControl(vControles, cbxRaza)
        CSistema.CargaControl(vControles, cbxCliente)
        CSistema.CargaControl(vControles, rdbSexo)
        CSistema.CargaControl(vControles, chkFallecido)
        CSistema.CargaControl(vControles, txtFechaFallecido)
        CSistema.CargaControl(vControles, txtObservacion)
        CSistema.CargaControl(vControles, btnCargarImagen)
        CSistema.CargaControl(vControles, btnEliminarImagen)

        'Clasificacion1
        CSistema.SqlToComboBox(cbxRaza, "Select 'ID'=IDRaza, Raza From VRaza Where IDEntidad=" & vgIDEntidad & " Order By 2", "")
        ' Cleared after filling so that the form starts with no breed selected.
        cbxRaza.EditValue = Nothing

        'Clasificacion2
        CSistema.SqlToComboBox(cbxCliente, "Select ID, RazonSocial, RUC From VCliente Where IDEntidad=" & vgIDEntidad & " Order By 2", "")
        cbxCliente.EditValue = Nothing

    End Sub

    Sub ObtenerInformacion()

        Dim dt As New DataTable
        Dim dRow As DataRow = Nothing
        Dim Bytes As String
        Dim Tamaño As String = "0"

        'Cargamos la informacion con codigo
        dt = CSistema.ExecuteToDataTable("Select * From VMascota Where IDEntidad=" & vgIDEntidad & " And IDMascota=" & IDMascota & " ", "", 30, True, True, True)

        ' With no matching row, the reset controls stay as they are and IDMascota keeps the value
        ' the caller set.
        If dt.Rows.Count > 0 Then

            dRow = dt.Rows(0)

            'Obtenemos la primera fila e implementamos
            IDMascota = CInt(dRow("IDMascota"))

            CSistema.CargarRowEnControl(dRow, "IDMascota", txtID, False)
            CSistema.CargarRowEnControl(dRow, "Nombre", txtNombre, False)
            CSistema.CargarRowEnControl(dRow, "IDRaza", cbxRaza, False)
            CSistema.CargarRowEnControl(dRow, "IDCliente", cbxCliente, False)
            CSistema.CargarRowEnControl(dRow, "FechaNacimiento", txtNacimiento, False)
            CSistema.CargarRowEnControl(dRow, "Edad", txtAños, False)
            ' Macho and Hembra are two columns mapped onto the same radio group, as options 0 and
            ' 1.
            CSistema.CargarRowEnControl(dRow, "Macho", rdbSexo, 0)
            CSistema.CargarRowEnControl(dRow, "Hembra", rdbSexo, 1)
            CSistema.CargarRowEnControl(dRow, "Fallecido", chkFallecido, False)
            CSistema.CargarRowEnControl(dRow, "FechaFallecido", txtFechaFallecido, False)
            CSistema.CargarRowEnControl(dRow, "Observacion", txtObservacion, False)

            'Si no se tiene una Raza o Cliente, se marca como Nulo
            If cbxRaza.EditValue = 0 Then
                cbxRaza.EditValue = Nothing
            End If

            If cbxCliente.EditValue = 0 Then
                cbxCliente.EditValue = Nothing
            End If

            'Cargar el bye
            If CBool(dRow("Imagen")) = True Then
                pbxImagen.Image = CSistema.Bytes2Image(CSistema.ExecuteScalar("Select Imagen From MascotaFS Where IDEntidad=" & MVariablesGlobales.vgIDEntidad & " And IDMascota=" & IDMascota, "", 10, True, True))
                Bytes = "Bytes"
                Tamaño = "0"
                Tamaño = CSistema.CalculaTamaño(CSistema.ExecuteScalar("Select DATALENGTH(Imagen) From MascotaFS Where IDEntidad=" & MVariablesGlobales.vgIDEntidad & " And IDMascota=" & IDMascota, "", 10, True, True), Bytes)
                lblBytes.Text = CSistema.FormatoNumero(Tamaño, True, 2) + " " + Bytes
            End If

        End If

    End Sub

    Sub InicializarControles()

        'Inicializamos los controles
        CSistema.InicializaControles(vControles)

        If Nuevo = True Then

            ' Shown for display only; for example, if the highest ID for this entity is 41 it
            ' shows 42, and with no rows it shows 1. Procesar sends the IDMascota property, not
            ' this text.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(IDMascota)+1, 1) From Mascota Where IDEntidad=" & MVariablesGlobales.vgIDEntidad & " ", "", 10, True, True))

        Else

            ObtenerInformacion()

        End If

        txtNombre.Focus()

    End Sub

    Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        Dim dt As DataTable = Nothing
        Dim dRow As DataRow = Nothing
        Dim sql As String

        'Validar
        'Nombre
        If txtNombre.EditValue Is Nothing Then
            MessageBox.Show("Escriba un Nombre valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Clasificacion2
        If IsNumeric(cbxCliente.EditValue) = False Then
            MessageBox.Show("Seleccione un cliente para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Armamos el SQL
        sql = "Exec SpMascota"

        ' Each call appends one named parameter to the Exec text; @Operacion carries the enum name
        ' (INS or UPD).
        CSistema.ConcatenarParametro(sql, "@IDEntidad", MVariablesGlobales.vgIDEntidad, False)
        CSistema.ConcatenarParametro(sql, "@IDMascota", IDMascota, False)
        CSistema.ConcatenarParametro(sql, "@IDCliente", CSistema.ObtenerValorControl(cbxCliente), False)
        CSistema.ConcatenarParametro(sql, "@Nombre", CSistema.ObtenerValorControl(txtNombre), False)
        CSistema.ConcatenarParametro(sql, "@FechaNacimiento", CSistema.ObtenerValorControl(txtNacimiento), False)
        CSistema.ConcatenarParametro(sql, "@IDRaza", CSistema.ObtenerValorControl(cbxRaza), False)
        CSistema.ConcatenarParametro(sql, "@Macho", CSistema.ObtenerValorControl(rdbSexo, 0), False)
        CSistema.ConcatenarParametro(sql, "@Hembra", CSistema.ObtenerValorControl(rdbSexo, 1), False)
        CSistema.ConcatenarParametro(sql, "@Fallecido", CSistema.ObtenerValorControl(chkFallecido), False)
        ' The death date is sent only while Fallecido is checked; otherwise the parameter is left
        ' out of the call entirely.
        If chkFallecido.EditValue = True Then
            CSistema.ConcatenarParametro(sql, "@FechaFallecido", CSistema.ObtenerValorControl(txtFechaFallecido), False)
        End If
        CSistema.ConcatenarParametro(sql, "@Observacion", CSistema.ObtenerValorControl(txtObservacion), False)
        CSistema.ConcatenarParametro(sql, "@Operacion", Operacion.ToString, False)

        ' A missing or empty result ends the save silently: the form stays open and Editado stays
        ' False.
        dt = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)
        If dt Is Nothing Then
            Exit Sub
        End If
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        dRow = dt.Rows(0)

        ' The first result row must supply Procesado, Mensaje and IDMascota; when Procesado is
        ' False, its Mensaje is shown and nothing else happens.
        If dRow("Procesado") = False Then
            MessageBox.Show(dRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        IDMascota = CInt(dRow("IDMascota"))

        ' The picture is written after the record is saved, so a picture failure does not undo the
        ' record, and the form still closes with Editado True.
        ProcesarImagen(IDMascota)

        Editado = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Inserts one MascotaFS row with IDImagen 1 on each save that has a picture, using a
    ''' parameterized command on its own connection. With no picture (for example, after Eliminar),
    ''' it writes nothing, and any stored row is left as it is.
    ''' </summary>
    Sub ProcesarImagen(vIDMascota As Integer)

        Dim Bytes As Byte() = Nothing


        If pbxImagen.Image Is Nothing Then
            Exit Sub
        End If

        'Convertimos el objeto PictureBox a Bytes
        Bytes = CSistema.Image2Bytes(pbxImagen.Image)

        If Bytes Is Nothing Then
            Exit Sub
        End If

        'Generamos la consulta
        Dim consulta As String = "Insert Into MascotaFS(IDEntidad, IDMascota, IDImagen, FechaCreacion, Imagen) Values (@IDEntidad, @IDMascota, @IDImagen, GetDate(), @Imagen)"
        Using conexion As New SqlClient.SqlConnection(MVariablesGlobales.VGCadenaConexion)
            Using comando As New SqlClient.SqlCommand(consulta, conexion)
                comando.Parameters.Add("@IDEntidad", SqlDbType.Int, 50).Value = MVariablesGlobales.vgIDEntidad
                comando.Parameters.Add("@IDMascota", SqlDbType.Int, 50).Value = vIDMascota
                comando.Parameters.Add("@IDImagen", SqlDbType.Int, 50).Value = 1
                comando.Parameters.Add("@Imagen", SqlDbType.Binary).Value = Bytes

                Dim afectadas As Integer

                conexion.Open()
                afectadas = comando.ExecuteNonQuery

                ' An insert that reports zero rows only warns the user; Procesar still closes the
                ' form afterwards.
                If afectadas = 0 Then
                    MessageBox.Show("No se puedo cargar la imagen! Intentelo de nuevo ", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' InitialDirectory is always empty at the check, so the dialog opens on the Desktop. The
    ''' dialog result is not read: a cancel leaves FileName empty, FileExists fails, and the method
    ''' exits.
    ''' </summary>
    Sub SeleccionarImagen()

        Dim InitialDirectory As String = ""
        Dim fileName As String = ""
        Dim stream As System.IO.FileStream
        Dim dlgArchivo As OpenFileDialog
        Dim Bytes As String
        Dim Tamaño As String = "0"

        If InitialDirectory = "" Then
            InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        End If

        dlgArchivo = New OpenFileDialog()
        dlgArchivo.AddExtension = True
        dlgArchivo.AutoUpgradeEnabled = True
        dlgArchivo.CheckFileExists = True
        dlgArchivo.CheckPathExists = True
        dlgArchivo.DefaultExt = "jpg"
        dlgArchivo.DereferenceLinks = True
        dlgArchivo.Filter = "Todos |*.*|Bitmap (*.bmp)|*.bmp|JPG (*.jpg*)|*.jpg*|PNG (*.png*)|*.png*|GIF (*.gif*)|*.gif*"
        dlgArchivo.InitialDirectory = InitialDirectory
        dlgArchivo.Multiselect = False
        dlgArchivo.ShowDialog()

        'Comprobar que el archivo existe
        If FileIO.FileSystem.FileExists(dlgArchivo.FileName) = False Then
            Exit Sub
        End If

        ' Holds the file's extension, not its name; files without an extension are rejected.
        fileName = System.IO.Path.GetExtension(dlgArchivo.FileName)

        If fileName = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("El archivo seleccinado no tiene una extensión válida", "Error de selección", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        stream = New System.IO.FileStream(dlgArchivo.FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)

        Try
            ' An image from FromStream needs its stream open, so the resize below runs inside the
            ' Try, drawing a new bitmap before Finally closes the file.
            Me.pbxImagen.Image = System.Drawing.Image.FromStream(stream)

            Bytes = "Bytes"
            Tamaño = "0"
            ' The size shown is the file's length on disk, not the size of the resized image that
            ' ProcesarImagen later stores.
            Tamaño = CSistema.CalculaTamaño(stream.Length, Bytes)
            lblBytes.Text = CSistema.FormatoNumero(Tamaño, True, 2) + " " + Bytes

            'Redimencionar la imagen
            pbxImagen.Image = ResizeImage(pbxImagen.Image, New Size(150, 120))
        Finally
            stream.Close()
        End Try

    End Sub

    ''' <summary>
    ''' With preserveAspectRatio, both sides are scaled by the smaller ratio. For example, 600x400
    ''' into 150x120 gives ratios of 0.25 and 0.3; 0.25 is used, which gives 150x100. The Single
    ''' results are converted to Integer with VB rounding. The caller receives a new Bitmap, and the
    ''' source image is not disposed here.
    ''' </summary>
    Shared Function ResizeImage(image As Image, size As Size, Optional preserveAspectRatio As Boolean = True) As Image

        Dim newWidth As Integer
        Dim newHeight As Integer

        If preserveAspectRatio Then
            Dim originalWidth = image.Width
            Dim originalHeight = image.Height
            Dim percentWidth = size.Width / CSng(originalWidth)
            Dim percentHeight = size.Height / CSng(originalHeight)

            ' Choosing the smaller ratio keeps both sides within the target size; without
            ' preservation, the image is stretched to exactly that size.
            Dim percent = If(percentHeight < percentWidth, percentHeight, percentWidth)

            newWidth = originalWidth * percent
            newHeight = originalHeight * percent
        Else
            newWidth = size.Width
            newHeight = size.Height
        End If

        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle = Graphics.FromImage(newImage)
            graphicsHandle.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function

    ''' <summary>
    ''' Takes whatever frmWebCam.Imagen holds after the dialog closes, without resizing it or
    ''' updating lblBytes.
    ''' </summary>
    Sub CapturarImagen()

        Dim frmWebCam As New frmWebCam

        frmWebCam.ShowDialog()
        Me.pbxImagen.Image = frmWebCam.Imagen

    End Sub

    Private Function getThumbnailImageAbort() As Boolean
        Return True
    End Function

    Sub AdministrarClasificacion1()


    End Sub

    ''' <summary>
    ''' Everything is initialised on Load, so the caller must set Nuevo, IDMascota and IDCliente
    ''' before showing the form.
    ''' </summary>
    Private Sub frmMascota_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Funciones 
        Inicializar()

    End Sub

    Private Sub cbxRaza_KeyUp(sender As Object, e As KeyEventArgs) Handles cbxRaza.KeyUp

        If e.KeyCode = Windows.Forms.Keys.F2 Then
            AdministrarClasificacion1()
        End If

    End Sub

    Private Sub lklRaza_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklRaza.OpenLink
        AdministrarClasificacion1()
    End Sub

    Private Sub btnCargarImagen_Click(sender As Object, e As EventArgs) Handles btnCargarImagen.Click
        SeleccionarImagen()
    End Sub

    Private Sub btnCapturar_Click(sender As Object, e As EventArgs) Handles btnCapturar.Click
        CapturarImagen()
    End Sub

    ''' <summary>
    ''' Uses the same Nuevo switch as F8 in frmMascota_KeyUp.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        'SERVICIO
        If Nuevo = True Then
            'INSERTAR
            Procesar(CSistema.NUMOperacionesABM.INS)
        Else
            'ACTUALIZAR
            Procesar(CSistema.NUMOperacionesABM.UPD)
            Exit Sub
        End If

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click

        Me.Close()

    End Sub

    Private Sub frmMascota_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        ' Enter is ignored, F8 saves, and Escape closes without saving, which leaves Editado
        ' False.
        Select Case e.KeyCode
            Case Keys.Enter
                Exit Sub
            Case Keys.F8
                If Nuevo = True Then
                    'INSERTAR
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    'ACTUALIZAR
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Clears only the preview; lblBytes keeps its old text, and ProcesarImagen then has nothing to
    ''' store.
    ''' </summary>
    Private Sub btnEliminarImagen_Click(sender As Object, e As EventArgs) Handles btnEliminarImagen.Click
        pbxImagen.Image = Nothing
    End Sub

    Private Sub bntQuitarRaza_Click(sender As Object, e As EventArgs) Handles bntQuitarRaza.Click
        cbxRaza.EditValue = Nothing
    End Sub

    Private Sub btnQuitarCliente_Click(sender As Object, e As EventArgs) Handles btnQuitarCliente.Click
        cbxCliente.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' "Cliente:" registers a new customer, who joins the list and is selected; a pet opened for a
    ''' given customer keeps that one.
    ''' </summary>
    Private Sub lklCliente_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklCliente.OpenLink

        ' A customer locked through IDCliente cannot be replaced by a newly created one.
        If cbxCliente.Properties.ReadOnly = True Then
            Exit Sub
        End If

        Dim frm As New frmCliente
        frm.Nuevo = True
        ' frmCliente's Editado and IDCliente are read as soon as this call returns; a cancelled
        ' customer form leaves the list unchanged.
        FGMostrarFormulario(Me, frm, "Cliente", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Editado = False Then
            Exit Sub
        End If

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad}}
        ' The list is reloaded with a parameterized query so that the new customer is present
        ' before it is selected below.
        cbxCliente.Properties.DataSource = CSistema.ExecuteToDataTable("Select ID, RazonSocial, RUC From VCliente Where IDEntidad=@IDEntidad Order By 2", param)
        cbxCliente.EditValue = frm.IDCliente

    End Sub

    Private Sub chkFallecido_CheckedChanged(sender As Object, e As EventArgs) Handles chkFallecido.CheckedChanged
        ' The death-date editor is usable only while Fallecido is checked, which matches Procesar
        ' sending the date only in that case.
        txtFechaFallecido.Enabled = chkFallecido.EditValue
    End Sub

    Private Sub txtNacimiento_EditValueChanged(sender As Object, e As EventArgs) Handles txtNacimiento.EditValueChanged

        If IsDate(txtNacimiento.EditValue) = True Then
            ' The age is computed by the database function dbo.FEdad from the database-formatted
            ' date, with one query per change; a value that is not a date clears the age field.
            txtAños.EditValue = CSistema.ExecuteScalar("Select dbo.FEdad('" & CSistema.FormatoFechaBaseDatos(txtNacimiento.EditValue) & "')", "", 10, True, True)
        Else
            txtAños.EditValue = ""
        End If

    End Sub

End Class
