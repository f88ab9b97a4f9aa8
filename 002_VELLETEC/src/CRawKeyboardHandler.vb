Imports System.Runtime.InteropServices
Imports System.Windows.Forms
''' <summary>
''' Turns key-downs from the keyboard whose device handle equals TecladoPOS into function keys F8,
''' F9, F2, F3 and F4, raised through KeyPressed. While Configurando is True, every keyboard passes
''' the filter.
''' </summary>
Public Class CRawKeyboardHandler
    Private Declare Function RegisterRawInputDevices Lib "user32.dll" (pRawInputDevice() As RAWINPUTDEVICE, uiNumDevices As UInteger, cbSize As Integer) As Boolean

    'Declaración del método GetRawInputData de la API de Windows. 
    Private Declare Function GetRawInputData Lib "user32.dll" (hRawInput As IntPtr, uiCommand As Integer, pData As IntPtr, ByRef pcbSize As Integer, cbSizeHeader As Integer) As Integer

#Region "Declaraciones de la API de Windows"

    Private Const WM_INPUT As Integer = &HFF
    Private Const RID_INPUT As Integer = &H10000003
    Private Const RIM_TYPEKEYBOARD As Integer = 1

#End Region

#Region "Estructuras de la API de Windows"

    ''' <summary>
    ''' The field order and sizes must match the native raw-input layouts. hDevice and wParam are
    ''' IntPtr, so the header has the right size in both 32-bit and 64-bit processes.
    ''' </summary>
    Private Structure RAWINPUT

        Public header As RAWINPUTHEADER
        Public keyboard As RAWKEYBOARD

    End Structure

    Private Structure RAWINPUTDEVICE

        Public usUsagePage As UShort
        Public usUsage As UShort
        Public dwFlags As Integer
        Public hwndTarget As IntPtr

    End Structure

    Private Structure RAWINPUTHEADER

        Public dwType As Integer
        Public dwSize As Integer
        Public hDevice As IntPtr
        Public wParam As IntPtr

    End Structure

    Private Structure RAWKEYBOARD

        Public MakeCode As UShort
        Public Flags As UShort
        Public Reserved As UShort
        Public VKey As UShort
        Public Message As UInteger
        Public ExtraInformation As UInteger

    End Structure

#End Region

#Region "Evento KeyPressed"
    ''' <summary>
    ''' Delegado para el evento KeyPressed
    ''' </summary>
    Public Delegate Sub KeyPressedEventHandler(ByVal sender As Object, ByVal e As RawKeyEventArgs)

    ''' <summary>
    ''' Evento KeyPressed
    ''' </summary>
    Public Event KeyPressed As KeyPressedEventHandler

#End Region

    ''' <summary>
    ''' TecladoPOS is compared with RAWINPUTHEADER.hDevice, the device handle of the keyboard.
    ''' </summary>
    Property TecladoPOS As Integer
    Property Configurando As Boolean

    Public Class RawKeyEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Identificador único del teclado que presionó la tecla.
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        Public Property KeyboardId As IntPtr
        ''' <summary>
        ''' La tecla que se presionó.
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        Public Property Key As Keys
        ''' <summary>
        ''' Su valor establecido como verdadero, suprime los mensajes de teclado normales, 
        ''' impidiendo que otros programas se den cuenta de la entrada del teclado.
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        Public Property SuppressCharacter As Boolean

        Public Sub New(ByVal keyboardId As IntPtr, ByVal key As Keys)
            Me.KeyboardId = keyboardId
            Me.Key = key
            Me.SuppressCharacter = False
        End Sub
    End Class

    ''' <summary>
    ''' Este método registra el formulario para recibir actualizaciones raw de teclado.
    ''' </summary>
    ''' <param name="hwnd">Identificador de la ventana en que queremos recibir las actualizaciones.</param>
    Public Sub RegisterKeyboardDevices(ByVal hwnd As IntPtr)
        ' Registre el formulario para recibir actualizaciones  de dispositivos raw.
        Dim rid(0) As RAWINPUTDEVICE
        ' Usage page 1, usage 6 is the HID generic-desktop keyboard, so all keyboards are
        ' registered.
        rid(0).usUsagePage = 1
        rid(0).usUsage = 6
        rid(0).dwFlags = 0 'incluir el estilo RIDEV_NOLEGACY corregiría las actualizaciones de los controles de navegación por el formulario que estamos ocultando
        ' Without RIDEV_INPUTSINK, WM_INPUT reaches this window only while it is in the
        ' foreground.
        rid(0).hwndTarget = hwnd

        ' Declare implies SetLastError, so GetLastWin32Error reports the failure of this call.
        If Not RegisterRawInputDevices(rid, CUInt(rid.Length), Marshal.SizeOf(GetType(RAWINPUTDEVICE))) Then
            Throw New Exception("Error al registrar dispositivos RAW: " & Marshal.GetLastWin32Error())
        End If
    End Sub

    ''' <summary>
    ''' Procese los mensajes de entrada del teclado del Windows Message de forma directa. 
    ''' Génere eventos a continuación con respecto a los datos de entrada del teclado.
    ''' </summary>
    ''' <param name="m">Windows Message que se filtrarán esperando los mensajes de teclado.</param>
    Public Sub ProcessRawInputMessage(ByVal m As Message)
        ' The caller passes every message from WndProc here; anything other than WM_INPUT is
        ' ignored.
        If Not m.Msg = WM_INPUT Then Return

        Const KEY_UP As UInteger = 1
        Const WM_KEYDOWN As UInteger = &H100
        Dim dwSize As Integer = 0, iResult As Integer = 0

        ' The first call, with a null buffer, only reports the required size in dwSize. The second
        ' call fills the buffer and returns the bytes copied, or -1 on failure, which fails the >
        ' 0 test.
        iResult = GetRawInputData(m.LParam, RID_INPUT, IntPtr.Zero, dwSize, Marshal.SizeOf(GetType(RAWINPUTHEADER)))
        If (iResult = 0 AndAlso dwSize > 0) Then

            ' Finally frees this memory even on the Exit Sub paths inside the Try.
            Dim iBuffer As IntPtr = Marshal.AllocHGlobal(dwSize)
            Try
                If (GetRawInputData(m.LParam, RID_INPUT, iBuffer, dwSize, Marshal.SizeOf(GetType(RAWINPUTHEADER))) > 0) Then

                    Dim riInput As RAWINPUT = CType(Marshal.PtrToStructure(iBuffer, GetType(RAWINPUT)), RAWINPUT)

                    If (riInput.header.dwType = RIM_TYPEKEYBOARD) Then
                        ' Only key-down is handled, so each press raises one event; held keys
                        ' repeat through auto-repeat key-downs.
                        If (riInput.keyboard.Message = WM_KEYDOWN) Then
                            Dim key As Keys = CType(riInput.keyboard.VKey, Keys)
                            Dim KeyboardId As IntPtr = riInput.header.hDevice
                            ' Outside configuration mode, only the POS keyboard is processed.
                            If KeyboardId <> TecladoPOS And Configurando = False Then Exit Sub
                            Select Case key
                                ' Enter and Add leave SuppressCharacter False, while Divide,
                                ' Multiply and NumPad0 set it. This class does not block the
                                ' keystroke itself; the KeyPressed handler has to act on that
                                ' flag.
                                Case Keys.Enter
                                    RaiseEvent KeyPressed(Me, New RawKeyEventArgs(KeyboardId, Keys.F8))


                                Case Keys.Add
                                    RaiseEvent KeyPressed(Me, New RawKeyEventArgs(KeyboardId, Keys.F9))


                                Case Keys.Divide
                                    Dim args As New RawKeyEventArgs(KeyboardId, Keys.F2)
                                    args.SuppressCharacter = True
                                    RaiseEvent KeyPressed(Me, args)

                                Case Keys.Multiply ' 106
                                    Dim args As New RawKeyEventArgs(KeyboardId, Keys.F3)
                                    args.SuppressCharacter = True
                                    RaiseEvent KeyPressed(Me, args)

                                Case Keys.NumPad0
                                    Dim args As New RawKeyEventArgs(KeyboardId, Keys.F4)
                                    args.SuppressCharacter = True
                                    RaiseEvent KeyPressed(Me, args)

                                ' Keys with no mapping raise no event.
                                Case Else
                                    m.Result = IntPtr.Zero
                                    Exit Sub

                            End Select

                        End If

                    End If

                End If
            Finally
                Marshal.FreeHGlobal(iBuffer)
            End Try
        End If
    End Sub

End Class
