''' <summary>
''' Identifies the running machine and applies per-profile access rules to forms. Both constructors
''' read the volume serial of the drive holding the executable, the first processor ID and the
''' computer name, and join them into CODIGO. Network MAC addresses are gathered only when GetNETID
''' is called. The other methods use CadenaConexion for database calls together with the globals
''' vgIDTerminal and vgIDPerfil. OcultarControlesDenegados filters VAccesoEspecificoPerfil for a
''' form and walks its control tree to disable or dispose each matching control.
''' </summary>
Public Class CSeguridad

    Dim CSistema As New CSistema
    Dim CData As New CData

    Public Property CadenaConexion As String
        Get
            Return CadenaConexionValue
        End Get
        Set(ByVal value As String)
            CadenaConexionValue = value
        End Set
    End Property
    Dim CadenaConexionValue As String
    ' Create Public Variables.
    Public Property CPUID() As String
        Get
            Return newCPUID
        End Get
        Set(ByVal value As String)
            newCPUID = value
        End Set
    End Property
    Dim newCPUID As String
    Public Property HDDID() As String
        Get
            Return newHDDID
        End Get
        Set(ByVal value As String)
            newHDDID = value
        End Set
    End Property
    Dim newHDDID As String
    Public Property NETID As String
        Get
            Return newNETID
        End Get
        Set(ByVal value As String)
            newNETID = value
        End Set
    End Property
    Dim newNETID As String
    Public Property NAME As String
        Get
            Return newNAME
        End Get
        Set(ByVal value As String)
            newNAME = value
        End Set
    End Property
    Dim newNAME As String

    Public Property CODIGO As String
        Get
            Return newCODIGO
        End Get
        Set(ByVal value As String)
            newCODIGO = value
        End Set
    End Property
    Dim newCODIGO As String


    ''' <summary>
    ''' Takes the drive root from the executable path (for example "C:\"), resolves it through the
    ''' file-system object, then asks WMI Win32_LogicalDisk for its VolumeSerialNumber. Any failure
    ''' leaves HDDID unchanged.
    ''' </summary>
    Sub GetHDSerial()
        Try
            Dim GUIDFileSystemObject As New Guid("0D43FE01-F093-11CF-8940-00A0C9054228")

            Dim objFSO As Scripting.FileSystemObject
            Dim objDrive As Scripting.Drive
            objFSO = Activator.CreateInstance(Type.GetTypeFromCLSID(GUIDFileSystemObject))
            objDrive = objFSO.GetDrive(Application.ExecutablePath.Substring(0, 3))

            Dim disk As New System.Management.ManagementObject("Win32_LogicalDisk.DeviceID=""" & objDrive.DriveLetter & ":""")
            Dim disk_properties As System.Management.PropertyData = disk.Properties("VolumeSerialNumber")
            HDDID = disk_properties.Value.ToString
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Keeps only the first processor's ProcessorId. With no processors CPUID becomes empty, and on
    ''' an error it stays unchanged.
    ''' </summary>
    Sub GetCPUId()
        Try
            Dim BIOSID As String = String.Empty
            Dim mc As New System.Management.ManagementClass("Win32_Processor")
            Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances
            Dim temp As String = String.Empty
            For Each mo As System.Management.ManagementObject In moc
                If BIOSID = String.Empty Then BIOSID = mo.Properties("ProcessorId").Value.ToString
            Next
            CPUID = BIOSID
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Appends each adapter's MACAddress separated by spaces and trims only the ends. Adapters
    ''' without an address add bare spaces, and calling this twice appends to the earlier value.
    ''' </summary>
    Sub GetNETID()
        Try
            Dim mos As New System.Management.ManagementObjectSearcher("Select * From Win32_NetworkAdapter")
            Dim moc As System.Management.ManagementObjectCollection = mos.Get
            For Each mo As System.Management.ManagementObject In moc
                NETID = " " & NETID & " " & mo.Item("MACAddress")
            Next
            NETID = NETID.Trim
        Catch
        End Try
    End Sub
    Sub GetNAME()
        NAME = My.Computer.Name
    End Sub
    Sub New()
        CadenaConexion = ""
        GetHDSerial()
        GetCPUId()
        GetNAME()
        ' A failed lookup leaves its part Nothing, which joins as empty text, so CODIGO is still
        ' built but with doubled spaces.
        CODIGO = NAME & " " & CPUID & " " & HDDID

    End Sub

    ''' <summary>
    ''' Same as the parameterless constructor, but keeps the connection string that Login and
    ''' RegistrarSuceso use.
    ''' </summary>
    Sub New(ByVal vConexion As String)
        CadenaConexion = vConexion
        GetHDSerial()
        GetCPUId()
        GetNAME()
        CODIGO = NAME & " " & CPUID & " " & HDDID
    End Sub

    Function CargarTerminal() As Boolean

        CargarTerminal = False

    End Function
    Function Login(ByVal Usuario As String, ByVal Password As String) As Boolean


        Login = False
        ' Single quotes in the user name and password are doubled before they are placed in the
        ' EXEC text.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Exec SpAcceso @Usuario='" & Replace(Usuario, "'", "''") & "', @Password='" & Replace(Password, "'", "''") & "', @IDTerminal='" & vgIDTerminal & "' ", CadenaConexion)

        Return Login


    End Function
    ''' <summary>
    ''' Logs the enum member's name and the table name through SpLogSuceso on CadenaConexion; the
    ''' result is not checked.
    ''' </summary>
    Sub RegistrarSuceso(ByVal Tipo As CSistema.NUMTipoOperaciones, ByVal Tabla As String)

        Dim CParam(-1) As SqlClient.SqlParameter

        'Transaccional
        CSistema.SetSQLParameter(CParam, "@Operacion", Tipo.ToString)
        CSistema.SetSQLParameter(CParam, "@Tabla", Tabla)

        'Resultado
        CSistema.ExecuteStoreProcedure(CParam, "SpLogSuceso", False, False, "", "", True, CadenaConexion)

    End Sub

    'Controles de Acceso
    Sub OcultarControlesDenegados(ByVal frm As Form)

        Dim Dato As String

        ' Profile 1 skips every restriction.
        If vgIDPerfil = 1 Then
            Exit Sub
        End If

        ' Keeps only the rules for this profile and this form's name that have Control set to
        ' True.
        Dato = " IDPerfil=" & vgIDPerfil & " And Tag='" & frm.Name & "' And Control='True' "

        If CData.GetTable("VAccesoEspecificoPerfil") Is Nothing = False Then
            Dim dtAccesos As DataTable
            ' The copy is filtered, not the table that GetTable returns.
            dtAccesos = CData.GetTable("VAccesoEspecificoPerfil").Copy
            dtAccesos = CData.FiltrarDataTable(dtAccesos, Dato)
            For Each oRow As DataRow In dtAccesos.Rows
                ' Enabled, Visible and Habilitado are passed as strings and converted to the
                ' Boolean parameters.
                OcultarControles(frm, oRow("NombreControl").ToString, oRow("Enabled").ToString, oRow("Visible").ToString, oRow("Habilitado").ToString)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Searches depth-first through nested containers. Enable applies Valor to Enabled, and Visible
    ''' with Valor False disposes the control instead of hiding it. Exit Sub ends only the current
    ''' level, so after a match inside a container the outer loop goes on through its siblings.
    ''' </summary>
    Private Sub OcultarControles(ByVal ctrs As Control, ByVal Control As String, ByVal Enable As Boolean, ByVal Visible As Boolean, ByVal Valor As Boolean)

        Dim ctr As Control
        For Each ctr In ctrs.Controls

            If ctr.Name = "OcxSucursalesClientes1" Then
                Debug.Print("aqui)")
            End If

            'control especifico buscado
            If ctr.Name = Control Then
                If Enable = True Then
                    ctr.Enabled = Valor
                End If
                If Visible = True Then
                    If Valor = False Then
                        ctr.Dispose()
                    End If
                End If
                Exit Sub
            End If

            'control contenedor
            If ctr.Controls.Count > 0 Then
                OcultarControles(ctr, Control, Enable, Visible, Valor)
            End If

        Next

    End Sub


End Class
