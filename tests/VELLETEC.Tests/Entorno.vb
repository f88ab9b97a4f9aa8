Imports System.Data.SqlClient

''' <summary>
''' Lo que una licencia concedida deja establecido (la conexion al servidor de la base de datos y la
''' entidad 1 de los datos de demostracion, con esta terminal registrada), y un registro de los
''' mensajes que el programa muestra, que se cierran solos para que las pruebas no queden esperando.
''' </summary>
Public Module Entorno

    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>Lo que se contesta a las preguntas (Yes/No); None las cierra sin respuesta (Cancel).</summary>
    Public Respuesta As DialogResult
    ''' <summary>Tipos de formulario que, abiertos como dialogo, quedan en Mensajes y se cierran solos
    ''' o pasan por la accion dada (que debe cerrarlos).</summary>
    Public ReadOnly Dialogos As New Dictionary(Of String, Action(Of Form))
    <ThreadStatic> Private Vigia As Timer
    Private ReadOnly Atendidos As New List(Of Form)

    Public Sub Preparar()
        vgNombreServidor = "127.0.0.1,1433"
        vgNombreBaseDatos = "VELLETEC"
        vgCadenaConexion = "Data Source=127.0.0.1,1433;Initial Catalog=VELLETEC;User Id=sa;Password=x;Connection Timeout=10"
        vgIDEntidad = 1
        Dim Entidad = New CSistema().ExecuteToDataTable("Select RazonSocial, RUC, NombreFantasia, Direccion, Telefono From VEntidad Where IDEntidad=1").Rows(0)
        vgLicenciaOtorgadoRazonSocial = Entidad("RazonSocial").ToString
        vgLicenciaOtorgadoRUC = Entidad("RUC").ToString
        vgLicenciaOtorgadoNombreFantasia = Entidad("NombreFantasia").ToString
        vgLicenciaOtorgadoDireccion = Entidad("Direccion").ToString
        vgLicenciaOtorgadoTelefono = Entidad("Telefono").ToString
        Ejecutar("Update Terminal Set CodigoActivacion=@Codigo Where IDEntidad=1 And ID=1", New SqlParameter("@Codigo", New CInfoHardware().CODIGO))
        Mensajes.Clear()
        Respuesta = DialogResult.None
        Dialogos.Clear()
        If Vigia Is Nothing Then
            Vigia = New Timer With {.Interval = 200}
            AddHandler Vigia.Tick, AddressOf CerrarMensajes
            Vigia.Start()
        End If
    End Sub

    ''' <summary>Entra como admin por frmLogin, como el programa, y deja abierto frmPrincipal.</summary>
    Public Function IniciarSesion() As frmPrincipal
        Dim frm As New frmLogin
        frm.Show()
        frm.txtUsuario.EditValue = "admin"
        frm.txtContraseña.EditValue = "12345"
        frm.Login()
        Return Application.OpenForms.OfType(Of frmPrincipal).Single
    End Function

    Public Sub Ejecutar(SQL As String, ParamArray Parametros() As SqlParameter)
        Using cn As New SqlConnection(vgCadenaConexion), cmd As New SqlCommand(SQL, cn)
            cmd.Parameters.AddRange(Parametros)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Valor(SQL As String, ParamArray Parametros() As SqlParameter) As Object
        Using cn As New SqlConnection(vgCadenaConexion), cmd As New SqlCommand(SQL, cn)
            cmd.Parameters.AddRange(Parametros)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>La unica fila de la grilla cuyo campo tiene ese dato (las celdas vacias no cuentan).</summary>
    Public Function BuscarFila(Grilla As DevExpress.XtraGrid.Views.Base.ColumnView, Campo As String, Dato As Object) As Integer
        Return Enumerable.Range(0, Grilla.RowCount).Single(Function(i) Not IsDBNull(Grilla.GetRowCellValue(i, Campo)) AndAlso Grilla.GetRowCellValue(i, Campo) = Dato)
    End Function

    ''' <summary>Pulsa el boton de ese titulo de un panel de botones (WindowsUIButtonPanel).</summary>
    Public Sub Pulsar(Panel As Object, Titulo As String)
        Panel.GetType.GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Panel, {New DevExpress.XtraBars.Docking2010.ButtonEventArgs(Panel.Buttons(Titulo))})
    End Sub

    ''' <summary>Toca un mosaico de un TileControl: su ItemClick y luego el del control.</summary>
    Public Sub Tocar(Mosaicos As DevExpress.XtraEditors.TileControl, Titulo As String)
        Dim Item = Mosaicos.Groups.Cast(Of DevExpress.XtraEditors.TileGroup).SelectMany(Function(g) g.Items.Cast(Of DevExpress.XtraEditors.TileItem)).First(Function(i) i.Text = Titulo)
        Dim e As New DevExpress.XtraEditors.TileItemEventArgs(Item)
        Const Flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(DevExpress.XtraEditors.TileItem).GetMethod("OnItemClick", Flags).Invoke(Item, {e})
        GetType(DevExpress.XtraEditors.TileControl).GetMethod("OnItemClick", Flags).Invoke(Mosaicos, {e})
    End Sub

    ''' <summary>Accion para el dialogo de archivos (Abrir o Guardar, "DialogForm" en Mono): escribe la ruta y acepta.</summary>
    Public Function Archivo(Ruta As String) As Action(Of Form)
        Return Sub(f)
                   Const Flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   Dim Dialogo = f.GetType.GetField("owner", Flags).GetValue(f)
                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(Dialogo), ComboBox).Text = Ruta
                   DirectCast(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(Dialogo), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Accion para el dialogo de impresion o de carpeta ("DialogForm" en Mono): elige la carpeta, si se da, y acepta.</summary>
    Public Function Aceptar(Optional Carpeta As String = "") As Action(Of Form)
        Return Sub(f)
                   Dim Dialogo = TryCast(f.GetType.GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), FolderBrowserDialog)
                   If Dialogo IsNot Nothing Then Dialogo.SelectedPath = Carpeta
                   DirectCast(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Deja la tecla (Keys.ControlKey, ShiftKey o Menu) pulsada o suelta para Control.ModifierKeys: el estado
    ''' del teclado de X11 en Mono, el que ponen las teclas que llegan del servidor X.</summary>
    Public Sub Tecla(Tecla As Keys, Pulsada As Boolean)
        Const Flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance
        Dim Teclado = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", Flags).GetValue(Nothing)
        DirectCast(Teclado.GetType.GetField("key_state_table", Flags).GetValue(Teclado), Byte())(Tecla) = If(Pulsada, &H80, 0)
    End Sub

    ''' <summary>Suelta la tecla en el control (su KeyUp), como al teclearla alli.</summary>
    Public Sub Soltar(Control As Control, Tecla As Keys)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Control, {New KeyEventArgs(Tecla)})
    End Sub

    Public Sub CerrarFormularios()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            frm.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Su Load termino (mientras muestra un mensaje, el dialogo ya es modal pero aun no esta cargado).</summary>
    Private Function Cargado(frm As Form) As Boolean
        Return GetType(Form).GetField("is_loaded", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function

    Private Sub CerrarMensajes(sender As Object, e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            If frm.GetType.Name = "MessageBoxForm" Then
                Dim Texto = frm.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(frm.Text & ": " & CStr(Texto?.GetValue(frm)))
                If Respuesta = DialogResult.None Then frm.Close() Else frm.DialogResult = Respuesta
            ElseIf frm.Modal AndAlso Dialogos.ContainsKey(frm.GetType.Name) AndAlso Not Atendidos.Contains(frm) AndAlso Cargado(frm) Then
                Atendidos.Add(frm)
                Mensajes.Add("Abierto: " & frm.GetType.Name)
                ' Fuera del Tick, para que los mensajes que abra la accion tambien se cierren.
                Dim Accion = If(Dialogos(frm.GetType.Name), Sub(f As Form) f.Close())
                frm.BeginInvoke(Accion, frm)
            End If
        Next
    End Sub

End Module
