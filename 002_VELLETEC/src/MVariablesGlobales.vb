''' <summary>
''' Holds the program's shared state as public module fields: database and licence connection
''' strings, folder paths, software details, licence data, the current session's branch, terminal
''' and user, colours, key bindings and printer settings. Any code in the project reads and writes
''' these fields directly, so a value set in one place is seen everywhere. Fields are initialised in
''' declaration order when the module is first used, so each derived string takes the values of the
''' fields above it at that moment. The enums give names to the integer licence types and ticket
''' formats kept here.
''' </summary>
Module MVariablesGlobales

    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so its Length is 0 before any connection list
    ''' is loaded.
    ''' </summary>
    Public vgConexiones() As String = {}
    ''' <summary>
    ''' Declared as String, so the integer 0 is converted and the field starts as "0".
    ''' </summary>
    Public vgIDConexion As String = 0
    Public vgNombreEmpresa As String = ""
    Public vgNombreServidor As String = ""
    Public vgNombreBaseDatos As String = ""
    Public vgNombreUsuarioBD As String = ""
    Public vgPasswordBD As String = ""
    ''' <summary>
    ''' Built once during module initialisation, when the server, database and password fields above
    ''' are still empty. Assigning those fields later does not change this string, so it must be
    ''' rebuilt after they are set. The user id is fixed text here, and vgNombreUsuarioBD is not
    ''' part of it.
    ''' </summary>
    Public VGCadenaConexion As String = "Data Source=" & vgNombreServidor & ";Initial Catalog=" & vgNombreBaseDatos & ";User Id=sa;Password=" & vgPasswordBD & ";Connection Timeout=10"
    Public VGCadenaConexionGenerico As String = "Data Source=db.example,3315;Initial Catalog=Producto;User Id=generico;Password=<password>;Connection Timeout=10"
    Public VGCadenaConexionRUC As String = "Data Source=db.example,3315;Initial Catalog=Producto;User Id=generico;Password=<password>;Connection Timeout=10"

    Public vgNombreServidorLicencia As String = "db.example,3315"
    Public vgNombreBaseDatosLicencia As String = "VELLETECLicencia"
    Public vgNombreUsuarioBDLicencia As String = "velleteccheck"
    Public vgPasswordBDLicencia As String = "<password>"
    ''' <summary>
    ''' Composed from the four licence fields declared just above, which already hold their values
    ''' when this runs, so the result is complete at start-up.
    ''' </summary>
    Public VGCadenaConexionLicencia As String = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";User Id=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & ";Connection Timeout=10"
    Public VGCadenaConexionLicenciaApp As String = "Data Source=db.example,3315;Initial Catalog=VELLETECLicencia;User Id=tpvApp;Password=<password>;Connection Timeout=10; TrustServerCertificate=True"


    Public VGCarpetaAplicacion As String = Application.StartupPath()
    ''' <summary>
    ''' The subfolder paths end in a backslash, so file names can be appended directly.
    ''' VGCarpetaAplicacion has no trailing backslash, so paths built on it add "\" themselves.
    ''' </summary>
    Public VGCarpetaError As String = VGCarpetaAplicacion & "\Error\"
    Public VGCarpetaTemporal As String = VGCarpetaAplicacion & "\Temporales\"
    Public VGCarpetaReporte As String = VGCarpetaAplicacion & "\Reportes\"
    Public VGPathEjecutable As String = My.Application.Info.DirectoryPath & "\"
    Public VGCarpetaImagen As String = VGCarpetaAplicacion & "\Imagenes\"

    'Software    
    Public VGSoftwareNombre As String = My.Application.Info.ProductName
    Public VGSoftwareVersion As String = My.Application.Info.Version.Major() & "." & My.Application.Info.Version.Minor() & "." & My.Application.Info.Version.Build() & "." & My.Application.Info.Version.Revision()
    Public VGSoftwareUltimaActualizacion As String = "13-09-2025"
    Public VGSoftwareLicenciaOtorgadaA As String = ""
    Public VGSoftwareDesarrollador As String = My.Application.Info.CompanyName
    Public VGSoftwareDesarrolladorInfo As String = "Tel: (0000) 000-000 - www.softvendor.example - info@softvendor.example"
    ''' <summary>
    ''' Uses VGSoftwareNombre and VGSoftwareVersion, which are declared earlier and are therefore
    ''' already set.
    ''' </summary>
    Public VGSoftwareInfo As String = VGSoftwareNombre & "  ::  Versión del Sistema: " & VGSoftwareVersion & " www.softvendor.example"

    'Archivo Ini
    Public VGArchivoINI As String = VGCarpetaAplicacion & "\" & My.Application.Info.ProductName & ".INI"

    ''' <summary>
    ''' Members start at 1, so 0 is not a named licence type. The value is the licence's
    ''' IDTipoLicencia; ESTANDAR, RESTAURANTE, PIZZERIA, SPA and VETERINARIA are other names of the first
    ''' types.
    ''' </summary>
    Enum ENUMLicenciaTipo
        ''' <summary>
        ''' Aliases share their target's value, so a comparison with PIZZERIA is the same as one
        ''' with RESTAURANT. Value 6 has no member.
        ''' </summary>
        STANDARD = 1
        DEMO = 2
        RESTAURANT = 3
        SPAMASCOTA = 4
        ESTANDAR = STANDARD
        RESTAURANTE = RESTAURANT
        SPA = SPAMASCOTA
        VETERINARIA = SPAMASCOTA
        SALON = 5
        PIZZERIA = RESTAURANT
        ComidaRapida = 7
        VentasComandado = 8
        clkRestauranteSaint = 9
        clkRestauranteMonkey = 10
    End Enum

    ''' <summary>
    ''' Values of vgImpresoraTicketFormato ([IMPRESORAS] TICKET FORMATO) for the sales ticket.
    ''' </summary>
    Enum ENUM_IMPRESORA_TICKET_FORMATO
        EPSON_CONTINUO1 = 0
        EPSON_CONTINUO2 = 1
        BEMATECH_MP = 2
        STAR_SP700 = 3
        STAR_RPI007 = 4
        STAR_SJ_3n = 5
        EPSON_TMU = 6
        EPSON_TMT = 7
        BEMATECH_MP1 = 8
        SIN_RAZON_SOCIAL = 9
        TICKET_REDUCIDO2 = 10
    End Enum

    ''' <summary>
    ''' The same values of vgImpresoraTicketFormato, named for the cash closing report.
    ''' </summary>
    Enum TipoImpresionTicket
        ''' <summary>
        ''' Values 3, 4, 5 and 10 of vgImpresoraTicketFormato have no name in this enum.
        ''' </summary>
        VariosItems = 0
        FormularioContinuo = 1
        Formato58 = 2
        EpsonTMU = 6
        Termica = 7
        TermicaBematech = 8
        SinRazonSocial = 9
    End Enum

    'Fecha Holatal
    Public VGFechaHoraSistema As Date

    'Configuraciones
    Public vgConfiguracionesTPV As DataRow

    'WebCam
    Public vgWebCam As String = ""

    'ASSEMBLY
    Public VGAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly

    'Teclas y Colores para el menu
    Public VGTecladoPOS As Integer

    'System
    Public vgBandera As Image

    'Entidad
    Public vgIDEntidad As Integer = 0

    'Colores Generales
    Public vgColorFocus As String = -8075777
    ''' <summary>
    ''' The colours are ARGB integers stored as their decimal text. Callers must convert them back
    ''' to Integer before building a Color.
    ''' </summary>
    Public vgColorSoloLectura As String = -196962
    Public vgColorBackColor As String = -197380
    Public vgColorSeleccionado As String = -16711936
    Public vgColorFormulario As String = -197380
    Public vgColorFormulario2 As String = -855300
    Public vgColorTextos As String = -12582912
    Public vgColorBoton As String = -855310
    Public vgColorTextosBoton As String = -12582912
    ''' <summary>
    ''' ToArgb returns an Integer, which is stored here as its decimal text like the other colours.
    ''' </summary>
    Public vgColorDataGridAlternancia As String = Color.FromKnownColor(KnownColor.WhiteSmoke).ToArgb()

    ''' <summary>
    ''' All session ids default to 1 and vgPerfil defaults to "ADMIN" until a login or configuration
    ''' overwrites them.
    ''' </summary>
    Public vgIDSucursal As Integer = 1
    Public vgIDDeposito As Integer = 1
    Public vgIDTerminal As Integer = 1
    Public vgIDUsuario As Integer = 1
    Public vgIDPerfil As Integer = 1

    Public vgSucursal As String = ""
    Public vgSucursalCodigo As String = ""
    Public vgReferenciaSucursal As String = ""
    Public vgDeposito As String = ""
    Public vgTerminal As String = ""
    Public vgUsuario As String = ""
    Public vgUsuarioIdentificador As String = ""
    Public vgPerfil As String = "ADMIN"
    Public vgOwnerDBFunction As String = "dbo"
    Public vgIP As String = "127.0.0.0"
    Public vgEmpresa As String = "EMPRESA DEMO S.A."
    Public vgEmpresaRUC As String = "80000000-0"
    Public vgEmpresaDireccion As String = "Calle Ejemplo 123"
    Public vgEmpresaTelefono As String = "+000 00 000-000 / +000 00 000-001 / +000 00 000-002"
    Public vgEmpresaWeb As String = "http://www.empresademo.example"

    Public vgKey As String = "<encryption-key>"

    'Licencia
    Public vgLicencia As String = ""
    ''' <summary>
    ''' Sits beside the INI file: the application folder, then the product name with a .lic
    ''' extension.
    ''' </summary>
    Public vgLicenciaPath As String = VGCarpetaAplicacion & "\" & My.Application.Info.ProductName & ".lic"

    Public vgLicenciaOtorgado As String
    Public vgLicenciaOtorgadoRazonSocial As String
    Public vgLicenciaOtorgadoNombreFantasia As String
    Public vgLicenciaOtorgadoRUC As String
    Public vgLicenciaOtorgadoDireccion As String
    Public vgLicenciaOtorgadoTelefono As String
    Public vgLicenciaOtorgadoEmail As String
    Public vgLicenciaOtorgadoWEB As String
    Public vgLicenciaOtorgadoFechaInicio As Date
    Public vgLicenciaOtorgadoFechaFin As Date
    ''' <summary>
    ''' The licensed counts are kept as text, starting at "0".
    ''' </summary>
    Public vgLicenciaOtorgadoEmpresas As String = "0"
    Public vgLicenciaOtorgadoSucursales As String = "0"
    Public vgLicenciaOtorgadoDepositos As String = "0"
    Public vgLicenciaOtorgadoTerminales As String = "0"
    Public vgLicenciaOtorgadoAdmin As String
    Public vgLicenciaOtorgadoPassword As String
    Public vgLicenciaActivado As Boolean
    Public vgLicenciaActivadoFecha As Date
    Public vgLicenciaSuspendido As Boolean
    Public vgLicenciaSuspendidoFecha As Date

    Public vgLicenciaMonedaSistema As Integer

    Public vgCotizacionDelDia As Decimal

    ''' <summary>
    ''' Until licence data is read, the program behaves as the DEMO type.
    ''' </summary>
    Public vgLicenciaTipo As ENUMLicenciaTipo = ENUMLicenciaTipo.DEMO
    Public vgLicenciaLocal As Boolean = False
    Public vgLicenciaGratis As Boolean = False

    'Comandos de Teclas
    Public vgKeyConsultar As Integer = Keys.F1
    Public vgKeyEditar As Integer = Keys.F2
    Public vgKeyVerInformacionDetallada As Integer = Keys.F3
    Public vgKeyActualizarTabla As Integer = Keys.F4
    Public vgKeyInicializar As Integer = Keys.F5
    Public vgKeyProcesar As Integer = Keys.F8
    Public vgKeyCerrar As Integer = Keys.Escape
    Public vgKeyNuevoRegistro As Integer = Keys.Add

    'Impresoras
    Public vgImpresionFacturaImpresora As String

    Public vgIDFormularioImpresionFacura As String

    Public vgImpresoraTicket As String
    Public vgImpresoraFactura As String
    ''' <summary>
    ''' Holds a value of ENUM_IMPRESORA_TICKET_FORMATO, which TipoImpresionTicket also reads under
    ''' its own names.
    ''' </summary>
    Public vgImpresoraTicketFormato As Integer
    Public vgImpresoraComanda As String

    'Bar
    Public vgImpresoraBar As String
    ''' <summary>
    ''' Both flags start True, so the order and bar printers are treated as shared unless
    ''' configuration clears the flags.
    ''' </summary>
    Public vgUtilizarMismaImpresoraParaComanda As Boolean = True
    Public vgUtilizarMismaImpresoraParaBar As Boolean = True

    Public vgCuadroDialogoAlImprimir As Boolean = True

    'Datos en Memoria
    Public vgData As New DataSet

    'Actualizacion
    Public vgActualizacionPath As String
    Public vgActualizacionUsuario As String
    Public vgActualizacionPassword As String
    Public vgActualizacionVersion As String

    Public vgIDCodigoBarras As String
    Public vgPathImpresoraCodigoBarras As String
    Public vgCodigoBarras As String
End Module
