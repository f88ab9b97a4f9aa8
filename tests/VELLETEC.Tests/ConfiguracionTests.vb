' Drives the settings screens through their forms as a user would and checks what each save leaves
' in the database, the INI file and the globals. The constructor records every value the tests may
' change: ticket phone, low-resolution flag, logo, trade name, system currency, the entity's
' collection platforms and four INI keys. Dispose writes them all back after each test, since
' xUnit builds a new instance per test and disposes it afterwards. Pestaña and Enlace take the
' place of the user's clicks on tab pages and links. Dialogs that open during a test get the
' actions registered for them in Dialogos under the form's name.
Imports System.Data.SqlClient

Public Class ConfiguracionTests
    Implements IDisposable

    Dim CArchivoInicio As New CArchivoInicio
    ReadOnly Telefono, Fantasia, Resolucion, Logo As Object
    ''' <summary>
    ''' Read when the instance is built, before the test runs, so Dispose can put the global
    ''' currency back after the currency test changes it.
    ''' </summary>
    ReadOnly Moneda As Integer = vgLicenciaMonedaSistema
    ReadOnly Plataformas As New List(Of Integer)
    ''' <summary>
    ''' Keyed by the very arrays held in Claves. Arrays compare by reference, so a lookup only works
    ''' with those same instances, which is why Dispose walks Ini.Keys instead of building new keys.
    ''' </summary>
    ReadOnly Ini As New Dictionary(Of String(), String)

    ''' <summary>Las claves del INI que estas pruebas cambian; Nothing si no estaba.</summary>
    ReadOnly Claves = {({"IMPRESORAS", "TICKET FORMATO"}), ({"IMPRESORAS", "TICKET"}), ({"FORMATO IMPRESION", "SELECCIONADO"}), ({"APARIENCIA", "SKIN"})}

    Public Sub New()
        Preparar()
        IniciarSesion()
        ' Only entity 1, branch 1 is captured, the same row the tests check after saving.
        Telefono = Valor("Select TelefonoTicket From ConfiguracionesTPV Where IDEntidad=1 And IDSucursal=1")
        Resolucion = CInt(Valor("Select HabilitarResolucionBaja From ConfiguracionesTPV Where IDEntidad=1 And IDSucursal=1"))
        Logo = Valor("Select Logo From ConfiguracionesTPV Where IDEntidad=1 And IDSucursal=1")
        Fantasia = Valor("Select NombreFantasia From Entidad Where IDEntidad=1")
        ' Every platform linked to entity 1 is recorded so Dispose can rebuild the exact set after
        ' the platform test toggles one.
        Dim dt = New CSistema().ExecuteToDataTable("Select IDPlataformaCobranza From PlataformaCobranzaEntidad Where IDEntidad=1")
        Plataformas.AddRange(dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        For Each Clave As String() In Claves
            ' vbNullChar is the default, so a missing key can be told apart from one that exists
            ' but is empty; a missing key is kept as Nothing.
            Dim v = CArchivoInicio.IniGet(VGArchivoINI, Clave(0), Clave(1), vbNullChar)
            Ini(Clave) = If(v = vbNullChar, Nothing, v)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        vgLicenciaMonedaSistema = Moneda
        ' The logo parameter gets an explicit VarBinary type so a DBNull logo restores as a binary
        ' null. An untyped null parameter would be sent as text, which a binary column does not
        ' accept implicitly.
        Ejecutar("Update ConfiguracionesTPV Set HabilitarResolucionBaja=@R, TelefonoTicket=@T, Logo=@L Where IDEntidad=1 And IDSucursal=1",
                 New SqlParameter("@R", Resolucion), New SqlParameter("@T", Telefono), New SqlParameter("@L", SqlDbType.VarBinary) With {.Value = Logo})
        ' The cached global settings row is reloaded after the restore; the save test changes it
        ' in memory too, so restoring only the table would leave later code reading the test's
        ' values.
        vgConfiguracionesTPV = New CSistema().ExecuteToDataTable("Select * From VConfiguracionesTPV Where IDEntidad=1 And IDSucursal=" & vgIDSucursal).Rows(0)
        Ejecutar("Update Entidad Set NombreFantasia=@F Where IDEntidad=1", New SqlParameter("@F", Fantasia))
        ' Delete then reinsert rebuilds the recorded set whatever the test switched on or off. For
        ' example, recorded {2, 5} with 5 switched off comes back as 2 and 5.
        Ejecutar("Delete From PlataformaCobranzaEntidad Where IDEntidad=1")
        For Each ID In Plataformas
            Ejecutar("Insert Into PlataformaCobranzaEntidad(IDEntidad, IDPlataformaCobranza) Values(1, @ID)", New SqlParameter("@ID", ID))
        Next
        ' Every captured key is written back, including Nothing for keys that were absent before
        ' the test.
        For Each Clave In Ini.Keys
            CArchivoInicio.IniWrite(VGArchivoINI, Clave(0), Clave(1), Ini(Clave))
        Next
    End Sub

    ''' <summary>
    ''' Each call opens a fresh, non-modal settings form that loads the currently saved values;
    ''' tests use a second call to prove a save persisted.
    ''' </summary>
    Private Function Configuracion() As frmConfiguracion
        Dim frm As New frmConfiguracion
        frm.Show()
        Return frm
    End Function

    ''' <summary>Abre la pestaña donde esta el control, como el usuario antes de usarlo.</summary>
    Private Sub Pestaña(Control As Control)
        ' Climbs the Parent chain from the control to its tab page. The control must lie inside an
        ' XtraTabPage, otherwise the climb runs out at Nothing and throws.
        Dim Pagina = Control
        Do Until TypeOf Pagina Is DevExpress.XtraTab.XtraTabPage
            Pagina = Pagina.Parent
        Loop
        ' The page's parent is the tab control; selecting the page makes it the visible one before
        ' the test clicks a control on it.
        DirectCast(Pagina.Parent, DevExpress.XtraTab.XtraTabControl).SelectedTabPage = Pagina
    End Sub

    Private Sub Enlace(Enlace As DevExpress.XtraEditors.HyperLinkEdit)
        ' OnOpenLink is a non-public instance method, hence the reflection flags. Invoking it
        ' raises the link's open event, with an empty link in the arguments, as a user's click
        ' would.
        Enlace.GetType.GetMethod("OnOpenLink", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Enlace, {New DevExpress.XtraEditors.Controls.OpenLinkEventArgs("")})
    End Sub

    <Fact>
    Public Sub OpcionesAbreHerramientasYCadaMosaicoSuPantalla()
        ' Each expected screen is registered with Dialogos before it can open; the assertion below
        ' reads the "Abierto" messages recorded for them.
        For Each Nombre In {"frmHerramientas", "frmConfiguracion", "frmImpresion", "frmImportarProducto", "frmCodigoBarraGrid", "frmCodigoBarrasImpresionMultiple"}
            Dialogos.Add(Nombre, Nothing)
        Next
        ' Single throws unless exactly one main form is open.
        Application.OpenForms.OfType(Of frmPrincipal).Single.btnConfiguracion.PerformClick()
        Dim frm As New frmHerramientas
        frm.Show()
        ' Tiles are tapped by title in the same order as the expected screens that follow
        ' frmHerramientas.
        For Each Titulo In {"Configuraciones", "ConfigurarImpresion", "Importar Productos", "Configurar Codigos de Barras", "Imprimir Codigo de Barras"}
            Tocar(frm.TileControl1, Titulo)
        Next
        ' Assert.Equal compares the sequences in order, and Distinct drops repeated reports of a
        ' screen, so each screen must first be reported in exactly this order.
        Assert.Equal({"Abierto: frmHerramientas", "Abierto: frmConfiguracion", "Abierto: frmImpresion", "Abierto: frmImportarProducto", "Abierto: frmCodigoBarraGrid", "Abierto: frmCodigoBarrasImpresionMultiple"},
                     Mensajes.Where(Function(m) m.StartsWith("Abierto")).Distinct)
    End Sub

    <Fact>
    Public Sub ConfiguracionGuardaLaSucursalYElArchivoIni()
        Dim frm = Configuracion()
        frm.chkHabilitarResolucionBaja.IsOn = True
        frm.txtTelefonoTicket.EditValue = "0981 000 111"
        ' Index 3 of the format combo is expected back in the INI as the text "3" and as the
        ' selected index of a freshly opened form.
        frm.cbxFormatoTicket.SelectedIndex = 3
        frm.btnGuardar.PerformClick()
        Assert.Equal("0981 000 111", Valor("Select TelefonoTicket From VConfiguracionesTPV Where IDEntidad=1 And IDSucursal=1"))
        ' The save must refresh the cached global settings row too, not only the table.
        Assert.True(CBool(vgConfiguracionesTPV("HabilitarResolucionBaja")))
        Assert.Equal("3", CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", ""))

        ' A second form, opened after the save, proves the switch and the format are read back
        ' from storage.
        Dim otra = Configuracion()
        Assert.True(otra.chkHabilitarResolucionBaja.IsOn)
        Assert.Equal(3, otra.cbxFormatoTicket.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ImpresoraDeTicketElegidaQuedaEnElIni()
        Dim Elegida As String = Nothing
        ' Runs when the printer chooser opens. It records the first printer in the grid, focuses
        ' that row and presses Aceptar, so Elegida stays Nothing if the chooser never opened.
        Dialogos.Add("frmSeleccionarImpresoras", Sub(f)
                                                     Dim dlg = DirectCast(f, frmSeleccionarImpresoras)
                                                     Elegida = dlg.dgv.GetRowCellValue(0, "Nombre")
                                                     dlg.dgv.FocusedRowHandle = 0
                                                     Pulsar(dlg.btnBotones, "Aceptar")
                                                 End Sub)
        Dim frm = Configuracion()
        ' The button sits on a tab page that has to be selected first.
        Pestaña(frm.btnSeleccionarImpTicket)
        frm.btnSeleccionarImpTicket.PerformClick()
        Assert.NotNull(Elegida)
        Assert.Equal(Elegida, frm.txtImpresoraTicket.EditValue)
        ' The choice must show in the text box and also be written to the INI under
        ' IMPRESORAS/TICKET.
        Assert.Equal(Elegida, CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", ""))
    End Sub

    <Fact>
    Public Sub LogoSeGuardaConLaSucursalYSeElimina()
        Dim Ruta = IO.Path.Combine(IO.Path.GetTempPath, "logo_prueba.png")
        ' A 20 by 10 image, whose width is twice its height, a ratio the saved logo must keep.
        Using Imagen As New Drawing.Bitmap(20, 10)
            Imagen.Save(Ruta, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The file chooser registered as DialogForm is answered with this PNG path.
        Dialogos.Add("DialogForm", Archivo(Ruta))
        Dim frm = Configuracion()
        Pestaña(frm.btnAbrirLogo)
        frm.btnAbrirLogo.PerformClick()
        frm.btnGuardar.PerformClick()
        ' A fresh form loads the stored logo; width 20 = 2 × height 10 checks its proportions
        ' survived the save.
        Dim Guardado = Configuracion().picLogo.Image
        Assert.Equal(2 * Guardado.Height, Guardado.Width)

        ' The first form is still open and is reused to delete the logo.
        Pestaña(frm.btnEliminarLogo)
        frm.btnEliminarLogo.PerformClick()
        frm.btnGuardar.PerformClick()
        ' After deleting and saving, the column holds a database null, not an empty image.
        Assert.IsType(Of DBNull)(Valor("Select Logo From ConfiguracionesTPV Where IDEntidad=1 And IDSucursal=1"))
    End Sub

    <Fact>
    Public Sub MonedaDelSistemaSeEligeTrasElEnlace()
        Dim frm = Configuracion()
        ' The currency combo starts disabled and only the link enables it; Dispose restores the
        ' global currency afterwards.
        Assert.False(frm.cbxMonedaSistema.Enabled)
        Enlace(frm.HyperLinkEdit2)
        Assert.True(frm.cbxMonedaSistema.Enabled)
        frm.cbxMonedaSistema.EditValue = 1
        frm.btnGuardar.PerformClick()
        Assert.Equal(1, vgLicenciaMonedaSistema)
    End Sub

    <Fact>
    Public Sub NombreDeFantasiaSeCambiaTrasElEnlace()
        Dim frm = Configuracion()
        ' The trade name is read-only until its link is followed.
        Assert.True(frm.txtNombreFantasia.Properties.ReadOnly)
        Enlace(frm.HyperLinkEdit1)
        Assert.False(frm.txtNombreFantasia.Properties.ReadOnly)
        frm.txtNombreFantasia.EditValue = "FANTASIA PRUEBA"
        frm.btnGuardar.PerformClick()
        ' Read through the VEntidad view; Dispose writes the recorded name back.
        Assert.Equal("FANTASIA PRUEBA", Valor("Select NombreFantasia From VEntidad Where IDEntidad=1"))
    End Sub

    <Fact>
    Public Sub PlataformasDeCobranzaElegidasQuedanParaLaEntidad()
        Dim ID As Integer = 0, Activa As Boolean
        ' Action for the platform window. It takes the first platform control inside the window's
        ' first child control, flips its switch, records the platform ID and the new state, and
        ' closes the window.
        Dialogos.Add("XtraForm", Sub(f)
                                     Dim ocx = f.Controls(0).Controls.OfType(Of ocxPlataformaCobranza).First
                                     ID = ocx.IDPlataformaCobranza
                                     Activa = Not ocx.chkActivo.IsOn
                                     ocx.chkActivo.IsOn = Activa
                                     f.Close()
                                 End Sub)
        Dim frm = Configuracion()
        ' The platforms link only shows once collection points are switched on.
        frm.chkBocaCobranza.IsOn = True
        Assert.True(frm.lklPLataformaCobranza.Visible)
        Enlace(frm.lklPLataformaCobranza)
        ' ID starts at 0, so a nonzero ID proves the window opened and the action ran.
        Assert.NotEqual(0, ID)
        ' No save button is pressed, so the toggle must already be stored. A platform switched on
        ' leaves one row (expected 1); one switched off leaves none (expected 0).
        Assert.Equal(If(Activa, 1, 0), CInt(Valor("Select Count(*) From PlataformaCobranzaEntidad Where IDEntidad=1 And IDPlataformaCobranza=@ID", New SqlParameter("@ID", ID))))
    End Sub

    <Fact>
    Public Sub FormatoDeTicketGenericoQuedaSeleccionadoEnElIni()
        Dim frm As New frmSeleccionarFormatoImpresion
        frm.Show()
        ' The generic format must write SELECCIONADO=1 and reset the ticket format to 0, and the
        ' form must dispose itself after saving.
        frm.rdbGeneric.Checked = True
        frm.btnGuardar.PerformClick()
        Assert.Equal("1", CArchivoInicio.IniGet(VGArchivoINI, "FORMATO IMPRESION", "SELECCIONADO", ""))
        Assert.Equal("0", CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", ""))
        Assert.True(frm.IsDisposed)
    End Sub

    'Sin impresora de tickets (SIN CONFIGURAR) no deja en el INI el formato que habia
    <Fact>
    Public Sub SinImpresoraDeTicketNoGuardaElFormatoAnterior()
        ' Both the INI and the global start at format 2, so a leftover 2 would show the old format
        ' was kept.
        CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
        vgImpresoraTicketFormato = 2
        Dim frm As New frmSeleccionarFormatoImpresion
        frm.Show()
        frm.rdbSinImpresora.Checked = True
        frm.btnGuardar.PerformClick()
        ' -1 is the value expected when no ticket printer is configured.
        Assert.Equal("-1", CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", ""))
    End Sub

    'Documento nuevo, un campo de cabecera y el documento eliminado
    <Fact>
    Public Sub FormularioDeImpresionNuevoRecibeCamposYSeElimina()
        ' Action for the new-document form: it fills the description and saves, so the document
        ' can be found by that description below.
        Dialogos.Add("frmImpresionNuevo", Sub(f)
                                              DirectCast(f, frmImpresionNuevo).txtDescripcion.EditValue = "FORMULARIO PRUEBA"
                                              DirectCast(f, frmImpresionNuevo).btnGuardar.PerformClick()
                                          End Sub)
        Dialogos.Add("frmImpresionAgregarCampo", Sub(f)
                                                     Dim dlg = DirectCast(f, frmImpresionAgregarCampo)
                                                     ' Focuses the first row whose name is Numero; First
                                                     ' throws if the field list has no such row.
                                                     dlg.dgv.FocusedRowHandle = Enumerable.Range(0, dlg.dgv.RowCount).First(Function(i) dlg.dgv.GetRowCellValue(i, "name") = "Numero")
                                                     dlg.btnAceptar.PerformClick()
                                                 End Sub)
        Dim frm As New frmImpresion
        frm.Show()
        frm.btnNuevo.PerformClick()
        Dim ID = Valor("Select IDFormularioImpresion From FormularioImpresion Where IDEntidad=1 And Descripcion='FORMULARIO PRUEBA'")
        Try
            Assert.NotNull(ID)
            frm.cbxDocumento.EditValue = CInt(ID)
            frm.btnAgregarCabecera.PerformClick()
            Assert.Equal("Numero", frm.dgvCabecera.GetRowCellValue(0, "Campo"))
            Assert.Equal(1, CInt(Valor("Select Count(*) From DetalleFormularioImpresion Where IDEntidad=1 And IDFormularioImpresion=@ID", New SqlParameter("@ID", ID))))

            ' Yes answers the delete confirmation.
            Respuesta = DialogResult.Yes
            frm.btnEliminar.PerformClick()
            Assert.Equal(0, CInt(Valor("Select Count(*) From FormularioImpresion Where IDEntidad=1 And IDFormularioImpresion=@ID", New SqlParameter("@ID", ID))))
        Finally
            ' Runs even when an assertion fails, so no test document is left behind. If(ID, 0)
            ' sends 0 when ID is Nothing, which matches no detail rows.
            Ejecutar("Delete From DetalleFormularioImpresion Where IDEntidad=1 And IDFormularioImpresion=@ID", New SqlParameter("@ID", If(ID, 0)))
            Ejecutar("Delete From FormularioImpresion Where IDEntidad=1 And Descripcion='FORMULARIO PRUEBA'")
        End Try
    End Sub

    'Sin impresora de ticket en el INI, imprimir la pide; cancelada no se guarda
    <Fact>
    Public Sub ImpresoraDeTicketSeElijeAlImprimirSinNingunaGuardada()
        ' An empty TICKET entry means no ticket printer is saved, so printing must ask for one.
        CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", "")
        Dim Boton = "Cancelar"
        ' The lambda captures the variable Boton, not its value, so changing Boton later changes
        ' which button this same registered action presses.
        Dialogos.Add("frmSeleccionarImpresoras", Sub(f) Pulsar(DirectCast(f, frmSeleccionarImpresoras).btnBotones, Boton))
        Dim Impresion As New CImpresion With {.FormPadre = New DevExpress.XtraEditors.XtraForm}
        Impresion.ImprimirTicketVenta()
        ' Cancelling leaves the entry empty.
        Assert.Equal("", CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", ""))

        Boton = "Aceptar"
        Impresion.ImprimirTicketVenta()
        ' Accepting without choosing a row is expected to store the default printer, whose name a
        ' new PrinterSettings reports.
        Assert.Equal(New Drawing.Printing.PrinterSettings().PrinterName, CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", ""))
        Assert.Equal(2, Mensajes.Count)
    End Sub

    'Una etiqueta sin descripcion se rechaza; con ella se guarda y se lista
    <Fact>
    Public Sub EtiquetaDeCodigoDeBarrasNuevaSeGuardaConDescripcion()
        ' Action for the label editor. It saves once without a description, which must be
        ' rejected, then fills the description, saves again and closes.
        Dialogos.Add("frmCodigoBarras", Sub(f)
                                            Dim dlg = DirectCast(f, frmCodigoBarras)
                                            dlg.cbxImpresora.EditValue = New Drawing.Printing.PrinterSettings().PrinterName
                                            dlg.medEtiqueta1.EditValue = "N" & vbLf & "P1"
                                            Pulsar(dlg.WindowsUIButtonPanel1, "Guardar")
                                            dlg.txtDescripcion.EditValue = "ETIQUETA PRUEBA"
                                            Pulsar(dlg.WindowsUIButtonPanel1, "Guardar")
                                            dlg.Close()
                                        End Sub)
        Dim frm As New frmCodigoBarraGrid
        frm.Show()
        Try
            Pulsar(frm.btnBotones, "Nuevo")
            ' The rejection message from the first save must have been recorded.
            Assert.Contains(Mensajes, Function(m) m.Contains("descripcion no es correcta"))
            Assert.Equal("N" & vbLf & "P1", Valor("Select Etiqueta1 From VCodigoBarra Where IDEntidad=1 And Descripcion='ETIQUETA PRUEBA'"))
            ' The new label must also appear in the grid of the screen that opened the editor.
            Assert.Contains(Enumerable.Range(0, frm.dgv.RowCount), Function(i) frm.dgv.GetRowCellValue(i, "Descripcion") = "ETIQUETA PRUEBA")
        Finally
            Ejecutar("Delete From CodigoBarra Where IDEntidad=1 And Descripcion='ETIQUETA PRUEBA'")
        End Try
    End Sub

    'El archivo de muestra generado, con un producto nuevo agregado, se importa
    <Fact>
    Public Sub ArchivoDeMuestraConUnProductoNuevoSeImporta()
        Dim Ruta = IO.Path.Combine(IO.Path.GetTempPath, "importar_prueba.txt")
        ' Deleted first so the generated sample is the only content of the file.
        IO.File.Delete(Ruta)
        Respuesta = DialogResult.No
        Dialogos.Add("DialogForm", Archivo(Ruta))
        Dim frm As New frmImportarProducto
        frm.Show()
        Try
            Pulsar(frm.WindowsUIButtonPanel2, "Generar Archivo")
            Dim Valores As New Dictionary(Of String, String) From {{"CodigoBarra", "7790000000999"}, {"Descripcion", "PRODUCTO IMPORTADO"}, {"Impuesto", "10"}, {"Costo", "1000"}}
            ' The first line of the generated file is the tab-separated header. The new row puts
            ' each known value under its column and leaves the rest empty, so it fits whatever
            ' columns and order the sample has.
            Dim Cabecera = IO.File.ReadAllLines(Ruta)(0).Split(CChar(vbTab))
            ' Appended as UTF-16 (Encoding.Unicode), the encoding the test expects the generated
            ' file to use.
            IO.File.AppendAllText(Ruta, String.Join(vbTab, Cabecera.Select(Function(c) If(Valores.ContainsKey(c), Valores(c), ""))) & vbCrLf, Text.Encoding.Unicode)

            frm.btnBuscar.PerformClick()
            Pulsar(frm.WindowsUIButtonPanel2, "Importar")
            ' The import reports completion later. The loop pumps window messages for up to 20
            ' seconds until the "Registros importados" message appears, then asserts either way.
            Dim Hasta = Now.AddSeconds(20)
            Do Until Mensajes.Any(Function(m) m.Contains("Registros importados")) OrElse Now > Hasta
                Application.DoEvents()
            Loop
            ' The Costo column value of 1000 is expected as the product's average cost.
            Assert.Equal(1000D, CDec(Valor("Select CostoPromedio From Producto Where IDEntidad=1 And CodigoBarra='7790000000999' And Descripcion='PRODUCTO IMPORTADO'")))
        Finally
            Ejecutar("Delete From Producto Where IDEntidad=1 And CodigoBarra='7790000000999'")
        End Try
    End Sub

    <Fact>
    Public Sub ArchivoConUnaColumnaDesconocidaNoSeCarga()
        Dim Ruta = IO.Path.Combine(IO.Path.GetTempPath, "importar_error.txt")
        ' A header with one column the importer does not know, Color.
        IO.File.WriteAllText(Ruta, "CodigoBarra" & vbTab & "Color" & vbCrLf & "7790000000998" & vbTab & "ROJO" & vbCrLf)
        Dialogos.Add("DialogForm", Archivo(Ruta))
        Dim frm As New frmImportarProducto
        frm.Show()
        frm.btnBuscar.PerformClick()
        Assert.Contains("No fue encontrado la columna: Color", Mensajes.Last)
        ' A rejected file must not stay selected in the path box.
        Assert.NotEqual(Ruta, frm.txtArchivo.Text)
    End Sub

    'Sin camino en la interfaz: la apariencia elegida queda en el INI al cerrar
    <Fact>
    Public Sub AparienciaElegidaQuedaEnElIniAlCerrar()
        ' The current skin is kept so it can be put back before asserting, whatever the assert
        ' finds.
        Dim Anterior = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
        Dim frm As New frmAparienciaConfiguracion
        frm.Show()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = "Office 2013"
        ' Closing the form is what is expected to write the current skin to the INI.
        frm.Close()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = Anterior
        Assert.Equal("Office 2013", CArchivoInicio.IniGet(VGArchivoINI, "APARIENCIA", "SKIN", ""))
    End Sub

End Class
