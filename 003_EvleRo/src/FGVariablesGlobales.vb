''' <summary>
''' Shared settings: ticket printer, automatic printing flag, print format, application name.
''' </summary>
Module FGVariablesGlobales
    Public vgImpresoraTicket As String
    Public vgImprimirAutomaticamente As Boolean
    Public vgImpresoraFormato As String

    Public VGSoftwareNombre As String = "Sistema TPV"
End Module
