Namespace TPVLIB

    ''' <summary>
    ''' The user's appearance settings, kept in the program's INI file under [APARIENCIA].
    ''' </summary>
    Public Class UserSettings

        Dim CArchivoInicio As New CArchivoInicio

        ''' <summary>
        ''' The name of the skin chosen by the user, "" while none was saved.
        ''' </summary>
        Public Property SkinName As String
            Get
                Return CArchivoInicio.IniGet(VGArchivoINI, "APARIENCIA", "SKIN", "")
            End Get
            Set(ByVal value As String)
                CArchivoInicio.IniWrite(VGArchivoINI, "APARIENCIA", "SKIN", value)
            End Set
        End Property

    End Class

End Namespace
