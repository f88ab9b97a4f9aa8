' Resolves the software license at startup and fills shared globals with the licensee's company
' data and the main database connection string. There are two paths. InfoLicencia2 looks up this
' machine's hardware code in a remote license database. InfoLicencia decrypts a license file,
' parses it into the shared DataSet vgData, and makes sure the company exists in the main
' database. Both rely on EstablecerConn or ProcesarLicencia to set vgCadenaConexionLicencia first,
' and ProcesarLicencia also sets the decryption key vgKey. Once vgIDEntidad is known,
' TerminalHabilitadaBD maps this terminal to its terminal, branch and warehouse IDs, while
' TerminalHabilitada and FechaCaducada read the single-row dtInformacion built by
' CargarInformacion.
Imports System.IO
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors

Public Class CLicencia


#Region "CLASES"

    ''' <summary>
    ''' Helper instances shared by the methods below: CArchivoInicio reads and writes the INI file,
    ''' and CSistema runs queries against whichever connection string is passed in.
    ''' </summary>
    Private CArchivoInicio As New CArchivoInicio
    Private CSistema As New CSistema

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Database-driven license check. It loops until the terminal is linked to a company whose
    ''' connection passes FGProbar and whose entity exists in the main database. It returns False
    ''' only when the company is flagged Suspendido. An expired license shows frmCaducado but still
    ''' returns True.
    ''' </summary>
    Function InfoLicencia2() As Boolean
        InfoLicencia2 = False

        'CONTROLAR CONEXIONES DE LICENCIAS
        ''CONEXION CON BD DE LICENCIAS

        Do
            ' Rebuilds the license connection on every pass, so a retry after a failure reads the
            ' credentials again.
            Call EstablecerConn()

            Dim CInfoHardware As New CInfoHardware

            'VERIFICAR EN QUE LICENCIA ESTA REGISTRADA LA TERMINAL
            Dim Consulta As String = "Select * From Terminal Where Codigo='" & Replace(CInfoHardware.CODIGO, "'", "''") & "' "

            ' A Nothing result restarts the loop, so this query is retried until the license
            ' database answers.
            Dim dt As DataTable = CSistema.ExecuteToDataTable(Consulta, VGCadenaConexionLicencia, 30, False, True, True)

            If dt Is Nothing Then
                Continue Do
            End If

            ' No row means this hardware code is not registered yet. After the request dialog the
            ' loop queries again. Answering No to the retry prompt calls Application.Exit.
            If dt.Rows.Count = 0 Then

                Dim frm As New frmSolicitarLicencia
                frm.Icon = My.Resources.tpv

                frm.Text = "Solicitar licencia"
                frm.ShowDialog()

                'SI CANCELO
                If frm.Procesado = False Then
                    If MessageBox.Show("Desea intentar nuevamente?", "Licencia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                        Application.Exit()
                    End If
                End If


            Else

                'CONTROLAR QUE UNA TERMINAL NO ESTE EN VARIAS EMPRESAS
                If dt.Rows.Count > 1 Then

                    ' More than one row means the terminal belongs to several companies. The user
                    ' picks one, and the chosen ID is written into row 0, because every query
                    ' below reads only dt.Rows(0).
                    Dim frm As New frmSeleccionEntidad
                    frm.CodigoHardware = CInfoHardware.CODIGO

                    frm.ShowDialog()

                    ' End stops the process immediately, whereas Application.Exit alone would
                    ' return here and let execution continue.
                    If frm.Procesado = False Then
                        Application.Exit()
                        End
                    End If

                    'CARGAMOS EL ID DE LA EMPRESA SELECCIONADO
                    dt.Rows(0)("IDEmpresa") = frm.IDEntidad

                End If


                ' The renames by index below assume these are the first two tables in vgData, so
                ' vgData must hold no tables when they are added.
                vgData.Tables.Add(CSistema.ExecuteToDataTable("Select * From Empresa Where ID=" & dt.Rows(0)("IDEmpresa"), VGCadenaConexionLicencia))
                vgData.Tables.Add(CSistema.ExecuteToDataTable("Select * From Conexion Where IDEmpresa=" & dt.Rows(0)("IDEmpresa"), VGCadenaConexionLicencia))

                'EMPRESAS
                vgData.Tables(0).TableName = "Empresa"

                'CONEXIONES
                vgData.Tables(1).TableName = "Conexion"

                ' Copies each Empresa column into globals, and if there are several rows the last
                ' one wins. FechaActivacion and FechaSuspendido are copied only when IsDate
                ' accepts them, so a null keeps the previous global value.
                For Each oRow As DataRow In vgData.Tables("Empresa").Rows

                    vgLicenciaOtorgadoRazonSocial = oRow("RazonSocial").ToString
                    vgLicenciaOtorgadoRUC = oRow("RUC").ToString
                    vgLicenciaOtorgadoDireccion = oRow("Direccion").ToString
                    vgLicenciaOtorgadoTelefono = oRow("Telefono").ToString
                    vgLicenciaOtorgadoEmail = oRow("Email").ToString
                    vgLicenciaOtorgadoWEB = oRow("Web").ToString
                    vgLicenciaOtorgadoFechaInicio = oRow("Desde")
                    vgLicenciaOtorgadoFechaFin = oRow("Hasta")
                    vgLicenciaOtorgadoEmpresas = oRow("Empresas").ToString
                    vgLicenciaOtorgadoSucursales = oRow("Sucursales").ToString
                    vgLicenciaOtorgadoTerminales = oRow("Terminales").ToString
                    vgLicenciaOtorgadoAdmin = oRow("Usuario").ToString
                    vgLicenciaOtorgadoPassword = oRow("Password").ToString
                    vgLicenciaActivado = oRow("Activado")
                    If IsDate(oRow("FechaActivacion")) = True Then
                        vgLicenciaActivadoFecha = oRow("FechaActivacion")
                    End If
                    vgLicenciaSuspendido = oRow("Suspendido")
                    If IsDate(oRow("FechaSuspendido")) = True Then
                        vgLicenciaSuspendidoFecha = oRow("FechaSuspendido")
                    End If
                    vgLicenciaTipo = oRow("IDTipoLicencia")
                    vgLicenciaLocal = oRow("Local")

                    ' The Local flag is persisted to the INI file (section SISTEMA, key LOCAL)
                    ' only when it is True. A False value leaves any earlier entry untouched.
                    If vgLicenciaLocal = True Then
                        Me.CArchivoInicio.IniWrite(VGArchivoINI, "SISTEMA", "LOCAL", True)
                    End If

                Next

                ' Example: RazonSocial "ACME SA" and RUC "800-1" give "Licencia otorgada a: ACME
                ' SA - RUC: 800-1". An empty RUC drops the suffix.
                vgLicenciaOtorgado = "Licencia otorgada a: " & vgLicenciaOtorgadoRazonSocial

                If vgLicenciaOtorgadoRUC <> "" Then
                    vgLicenciaOtorgado = vgLicenciaOtorgado & " - RUC: " & vgLicenciaOtorgadoRUC
                End If


                'CONEXIONES
                For Each oRow As DataRow In vgData.Tables("Conexion").Rows

                    ' Each connection row is tested with FGProbar, and one failure restarts the
                    ' whole outer loop. With several working rows, the last one becomes
                    ' vgCadenaConexion.
                    vgNombreServidor = oRow("Servidor").ToString
                    vgNombreBaseDatos = oRow("BaseDatos").ToString
                    vgNombreUsuarioBD = oRow("Usuario").ToString
                    vgPasswordBD = oRow("Password").ToString

                    If FGProbar(vgNombreServidor, vgNombreUsuarioBD, vgPasswordBD, vgNombreBaseDatos, False) = False Then
                        XtraMessageBox.Show("La conexion del servidor de la licencia no funciona", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Continue Do
                    End If

                    'CADENA DE CONEXION
                    Dim Conexion As String = "Data Source=" & vgNombreServidor & ";Initial Catalog=" & vgNombreBaseDatos & ";User Id=" & vgNombreUsuarioBD & ";Password=" & vgPasswordBD & ";Connection Timeout=10"
                    vgCadenaConexion = Conexion

                Next

                ' vgNombreServidor is set only inside the loop above. An empty Conexion table
                ' leaves it at its previous value, and an empty value forces another pass.
                If vgNombreServidor = "" Then
                    XtraMessageBox.Show("No se selecciono correctamente la conexion! No se puede continuar", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Continue Do
                End If

                'OBTENEMOS EL ID DE LA EMPRESA
                vgIDEntidad = vgData.Tables(0).Rows(0)("ID")

                'VERIFICAMOS SI EL ID DE EMPRESA EXISTE
                Consulta = "Select Count(*) From VEntidad Where IDEntidad=" & vgData.Tables(0).Rows(0)("ID")

                ' These calls pass an empty connection string, unlike the license queries that
                ' pass vgCadenaConexionLicencia. A count of zero means the company is not yet in
                ' Entidad, so it is inserted from the license data. Zero affected rows shows an
                ' error and loops again, while a successful insert or an existing entity leaves
                ' the loop.
                If CSistema.ExecuteScalar(Consulta, "", 10, True, True) = 0 Then
                    Dim Rows As DataRow = vgData.Tables("Empresa").AsEnumerable()(0)

                    'Insertamos la Empresa
                    Consulta = "Insert Into Entidad(IDEntidad, RazonSocial, RUC, NombreFantasia, Direccion, Telefono, Sucursales, Terminales) " & _
                                "Values(" & vgIDEntidad & ", '" & Replace(vgLicenciaOtorgadoRazonSocial, "'", "''") & "', '" & Replace(vgLicenciaOtorgadoRUC, "'", "''") & "', '" & Replace(vgLicenciaOtorgadoRazonSocial, "'", "''") & "', '" & Replace(vgLicenciaOtorgadoDireccion, "'", "''") & "', '" & Replace(vgLicenciaOtorgadoTelefono, "'", "''") & "', '" & Rows("Sucursales") & "', '" & Rows("Terminales") & "')"

                    If CSistema.ExecuteNonQuery(Consulta, "", 10, True) = 0 Then
                        'ERROR al insertar
                        XtraMessageBox.Show("No se pudo registrar la empresa en la Base de Datos! No se puede continuar", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        'Insertado
                        Exit Do
                    End If
                Else
                    'Ok
                    Exit Do
                End If

            End If


        Loop

        'VERIFICAR SI ESTA SUSPENDIDO
        If CBool(vgData.Tables("Empresa").Rows(0)("Suspendido")) = True Then
            ' The suspension check reads row 0 of Empresa after the loop. Here the function's
            ' result stays False.
            Dim Fr As New frmSuspendido
            Fr.Icon = My.Resources.tpv
            Fr.ShowDialog()

            InfoLicencia2 = False

        Else

            ' Uses the database server's clock rather than the local one, so changing the PC date
            ' does not affect the expiry test.
            Dim ahora As Date = CSistema.ExecuteScalar("Select GetDate()", "", 10, True, True)

            'VERIFICAR QUE NO ESTE CADUCADO
            If DateDiff(DateInterval.Day, ahora, vgLicenciaOtorgadoFechaFin) < 0 Then

                Dim Fr As New frmCaducado
                Fr.Icon = My.Resources.tpv
                Fr.ShowDialog()

            End If

            ' Example: if Hasta is two days before now, DateDiff gives -2 and frmCaducado is
            ' shown. If Hasta is today, it gives 0 and counts as valid. Either way the result is
            ' True.
            InfoLicencia2 = True

        End If

    End Function

    ''' <summary>
    ''' Builds the license connection from the current globals, then calls dbo.FObtenerCredencial
    ''' with the assembly GUID four times. The results are aliased '1' (srv → server), '2' (usr →
    ''' user), '3' (con → password) and '4' (bas → database). If the first query fails, the server
    ''' switches to the fixed host and the query runs once more. A second failure leaves
    ''' vgCadenaConexionLicencia pointing at that host with the old credentials.
    ''' </summary>
    Sub EstablecerConn()
        Dim dt As DataTable

        Dim AttributeM As System.Runtime.InteropServices.GuidAttribute
        ' Index (0) throws if VGAssembly carries no GuidAttribute, so the assembly must declare
        ' one.
        AttributeM = VGAssembly.GetCustomAttributes(GetType(System.Runtime.InteropServices.GuidAttribute), True)(0)

        'CONEXIONES FIJAS
        Dim Value As String = AttributeM.Value

        'CADENA DE CONEXION
        Dim Conexion As String = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";User Id=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & ";Connection Timeout=10"
        vgCadenaConexionLicencia = Conexion

        'OBTENER CADENA DE CONEXION
        dt = CSistema.ExecuteToDataTable("Select '1'=dbo.FObtenerCredencial('" & Value & "', 'srv'), '2'=dbo.FObtenerCredencial('" & Value & "', 'usr'), " & _
            "'3'=dbo.FObtenerCredencial('" & Value & "', 'con'), '4'=dbo.FObtenerCredencial('" & Value & "', 'bas') ", vgCadenaConexionLicencia, 30, False, True, True)

        If dt Is Nothing Then

            vgNombreServidorLicencia = "licencias.example,3315"

            'CADENA DE CONEXION
            Conexion = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";User Id=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & ";Connection Timeout=10"
            vgCadenaConexionLicencia = Conexion

            'OBTENER CADENA DE CONEXION
            dt = CSistema.ExecuteToDataTable("Select '1'=dbo.FObtenerCredencial('" & Value & "', 'srv'), '2'=dbo.FObtenerCredencial('" & Value & "', 'usr'), " & _
                "'3'=dbo.FObtenerCredencial('" & Value & "', 'con'), '4'=dbo.FObtenerCredencial('" & Value & "', 'bas') ", vgCadenaConexionLicencia, 30, False, True, True)

            If dt Is Nothing Then
                Exit Sub
            End If

        End If

        ' An empty result keeps the connection string built above.
        If dt.Rows.Count = 0 Then

        Else
            vgNombreBaseDatosLicencia = dt.Rows(0).Item("4")
            vgNombreUsuarioBDLicencia = dt.Rows(0).Item("2")
            vgPasswordBDLicencia = dt.Rows(0).Item("3")

            ' Once the fixed host has been chosen as the fallback, it is kept; otherwise the
            ' server comes from column '1'.
            If vgNombreServidorLicencia = "licencias.example,3315" Then
                vgNombreServidorLicencia = "licencias.example,3315"
            Else
                vgNombreServidorLicencia = dt.Rows(0).Item("1")
            End If

            'CADENA DE CONEXION
            Conexion = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";User Id=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & ";Connection Timeout=10"
            vgCadenaConexionLicencia = Conexion


        End If


    End Sub

    ''' <summary>
    ''' Returns False, after the same "not found" message, both when vgLicenciaPath is blank and
    ''' when the file is missing. Path.Trim throws if vgLicenciaPath is Nothing.
    ''' </summary>
    Function Existe() As Boolean

        Dim Path As String = vgLicenciaPath

        If Path.Trim.Length = 0 Then
            MessageBox.Show("La licencia no fue encontrada!!!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If My.Computer.FileSystem.FileExists(Path) = False Then
            MessageBox.Show("La licencia no fue encontrada!!!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' File-based license check. Every failure jumps back to Empezar. On the first pass Primera
    ''' skips the prompts. Later passes ask whether to continue (No ends the process) and whether to
    ''' delete the file so it is requested again. It returns True only after the entity row has been
    ''' loaded into vgData.
    ''' </summary>
    Function InfoLicencia() As Boolean
        InfoLicencia = False

Empezar:

        If Primera <> True Then
            If MessageBox.Show("Desea seguir intentando?", "Licencia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                End
            Else
                If MessageBox.Show("Desea volver a descargar la licencia?", "Licencia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    Try
                        FileIO.FileSystem.DeleteFile(vgLicenciaPath)
                    Catch ex As Exception

                    End Try
                End If
            End If
        End If

        ' Primera is a field, so it stays False for this instance. A later call on the same object
        ' prompts immediately.
        Primera = False

        ' ProcesarLicencia must run before Decrypt below, because it loads vgKey from the license
        ' server.
        ProcesarLicencia()

        ' A missing file triggers the request dialog, which is expected to write the file.
        ' Cancelling goes back to Empezar and its prompts.
        If FileIO.FileSystem.FileExists(vgLicenciaPath) = False Then

            Try
                FileIO.FileSystem.DeleteFile(vgLicenciaPath)
            Catch ex As Exception
            End Try

            Call EstablecerConn()

            Dim frm As New frmSolicitarLicencia
            frm.Icon = My.Resources.tpv

            frm.Text = "Solicitar licencia"
            frm.ShowDialog()

            If frm.Procesado = False Then
                GoTo Empezar
            End If

        End If

        Dim Informacion As String = Nothing

        Informacion = My.Computer.FileSystem.ReadAllText(vgLicenciaPath)
        ' An empty decrypt result, too few sections or a wrong marker all delete the file and
        ' restart.
        Informacion = CEn.Decrypt(Informacion, vgKey)

        If Informacion.Length = 0 Then
            MessageBox.Show("La licencia no es correcta!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Try
                FileIO.FileSystem.DeleteFile(vgLicenciaPath)
            Catch ex As Exception
            End Try
            GoTo Empezar
        End If

        ' Expected layout: "TPV^[section]^[section]...". Each section is split by "|" into rows,
        ' and each row by "&" into name=value pairs. For example,
        ' "TPV^[ID=5&RazonSocial=ACME]^[Servidor=s1&BaseDatos=d1]" yields table "1" (ID,
        ' RazonSocial) and table "2" (Servidor, BaseDatos).
        Dim Vector() As String = Informacion.Split("^")

        ' At least three sections are required: the marker, the company section and the connection
        ' section.
        If Vector.GetLength(0) < 3 Then
            MessageBox.Show("La licencia no es correcta!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Try
                FileIO.FileSystem.DeleteFile(vgLicenciaPath)
            Catch ex As Exception

            End Try

            GoTo Empezar
        End If

        If Vector(0) <> "TPV" Then
            MessageBox.Show("La licencia no es correcta!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Try
                FileIO.FileSystem.DeleteFile(vgLicenciaPath)
            Catch ex As Exception

            End Try

            GoTo Empezar
        End If

        ' Brackets are stripped from every section, including any "[" or "]" inside values.
        For i As Integer = 0 To Vector.GetLength(0) - 1

            Vector(i) = Vector(i).Replace("[", "")
            Vector(i) = Vector(i).Replace("]", "")

        Next

        'Tablas
        vgData.Tables.Clear()

        'Crear Tabla, luego las solapas, finalmente los datos
        For i As Integer = 1 To Vector.GetLength(0) - 1

            'Crear Tabla
            Dim Tabla As New DataTable(i.ToString)

            'Obtener columnas
            Dim Solapas() As String = Vector(i).Split("|")

            ' Columns come only from the first row of a section. A later row with a name that is
            ' not among them throws, because the indexer finds no such column.
            For s As Integer = 0 To Solapas.GetLength(0) - 1

                Dim Columnas() As String = Solapas(s).Split("&")

                If s = 0 Then
                    For c As Integer = 0 To Columnas.GetLength(0) - 1
                        Tabla.Columns.Add(Columnas(c).Split("=")(0))
                    Next
                End If

                Dim Nuevo As DataRow = Tabla.NewRow

                For c As Integer = 0 To Columnas.GetLength(0) - 1

                    ' A pair without "=" stores "". For a value such as "a=b=c", only "b" is kept,
                    ' since the pair is split on every "=".
                    If Columnas(c).Split("=").Count = 1 Then
                        Nuevo(Columnas(c).Split("=")(0)) = ""
                    Else
                        Nuevo(Columnas(c).Split("=")(0)) = Columnas(c).Split("=")(1)
                    End If

                Next

                Tabla.Rows.Add(Nuevo)

            Next


            'Agregar la tabla al DataSet
            vgData.Tables.Add(Tabla)

        Next

        'EMPRESAS
        vgData.Tables(0).TableName = "Empresa"

        'CONEXIONES
        vgData.Tables(1).TableName = "Conexion"

        ' Same field copy as in InfoLicencia2, except that Desde and Hasta are read as strings
        ' here. Activado and Suspendido are not read on this path.
        For Each oRow As DataRow In vgData.Tables("Empresa").Rows

            vgLicenciaOtorgadoRazonSocial = oRow("RazonSocial").ToString

            ' NombreFantasia is optional. A missing column throws, and the Catch sets it to "".
            Try
                vgLicenciaOtorgadoNombreFantasia = oRow("NombreFantasia").ToString
                ' One specific stored name whose accented letter arrives as "?" is rewritten with
                ' the accent.
                If vgLicenciaOtorgadoNombreFantasia = "CAF? DEL SUR" Then
                    vgLicenciaOtorgadoNombreFantasia = "CAFÉ DEL SUR"
                End If
            Catch ex As Exception
                vgLicenciaOtorgadoNombreFantasia = ""
            End Try

            vgLicenciaOtorgadoRUC = oRow("RUC").ToString
            vgLicenciaOtorgadoDireccion = oRow("Direccion").ToString
            vgLicenciaOtorgadoTelefono = oRow("Telefono").ToString
            vgLicenciaOtorgadoEmail = oRow("Email").ToString
            vgLicenciaOtorgadoWEB = oRow("Web").ToString
            vgLicenciaOtorgadoFechaInicio = oRow("Desde").ToString
            vgLicenciaOtorgadoFechaFin = oRow("Hasta").ToString
            vgLicenciaOtorgadoEmpresas = oRow("Empresas").ToString
            vgLicenciaOtorgadoSucursales = oRow("Sucursales").ToString
            vgLicenciaOtorgadoTerminales = oRow("Terminales").ToString
            vgLicenciaOtorgadoAdmin = oRow("Usuario").ToString
            vgLicenciaOtorgadoPassword = oRow("Password").ToString

            vgLicenciaTipo = oRow("IDTipoLicencia")

            ' Gratis is optional. When the column is missing, vgLicenciaGratis keeps its previous
            ' value.
            Try
                vgLicenciaGratis = oRow("Gratis")
            Catch ex As Exception

            End Try

        Next

        vgLicenciaOtorgado = "Licencia otorgada a: " & vgLicenciaOtorgadoRazonSocial

        If vgLicenciaOtorgadoRUC <> "" Then
            vgLicenciaOtorgado = vgLicenciaOtorgado & " - RUC: " & vgLicenciaOtorgadoRUC
        End If

        ' The INI key CONEXION/TIPO selects a Conexion row by Descripcion. If it is blank and
        ' exactly one row exists, that row's Descripcion is used. Otherwise Tipo stays "" and
        ' usually matches nothing, which leaves vgNombreServidor unchanged for the check below.
        Dim Tipo As String = CArchivoInicio.IniGet(VGArchivoINI, "CONEXION", "TIPO", "")

        If Tipo = "" Then
            'CONTROLAR SI EXISTE UN SOLO SERVIDOR
            If vgData.Tables("Conexion").Rows.Count = 1 Then
                Tipo = vgData.Tables("Conexion").Rows(0)("Descripcion").ToString
            Else

            End If
        End If

        Dim rowsConex As DataRow() = vgData.Tables("Conexion").Select("Descripcion='" & Tipo & "' ")

        'CONEXIONES
        For Each oRow As DataRow In rowsConex

            vgNombreServidor = oRow("Servidor").ToString
            vgNombreBaseDatos = oRow("BaseDatos").ToString
            vgNombreUsuarioBD = oRow("Usuario").ToString
            vgPasswordBD = oRow("Password").ToString

            ' Same rule as the database path: one failing connection restarts from Empezar, and
            ' the last passing row sets vgCadenaConexion.
            If FGProbar(vgNombreServidor, vgNombreUsuarioBD, vgPasswordBD, vgNombreBaseDatos, False) = False Then
                MessageBox.Show("La conexion del servidor de la licencia no funciona", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo Empezar
            End If

            'CADENA DE CONEXION
            Dim Conexion As String = "Data Source=" & vgNombreServidor & ";Initial Catalog=" & vgNombreBaseDatos & ";User Id=" & vgNombreUsuarioBD & ";Password=" & vgPasswordBD & ";Connection Timeout=10"
            vgCadenaConexion = Conexion

        Next

        If vgNombreServidor = "" Then
            MessageBox.Show("No se selecciono correctamente la conexion! No se puede continuar", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Empezar
        End If

        'OBTENEMOS EL ID DE LA EMPRESA
        vgIDEntidad = vgData.Tables(0).Rows(0)("ID")

        'VERIFICAMOS SI EL ID extiste
        Dim Consulta As String = "Select Count(*) From VEntidad Where IDEntidad=" & vgData.Tables(0).Rows(0)("ID")

        ' An unknown entity is registered through SpRegistrarEntidad. The statement is built by
        ' appending each named parameter to the Exec text, and it includes this terminal's
        ' hardware code.
        If CSistema.ExecuteScalar(Consulta, "", 10, True, True) = 0 Then

            Dim Row As DataRow = vgData.Tables("Empresa").AsEnumerable()(0)

            'Insertamos la Empresa
            Consulta = "Exec SpRegistrarEntidad"

            CSistema.ConcatenarParametro(Consulta, "@IDEntidad", vgIDEntidad, False)
            CSistema.ConcatenarParametro(Consulta, "@RazonSocial", vgLicenciaOtorgadoRazonSocial, False)
            CSistema.ConcatenarParametro(Consulta, "@RUC", vgLicenciaOtorgadoRUC, False)
            CSistema.ConcatenarParametro(Consulta, "@NombreFantasia", vgLicenciaOtorgadoNombreFantasia, False)
            CSistema.ConcatenarParametro(Consulta, "@Direccion", vgLicenciaOtorgadoDireccion, False)
            CSistema.ConcatenarParametro(Consulta, "@Telefono", vgLicenciaOtorgadoTelefono, False)

            'Otros
            Dim CInfoHardware As New CInfoHardware
            CSistema.ConcatenarParametro(Consulta, "@CodigoTerminal", CInfoHardware.CODIGO, False)

            ' The procedure is expected to return one row with Procesado and Mensaje. A Nothing
            ' result, an empty result or Procesado = False restarts, the last after showing
            ' Mensaje.
            Dim dtResultado As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)

            If dtResultado Is Nothing Then
                GoTo Empezar
            End If

            If dtResultado.Rows.Count = 0 Then
                GoTo Empezar
            End If

            Dim oRow As DataRow = dtResultado.Rows(0)

            If oRow("Procesado") = False Then
                XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo Empezar
            End If

        End If

        ' Adds the entity row to vgData as table "VEntidad". A Nothing result here throws on
        ' TableName.
        Dim Dt As DataTable = CSistema.ExecuteToDataTable("Select Top(1) * From VEntidad Where IDEntidad=" & vgIDEntidad, "", 30, True, True, True)
        Dt.TableName = "VEntidad"
        vgData.Tables.Add(Dt.Copy)

        InfoLicencia = True

    End Function

    ''' <summary>
    ''' Reads the license file as it is on disk, lets CargarInformacion build dtInformacion, and
    ''' splits its Terminales value on "#". For example, "AB12#CD34" enables the hardware code
    ''' "CD34". The comparison is exact and case-sensitive.
    ''' </summary>
    Function TerminalHabilitada(CInfoHardware As CInfoHardware) As Boolean

        Dim Informacion As String = Nothing

        Informacion = My.Computer.FileSystem.ReadAllText(vgLicenciaPath)

        CargarInformacion(Informacion)

        Dim oRow As DataRow = dtInformacion.Rows(0)
        Dim Vector() As String = oRow("Terminales").ToString.Split("#")

        For i As Integer = 0 To Vector.GetLength(0) - 1

            If Vector(i) = CInfoHardware.CODIGO Then
                Return True
            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' Needs vgIDEntidad to be set by InfoLicencia or InfoLicencia2. It compares CodigoActivacion
    ''' to Codigo ignoring case. When there is no match, the user may add the terminal with
    ''' frmAccesoTerminal and the query is run again. On a match it sets the terminal, warehouse,
    ''' branch and description globals and returns True.
    ''' </summary>
    Function TerminalHabilitadaBD(Codigo As String) As Boolean

Empezar:
        Dim CSistema As New CSistema
        Dim oRow As DataRow

        Dim Consulta As String = "Select *  From VTerminal Where IDEntidad=" & vgIDEntidad & " "
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)

        If dt Is Nothing Then
            MessageBox.Show("Error de Sistema!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        oRow = Nothing
        Dim Encontrado As Boolean = False

        ' oRow is declared outside the loop, so after Exit For it still holds the matching row
        ' that is read below.
        For Each oRow In dt.Rows

            If oRow("CodigoActivacion").ToString.ToUpper = Codigo.ToUpper Then
                Encontrado = True
                Exit For
            End If

        Next

        If Encontrado = False Then

            If MessageBox.Show("Esta terminal no esta registrada en la Base de Datos! Desea agregarlo ahora?", "Terminal", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                Dim frm As New frmAccesoTerminal

                frm.ShowDialog()

                'SI CANCELO
                If frm.Procesado = False Then
                    Return False
                End If

                GoTo Empezar

            End If

            Return False

        End If

        vgIDTerminal = oRow("ID")
        vgIDDeposito = oRow("IDDeposito")
        vgIDSucursal = oRow("IDSucursal")
        vgTerminal = oRow("Descripcion")

        Return True

    End Function

#End Region

#Region "Propiedades"

    Dim dtInformacionValue As DataTable
    ''' <summary>
    ''' First-pass flag for InfoLicencia. It suppresses the retry prompts only on the very first
    ''' pass of this instance.
    ''' </summary>
    Private Primera As Boolean = True
    Public Property dtInformacion() As DataTable
        Get
            Return dtInformacionValue
        End Get
        Set(ByVal value As DataTable)
            dtInformacionValue = value
        End Set
    End Property

#End Region

#Region "METODOS PRIVADOS"

    ''' <summary>
    ''' Decrypts the text into vgLicencia, then splits the argument string on "&amp;" into
    ''' name=value pairs. These become the columns and the single row of dtInformacion.
    ''' </summary>
    Private Sub CargarInformacion(Codigo As String)

        Try

            vgLicencia = CEn.Decrypt(Codigo, vgKey)

            Dim Informacion As String = Codigo

            dtInformacion = New DataTable

            Dim Vector() As String = Informacion.Split("&")

            'Obtenemos las columnas
            For i As Integer = 0 To Vector.GetLength(0) - 1

                Dim Valores() As String = Vector(i).Split("=")
                dtInformacion.Columns.Add(Valores(0))

            Next

            'Crear filas
            Dim oRow As DataRow = dtInformacion.NewRow

            For i As Integer = 0 To Vector.GetLength(0) - 1

                Dim Valores() As String = Vector(i).Split("=")
                ' A pair without "=" makes Valores(1) throw, and a repeated name throws on
                ' Columns.Add. Both land in the Catch.
                oRow(Valores(0)) = Valores(1)

            Next

            dtInformacion.Rows.Add(oRow)

        Catch ex As Exception

            ' Any parse failure lets the user choose a license path. If Existe still fails, the
            ' process ends. Otherwise parsing is attempted again.
            MessageBox.Show("La licencia no es correcta!!!", "Licencia no encontrada.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmLicenciaPath.ShowDialog()

            If Existe() = False Then
                MessageBox.Show("El sistema no encuentra la licencia!!! Favor intentelo de nuevo.", "Licencia no encontrada.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
            End If

            CargarInformacion(Codigo)

        End Try

    End Sub

    ''' <summary>
    ''' Points the license connection at the fixed host and asks dbo.FObtenerCredencial for the
    ''' 'llav' value, aliased '1', which becomes vgKey. If both attempts fail, or no row comes back,
    ''' vgKey keeps its previous value.
    ''' </summary>
    Private Sub ProcesarLicencia()

        Dim AttributeM As System.Runtime.InteropServices.GuidAttribute
        AttributeM = VGAssembly.GetCustomAttributes(GetType(System.Runtime.InteropServices.GuidAttribute), True)(0)

        'CONEXIONES FIJAS
        Dim Value As String = AttributeM.Value

        vgNombreServidorLicencia = "licencias.example,3315"

        'CADENA DE CONEXION
        Dim Conexion As String = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";User Id=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & ";Connection Timeout=10"
        vgCadenaConexionLicencia = Conexion

        Dim dt As DataTable

        'OBTENER CADENA DE CONEXION
        dt = CSistema.ExecuteToDataTable("Select '1'=dbo.FObtenerCredencial('" & Value & "', 'llav')", vgCadenaConexionLicencia, 30, False, False, False)

        If dt Is Nothing Then

            vgNombreServidorLicencia = "licencias.example,3315"

            'CADENA DE CONEXION
            Conexion = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";User Id=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & ";Connection Timeout=10"
            vgCadenaConexionLicencia = Conexion

            'OBTENER CADENA DE CONEXION
            dt = CSistema.ExecuteToDataTable("Select '1'=dbo.FObtenerCredencial('" & Value & "', 'llav')", vgCadenaConexionLicencia, 30, False, False, False)

            If dt Is Nothing Then
                Exit Sub
            End If

        End If

        If dt.Rows.Count = 0 Then

        Else

            vgKey = dt.Rows(0).Item("1")

        End If

    End Sub

    ''' <summary>
    ''' Returns True while the license dates are valid. It returns False, after a message, when
    ''' FECHA INICIO is later than now or FECHA FIN is earlier than now. A value that IsDate rejects
    ''' skips its check. dtInformacion must already hold both columns, so CargarInformacion has to
    ''' run first.
    ''' </summary>
    Function FechaCaducada() As Boolean

        Dim oRow As DataRow = dtInformacion.Rows(0)

        If IsDate(oRow("FECHA INICIO").ToString) = True Then
            If CDate(oRow("FECHA INICIO").ToString) > Date.Now Then
                MessageBox.Show("La fecha no concuerda con la estipulada en la licencia!!!", "Fecha incorrecta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        End If

        If IsDate(oRow("FECHA FIN").ToString) = True Then
            If CDate(oRow("FECHA FIN").ToString) < Date.Now Then
                MessageBox.Show("La licencia a caducado! Solicite una nueva a su proveedor", "Licencia caducada", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        End If

        Return True

    End Function

#End Region

End Class
