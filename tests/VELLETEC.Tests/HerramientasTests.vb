' Drives general program tools end to end through the real forms and classes: the product
' notifications, the update check against a local HTTP listener, the monthly error log, the main
' menu clock, timed notices, ping, loading from a second database, the data reader, JSON to
' DataSet conversion and grid export to Word. Each test arranges its data, triggers the behaviour
' through a form, button or class call, and then checks the visible values, the files left on disk
' and the recorded Mensajes. Dialog handlers go into AlAbrir or Dialogos before the action that
' opens the dialog. Rows a test inserts are removed in a Finally block.
Imports System.Data.SqlClient

Public Class HerramientasTests
    Implements IDisposable

    Public Sub New()
        Preparar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
    End Sub

    ''' <summary>
    ''' Polls Hasta while pumping the message loop, so form timers and events can still run on this
    ''' thread. It sleeps 20 ms between checks, which gives about 250 checks with the default 5
    ''' seconds. It returns quietly on timeout, so the caller's assertion is what reports the
    ''' failure.
    ''' </summary>
    Private Sub Esperar(Hasta As Func(Of Boolean), Optional Segundos As Integer = 5)
        Dim Limite = Now.AddSeconds(Segundos)
        Do Until Hasta() OrElse Now > Limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    'Los productos sin existencia se notifican (NOTIFICACIONES del menu principal)
    <Fact>
    Public Sub NotificacionesListanLosProductosSinExistencia()
        ' Picks the ID just above the highest product of entity 1, so the insert does not collide
        ' with an existing product.
        Dim ID As Integer = Valor("Select Max(ID)+1 From Producto Where IDEntidad=1")
        ' The random 8-character suffix makes the description unique, so BuscarFila finds only the
        ' row inserted here.
        Dim Descripcion = "SIN STOCK " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Ejecutar("Insert Into Producto(IDEntidad, ID, Referencia, Descripcion, ControlarExistencia) Values(1, @ID, @ID, @D, 1)", New SqlParameter("@ID", ID), New SqlParameter("@D", Descripcion))
        ' Stock of 0 in deposit 1, together with ControlarExistencia=1, is what makes this product
        ' a "no stock" case.
        Ejecutar("Insert Into ExistenciaDeposito(IDEntidad, IDDeposito, IDProducto, Existencia) Values(1, 1, @ID, 0)", New SqlParameter("@ID", ID))
        Try
            Dim Notificacion As Object = Nothing
            ' Registered before the button click so the handler runs when the click opens the
            ' form. It reads the row's value and closes the form, and the assertion checks the
            ' value after the click.
            AlAbrir("frmNotificaciones", Sub(f)
                                             Dim frm = DirectCast(f, frmNotificaciones)
                                             Notificacion = frm.dgv.GetRowCellValue(BuscarFila(frm.dgv, "Producto", Descripcion), "Notificacion")
                                             frm.btnCerrar.PerformClick()
                                         End Sub)
            IniciarSesion().btnNotificaciones.PerformClick()
            Assert.Equal("SIN EXISTENCIA", Notificacion)
        Finally
            ' Deletes the stock row before the product it points to. It runs even when the
            ' assertion fails, so no test product stays behind.
            Ejecutar("Delete From ExistenciaDeposito Where IDEntidad=1 And IDProducto=@ID", New SqlParameter("@ID", ID))
            Ejecutar("Delete From Producto Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID))
        End Try
    End Sub

    'Sin camino en la interfaz: la version publicada se compara con la del programa
    <Fact>
    Public Sub ActualizacionSoloSeOfreceConVersionMayor()
        ' A local HttpListener on a random port from 20000 to 29999 stands in for the update
        ' server.
        Dim Servidor As New Net.HttpListener
        Dim Puerto = New Random().Next(20000, 30000)
        Servidor.Prefixes.Add("http://127.0.0.1:" & Puerto & "/")
        Servidor.Start()
        Dim Publicada = "1.0.0.0"
        ' Answers exactly one request with "version|VELLETEC.zip". It reads Publicada when the
        ' request arrives, so changing that variable changes the next reply.
        Dim Atender = Sub()
                          Dim Contexto = Servidor.GetContext()
                          Dim Datos = Text.Encoding.ASCII.GetBytes(Publicada & "|VELLETEC.zip")
                          Contexto.Response.OutputStream.Write(Datos, 0, Datos.Length)
                          Contexto.Response.Close()
                      End Sub
        Try
            Dim Linea As String = ""
            ' Each call to esActualizar makes one request, and Atender serves only one, so it is
            ' queued again before every check.
            Threading.Tasks.Task.Run(Atender)
            Assert.False(AutoUpdate.esActualizar(Linea, "http://127.0.0.1:" & Puerto, "", "", "1.0.0.0", True, True))
            Assert.Contains("última versión", Assert.Single(Mensajes))

            Publicada = "1.0.0.1"
            Respuesta = DialogResult.No
            Threading.Tasks.Task.Run(Atender)
            Assert.False(AutoUpdate.esActualizar(Linea, "http://127.0.0.1:" & Puerto, "", "", "1.0.0.0", True, True))
            Assert.Contains("nueva versión", Mensajes(1))

            ' 1.2 es mayor que 1.1.10 aunque sin los puntos (120 contra 1110) no lo parezca
            Publicada = "1.2.0"
            Threading.Tasks.Task.Run(Atender)
            Assert.False(AutoUpdate.esActualizar(Linea, "http://127.0.0.1:" & Puerto, "", "", "1.1.10", True, True))
            Assert.Contains("nueva versión", Mensajes(2))
        Finally
            ' Stops the listener and frees the port even when an assertion fails.
            Servidor.Stop()
        End Try
    End Sub

    'Una consulta que falla queda en el registro de errores del mes
    <Fact>
    Public Sub ErrorDeConsultaQuedaEnElRegistroDelMes()
        ' A failing query makes ExecuteToDataTable return Nothing instead of throwing; the failure
        ' goes to the log and to a message.
        Assert.Null(New CSistema().ExecuteToDataTable("Select * From TablaQueNoExiste Where IDEntidad=1"))
        Dim CError As New CError
        ' The log path is PathLog, DirectoryLog and FileName joined with no separator, so those
        ' values must already end correctly.
        Dim Registro = IO.File.ReadAllText(CError.PathLog & CError.DirectoryLog & CError.FileName)
        Assert.Contains("TablaQueNoExiste", Registro)
        Assert.Contains("Funcion: ExecuteToDataTable", Registro)
        Assert.StartsWith("Error:", Assert.Single(Mensajes))
    End Sub

    'El reloj del menu principal
    <Fact>
    Public Sub RelojDelPrincipalMuestraFechaYHora()
        Dim frm = IniciarSesion()
        Dim Hoy = Now
        ' Waits until the clock has filled in the date label, which happens once it ends with the
        ' current year.
        Esperar(Function() frm.lblFecha.Text.EndsWith(Hoy.Year.ToString))
        ' Expected format is a two-digit day, month name and year; for example day 5 gives "05 - "
        ' followed by MesLetra of the month and the year.
        Assert.Equal(Hoy.Day.ToString("00") & " - " & New CSistema().MesLetra(Hoy.Month) & " - " & Hoy.Year, frm.lblFecha.Text)
        ' lblHora holds only the two-digit hour.
        Assert.Equal(Hoy.Hour.ToString("00"), frm.lblHora.Text)
    End Sub

    'El aviso de guardado y el dialogo de espera se cierran solos; Aceptar lo confirma
    <Fact>
    Public Sub AvisosSeCierranSolosYLaEsperaSeConfirmaConAceptar()
        Dim Inicio = Now
        FGMensajeGuardado("Registro guardado", "Actualizado")
        ' FGMensajeGuardado blocks until its notice closes by itself, which must take between 1.5
        ' and 5 seconds.
        Assert.InRange((Now - Inicio).TotalSeconds, 1.5, 5)

        Dim Espera As New frmDialogoEspera With {.Mensaje = "Espere", .TiempoEspera = 1}
        Espera.Show()
        ' With TiempoEspera = 1 the dialog closes itself, and Procesado stays False because nobody
        ' confirmed.
        Esperar(Function() Espera.IsDisposed)
        Assert.True(Espera.IsDisposed)
        Assert.False(Espera.Procesado)

        ' A 30-second timeout leaves time to press Aceptar first, which sets Procesado.
        Espera = New frmDialogoEspera With {.Mensaje = "Espere", .TiempoEspera = 30}
        Espera.Show()
        Pulsar(Espera.btnBotones, "Aceptar")
        Assert.True(Espera.Procesado)
    End Sub

    'El ping a este equipo responde; sin servidor no se envia
    <Fact>
    Public Sub PingAEsteEquipoRespondeYSinServidorNoSeEnvia()
        Dim Ping As New CPing With {.Servidor = "127.0.0.1"}
        Dim Respondio = False
        ' PingCompleted fires asynchronously, so the flag is polled with Esperar before reading
        ' RoundtripTime.
        AddHandler Ping.PingCompleted, Sub() Respondio = True
        Ping.Consultar()
        Esperar(Function() Respondio)
        Assert.InRange(Ping.RoundtripTime, 0, 1000)

        Dim SinServidor As New CPing
        SinServidor.Consultar()
        ' Without Servidor no ping is sent, and RoundtripTime holds 9999.
        Assert.Equal(9999, SinServidor.RoundtripTime)
    End Sub

    'Una lista o un combo cargados del padron Producto no cambian la base de las consultas siguientes
    <Fact>
    Public Sub CargarDeOtraBaseNoCambiaLaBaseDelPrograma()
        Dim Principal = vgCadenaConexion
        ' Connection string to the Producto catalog on the local server, passed explicitly to each
        ' load.
        Dim Padron = "Data Source=127.0.0.1,1433;Initial Catalog=Producto;User Id=sa;Password=x"
        Dim CSistema As New CSistema
        Dim Lista As New ListView
        CSistema.SqlToLv(Lista, "Select CodigoBarra, Descripcion From Producto", Padron)
        Assert.NotEmpty(Lista.Items)
        ' Loading through an explicit connection string must leave the program's vgCadenaConexion
        ' as it was.
        Assert.Equal(Principal, vgCadenaConexion)
        Dim Combo As New DevExpress.XtraEditors.LookUpEdit
        CSistema.SqlToComboBox(Combo, "Select CodigoBarra, Descripcion From Producto", Padron)
        Assert.NotEmpty(DirectCast(Combo.Properties.DataSource, DataTable).Rows)
        Assert.Equal(Principal, vgCadenaConexion)
        ' A query with no explicit connection must still reach the main database, where VEntidad
        ' has entity 1.
        Assert.Equal(1, CSistema.ExecuteToDataTable("Select RazonSocial From VEntidad Where IDEntidad=1").Rows.Count)
    End Sub

    'ExecuteReader devuelve las filas de la consulta, abiertas hasta cerrar el lector
    <Fact>
    Public Sub ExecuteReaderDevuelveLasFilasDeLaConsulta()
        ' The reader stays open until Using disposes it at End Using, so the row is read inside
        ' the block.
        Using Lector = New CSistema().ExecuteReader("Select RazonSocial From VEntidad Where IDEntidad=1")
            Assert.NotNull(Lector)
            Assert.True(Lector.Read())
            Assert.Equal(Valor("Select RazonSocial From VEntidad Where IDEntidad=1"), Lector(0))
        End Using
        ' No message means ExecuteReader reported no error.
        Assert.Empty(Mensajes)
    End Sub

    'Un JSON con el mismo objeto y la misma lista bajo dos padres se convierte en sus tablas, no en la tabla Error
    <Fact>
    Public Sub JsonConObjetosDelMismoNombreDaSusTablas()
        ' Both "cliente" and "emisor" hold a "direccion" object and a "telefonos" list. The
        ' converter must merge each name into one table rather than produce the Error table.
        Dim ds = CJsonToDataSetConverter.ConvertJsonToDataSet("{""cliente"":{""direccion"":{""ciudad"":""ASUNCION""},""telefonos"":[""1""]},""emisor"":{""direccion"":{""ciudad"":""LUQUE""},""telefonos"":[""2""]}}")
        Assert.False(ds.Tables.Contains("Error"))
        Assert.Equal({"ASUNCION", "LUQUE"}, ds.Tables("direccion").Rows.Cast(Of DataRow).Select(Function(r) r("ciudad").ToString))
        ' List items that are plain values land in a column named Value, one row per item, in
        ' document order.
        Assert.Equal({"1", "2"}, ds.Tables("telefonos").Rows.Cast(Of DataRow).Select(Function(r) r("Value").ToString))
    End Sub

    'La lista de clientes exportada con WORD queda en un documento de Word (RTF), no en texto plano
    <Fact>
    Public Sub ExportarConWordGuardaUnDocumentoDeWord()
        Dim Ruta = IO.Path.Combine(IO.Path.GetTempPath, "Clientes" & Guid.NewGuid.ToString("N") & ".rtf")
        ' Dialogos is keyed by form name: the export dialog chooses Word and the file dialog is
        ' answered with Ruta.
        Dialogos("frmExportarGrid") = Sub(f) DirectCast(f, frmExportarGrid).btnWord.PerformClick()
        Dialogos("DialogForm") = Archivo(Ruta)
        IniciarSesion()
        Dim frm As New frmClienteSeleccionar With {.Administrador = True}
        frm.Show()
        frm.Busqueda()
        ' The grid is exported once through the form's Exportar button and once through
        ' CReporte.ExportarGridView.
        Pulsar(frm.btnBotones, "Exportar")
        ' ChangeExtension replaces ".rtf", so "Clientes<guid>.rtf" becomes "Clientes<guid>.2.rtf"
        ' for the second export.
        Dim Ruta2 = IO.Path.ChangeExtension(Ruta, ".2.rtf")
        ' Swaps the file dialog answer so the second export does not overwrite the first file.
        Dialogos("DialogForm") = Archivo(Ruta2)
        Call New CReporte().ExportarGridView(frm.GridControl1)
        Try
            ' RTF documents start with "{\rtf1"; plain text would not.
            Assert.StartsWith("{\rtf1", IO.File.ReadAllText(Ruta))
            Assert.StartsWith("{\rtf1", IO.File.ReadAllText(Ruta2))
            Assert.Contains("Listado Exportado!", Mensajes.Last)
        Finally
            IO.File.Delete(Ruta)
            IO.File.Delete(Ruta2)
        End Try
    End Sub

End Class
