' Builds an activation code for the machine from Windows Management Instrumentation data and
' checks it against the VTerminal view. The constructor fills HDDID with the volume serial number
' of the drive the executable runs from, CPUID with a processor's ProcessorId and NAME with the
' computer name, then joins them with spaces into CODIGO. TerminalHabilitadaBD rebuilds that same
' string from the properties and, on a match, writes the terminal's ID and description into the
' globals vgIDTerminal and vgTerminal. GetMotherBoard and Propiedades only write WMI properties to
' debug output, and GetNETID gathers MAC addresses into NETID but is not called by the
' constructor.
Imports System.Management
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Public Class CInfoHardware

    Public Property CPUID() As String
        Get
            Return newCPUID
        End Get
        Set(ByVal value As String)
            newCPUID = value
        End Set
    End Property
    Private newCPUID As String

    Public Property HDDID() As String
        Get
            Return newHDDID
        End Get
        Set(ByVal value As String)
            newHDDID = value
        End Set
    End Property
    Private newHDDID As String

    Public Property NETID() As String
        Get
            Return newNETID
        End Get
        Set(ByVal value As String)
            newNETID = value
        End Set
    End Property
    Private newNETID As String

    Public Property NAME() As String
        Get
            Return newNAME
        End Get
        Set(ByVal value As String)
            newNAME = value
        End Set
    End Property
    Private newNAME As String

    ''' <summary>
    ''' CODIGO is set by the constructor; TerminalHabilitadaBD does not read it and builds its own
    ''' copy of the code.
    ''' </summary>
    Public Property CODIGO() As String
        Get
            Return newCODIGO
        End Get
        Set(ByVal value As String)
            newCODIGO = value
        End Set
    End Property
    Private newCODIGO As String

    ''' <summary>
    ''' The drive comes from the first three characters of the executable path, so a program under
    ''' C:\ queries Win32_LogicalDisk.DeviceID="C:". Any exception is caught and ignored, leaving
    ''' HDDID as it was and skipping the GetMotherBoard call.
    ''' </summary>
    Public Sub GetHDSerial()
        Try

            ' Nota: desde windows 2000 para leer el Serial de disco duro se necesitan
            ' permisos administrativos, (se puede usar impersonalización)

            Dim FSO As New Scripting.FileSystemObject
            Dim oDrive As Scripting.Drive
            oDrive = FSO.GetDrive(Application.ExecutablePath.Substring(0, 3))

            Dim oDisk As New ManagementObject("Win32_LogicalDisk.DeviceID=""" & oDrive.DriveLetter & ":""")

            ' read the serial number property
            Dim serial As PropertyData =
                    oDisk.Properties("VolumeSerialNumber")
            '--- Mostrar todas las propiedades para fines de diagnostico
            Dim pdc As PropertyDataCollection
            Dim pd As PropertyData
            pdc = oDisk.Properties
            ' Every property is written as name and value, with "?" for null values; Debug.Print
            ' output appears only in builds with DEBUG defined.
            For Each pd In pdc
                If pd.Value Is Nothing = False Then
                    Debug.Print(pd.Name & ": " & pd.Value.ToString)
                Else
                    Debug.Print(pd.Name & ": " & "?")
                End If
            Next
            ' set the hardrive ID
            HDDID = serial.Value.ToString


            GetMotherBoard()

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the first non-empty ProcessorId among the processor instances and ignores later ones.
    ''' A null ProcessorId throws inside the Try, the exception is ignored, and CPUID keeps its
    ''' previous value.
    ''' </summary>
    Public Sub GetCPUId()
        Try
            Dim sCpuCod As String = String.Empty
            Dim sDiscoduroCod As String = String.Empty
            Dim mc As New ManagementClass("Win32_Processor")
            Dim mbc As ManagementObjectCollection = mc.GetInstances
            For Each mo As ManagementObject In mbc
                If sCpuCod = String.Empty Then sCpuCod = mo.Properties("ProcessorId").Value.ToString()
                Dim pdc As PropertyDataCollection
                Dim pd As PropertyData
                pdc = mo.Properties
                For Each pd In pdc
                    If pd.Value Is Nothing = False Then
                        Debug.Print(pd.Name & ": " & pd.Value.ToString)
                    Else
                        Debug.Print(pd.Name & ": " & "?")
                    End If
                Next
            Next

            CPUID = sCpuCod

        Catch

        End Try
    End Sub
    Public Sub GetMotherBoard()
        Try
            Dim mc As New ManagementClass("Win32_BaseBoard")
            Dim mbc As ManagementObjectCollection = mc.GetInstances

            For Each mo As ManagementObject In mbc
                Dim pdc As PropertyDataCollection
                Dim pd As PropertyData
                pdc = mo.Properties
                For Each pd In pdc
                    If pd.Value Is Nothing = False Then
                        Debug.Print(pd.Name & ": " & pd.Value.ToString)
                    Else
                        Debug.Print(pd.Name & ": " & "?")
                    End If

                Next
            Next
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Each adapter adds its MACAddress after a leading space and the previous NETID, so leading
    ''' spaces pile up: starting from Nothing, two adapters give "  mac1" and then "   mac1 mac2",
    ''' and adapters without a MAC add only spaces. NETID is never cleared, so a second call appends
    ''' the adapters again.
    ''' </summary>
    Public Sub GetNETID()


        Try
            Dim query As String = "Select * From Win32_NetworkAdapter"
            Dim objMOS As New ManagementObjectSearcher(query)

            Dim objMOC As ManagementObjectCollection = objMOS.Get
            For Each mgtObj As ManagementObject In objMOC
                NETID = " " & NETID & " " & mgtObj("MACAddress")
            Next

        Catch

        End Try
    End Sub

    Public Sub GetNAME()

        NAME = My.Computer.Name

    End Sub

    ''' <summary>
    ''' CODIGO must be built after the three lookups. A lookup that failed leaves its part as
    ''' Nothing, which string concatenation treats as empty, so the code keeps both separating
    ''' spaces, for example "CAJA1  1234" when the CPU ID could not be read.
    ''' </summary>
    Public Sub New()
        GetHDSerial()
        GetCPUId()
        GetNAME()
        CODIGO = NAME + " " + CPUID + " " + HDDID
    End Sub

    ''' <summary>
    ''' Returns False when the query gives no table or no row for this entity and code; single
    ''' quotes in the code are doubled so it can sit inside the SQL literal. When the matching
    ''' terminal has Activado False, a message box is shown and End stops the whole application, so
    ''' the method does not return in that case.
    ''' </summary>
    Public Function TerminalHabilitadaBD(Optional ByVal CadenaConexion As String = "") As Boolean

        Dim CSistema As New CSistema
        'Armamos la cadena SQL con los campos especificos
        Dim SQL As String

        Dim CodigoActivacion As String = NAME + " " + CPUID + " " + HDDID

        SQL = "Select TOP 1 *  From VTerminal Where IDEntidad=" & vgIDEntidad & " And CodigoActivacion='" & CodigoActivacion.Replace("'", "''") & "'  "
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, CadenaConexion, 30, True, True, True)

        If dt Is Nothing Then
            Return False

        End If

        If dt.Rows.Count = 0 Then
            Return False
        End If

        If CBool(dt.Rows(0)("Activado")) = False Then
            XtraMessageBox.Show("Este equipo no esta habilitado en la base de datos para utilizar el sistema!", "Inhabilitado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End

        End If

        Dim dr As DataRow = dt.Rows(0)

        ' The terminal globals are assigned only on this successful path.
        vgIDTerminal = dr("ID")
        vgTerminal = dr("Descripcion")
        Return True

    End Function

    ''' <summary>
    ''' Writes the properties of every instance of each listed WMI class to debug output. The list
    ''' is split on single spaces, so double spaces yield empty names; each name is handled inside
    ''' its own Try, so a class that cannot be read is skipped and the loop goes on to the next.
    ''' </summary>
    Private Sub Propiedades()
        Dim strPropiedades As String = "Win32_1394Controller Win32_1394ControllerDevice Win32_AccountSID " & _
    "Win32_ActionCheck Win32_ActiveRoute Win32_AllocatedResource " & _
    "Win32_ApplicationCommandLine Win32_ApplicationService Win32_AssociatedBattery Win32_AssociatedProcessorMemory " & _
    "Win32_AutochkSetting Win32_BaseBoard Win32_Battery Win32_Binary " & _
    "Win32_BindImageAction Win32_BIOS Win32_BootConfiguration Win32_Bus  " & _
    "Win32_CacheMemory Win32_CDROMDrive Win32_CheckCheck " & _
    "Win32_CIMLogicalDeviceCIMDataFile Win32_ClassicCOMApplicationClasses Win32_ClassicCOMClass Win32_ClassicCOMClassSetting " & _
    "Win32_ClassicCOMClassSettings Win32_ClassInforAction " & _
    "Win32_ClientApplicationSetting Win32_CodecFile " & _
    "Win32_COMApplicationSettings Win32_COMClassAutoEmulator Win32_ComClassEmulator " & _
    "Win32_CommandLineAccess Win32_ComponentCategory Win32_ComputerSystem " & _
    "Win32_ComputerSystemProcessor Win32_ComputerSystemProduct " & _
    "Win32_ComputerSystemWindowsProductActivationSetting " & _
    "Win32_Condition Win32_ConnectionShare Win32_ControllerHastHub " & _
    "Win32_CreateFolderAction Win32_CurrentProbe Win32_DCOMApplicatio"
        Dim nombresClases() As String = strPropiedades.Split(" ")
        Dim i As Integer
        For i = 0 To (nombresClases.GetLength(0)) - 1
            Try
                Debug.Print(vbNewLine)
                Debug.Print(vbNewLine)
                Debug.Print(nombresClases(i))
                Dim mc As New ManagementClass(nombresClases(i))

                Dim moc As ManagementObjectCollection
                moc = mc.GetInstances
                Dim mo As ManagementObject
                For Each mo In moc
                    Dim pdc As PropertyDataCollection
                    Dim pd As PropertyData
                    pdc = mo.Properties
                    For Each pd In pdc
                        If pd.Value Is Nothing = False Then
                            Debug.Print(pd.Name & ": " & pd.Value.ToString)
                        Else
                            Debug.Print(pd.Name & ": " & "?")
                        End If

                    Next
                Next
            Catch ex As Exception
            End Try
        Next

    End Sub

End Class
