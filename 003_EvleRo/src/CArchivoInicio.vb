''' <summary>
''' Wraps the kernel32 ANSI profile functions. IniGet and IniWrite without a file use the INI named
''' after the product in the program folder; the file-first overloads and the other methods take
''' the file path from the caller.
''' </summary>
Public Class CArchivoInicio

    ''' <summary>
    ''' Scratch buffer shared by IniGetSection and IniGetSections. Each call overwrites it, so those
    ''' two methods must not run at the same time on one instance.
    ''' </summary>
    Private sBuffer As String
    ''' <summary>
    ''' Default INI path, set once by the constructor and used by the IniGet and IniWrite overloads
    ''' that take no file name.
    ''' </summary>
    Private Path As String
    Private Declare Function GetPrivateProfileSectionNames Lib "kernel32" Alias "GetPrivateProfileSectionNamesA" (ByVal lpszReturnBuffer As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function GetPrivateProfileSection Lib "kernel32" Alias "GetPrivateProfileSectionA" (ByVal lpAppName As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Key as Integer: passing 0 sends a null pointer, for which the API copies every key name in
    ''' the section instead of one value.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As Integer, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Value as Integer: passing 0 sends a null value, which makes the API delete the key.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Key and value as Integer: passing 0 for the key sends a null key, which makes the API delete
    ''' the whole section.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As Integer, ByVal lpString As Integer, ByVal lpFileName As String) As Integer
    Sub New()
        ' For a product named Caja this gives <program folder>\Caja.INI. The folder comes from the
        ' application info, not from AppPath.
        Path = My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".INI"
    End Sub

    Public Sub IniDeleteKey(ByVal sIniFile As String, ByVal sSection As String, Optional ByVal sKey As String = "")

        ' An empty key takes the null-key overload, so calling IniDeleteKey without a key removes
        ' the whole section, just as IniDeleteSection does.
        If Len(sKey) = 0 Then
            WritePrivateProfileString(sSection, 0, 0, sIniFile)
        Else
            WritePrivateProfileString(sSection, sKey, 0, sIniFile)
        End If
    End Sub

    Public Sub IniDeleteSection(ByVal sIniFile As String, ByVal sSection As String)

        WritePrivateProfileString(sSection, 0, 0, sIniFile)
    End Sub

    Public Function IniGet(ByVal sSection As String, ByVal sKeyName As String, Optional ByVal sDefault As String = "") As String
        Return IniGet(Path, sSection, sKeyName, sDefault)
    End Function

    ''' <summary>
    ''' Reads one value into a 255-character buffer, and the API truncates longer values to fit. A
    ''' return of 0 covers both a missing key and a key set to an empty value, and both give
    ''' sDefault.
    ''' </summary>
    Public Function IniGet(ByVal sFileName As String, ByVal sSection As String, ByVal sKeyName As String, ByVal sDefault As String) As String
        Dim nLength As Integer
        Dim sRet As String
        sRet = New String(ControlChars.NullChar, 255)
        nLength = GetPrivateProfileString(sSection, sKeyName, sDefault, sRet, Len(sRet), sFileName)
        If nLength = 0 Then
            IniGet = sDefault
        Else
            ' nLength is the count of characters copied, so Left$ drops the unused null padding.
            IniGet = Left$(sRet, nLength)
        End If
    End Function

    Public Sub IniWrite(ByVal sSection As String, ByVal sKeyName As String, ByVal sValue As String)

        IniWrite(Path, sSection, sKeyName, sValue)
    End Sub

    Public Sub IniWrite(ByVal sFileName As String, ByVal sSection As String, ByVal sKeyName As String, ByVal sValue As String)

        ' Nothing deletes the key; it goes as a null pointer through the Integer overload, since a
        ' null String can't be marshalled by reference under Mono.
        If sValue Is Nothing Then
            WritePrivateProfileString(sSection, sKeyName, 0, sFileName)
        Else
            WritePrivateProfileString(sSection, sKeyName, sValue, sFileName)
        End If
    End Sub

    ''' <summary>
    ''' Entries are split on both nulls and '=', so a=1 and b=2 come back as a, 1, b, 2. A value
    ''' that holds '=' or a line without one shifts that pairing. An empty or missing section gives
    ''' a one-element array holding Nothing.
    ''' </summary>
    Public Function IniGetSection(ByVal sFileName As String, ByVal sSection As String) As String()

        Dim arResult() As String
        ReDim arResult(0)
        ' Create a buffer
        sBuffer = New String(ControlChars.NullChar, 32767)
        Dim i As Integer = GetPrivateProfileSection(sSection, sBuffer, sBuffer.Length, sFileName)

        If i > 0 Then
            ' i counts the characters copied. Cutting at i - 1 and trimming removes the trailing
            ' separator and padding before the split.
            sBuffer = sBuffer.Substring(0, i - 1).TrimEnd()
            arResult = sBuffer.Split(New [Char]() {ControlChars.NullChar, "="c})
        End If

        Return arResult

    End Function

    ''' <summary>
    ''' Returns one section name per element. With no sections or no file, the result is a
    ''' one-element array holding Nothing.
    ''' </summary>
    Public Function IniGetSections(ByVal sFileName As String) As String()
        Dim arResult() As String
        ReDim arResult(0)

        ' Create a buffer
        sBuffer = New String(ControlChars.NullChar, 32767)
        Dim i As Integer = GetPrivateProfileSectionNames(sBuffer, sBuffer.Length, sFileName)

        If i > 0 Then
            ' Trim buffer
            sBuffer = sBuffer.Substring(0, i - 1).TrimEnd()
            ' Split on null 
            arResult = sBuffer.Split(New [Char]() {ControlChars.NullChar})
        End If
        Return arResult
    End Function

    ''' <summary>
    ''' Returns the folder of the executing assembly, with a trailing backslash only when backSlash
    ''' is True. The method is Shared, so it needs no instance.
    ''' </summary>
    Public Shared Function AppPath(Optional ByVal backSlash As Boolean = False) As String
        Dim tmp As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If backSlash = True Then
            tmp += "\"
        End If

        Return tmp
    End Function
End Class
