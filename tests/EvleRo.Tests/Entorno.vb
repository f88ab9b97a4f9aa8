Imports System.Reflection

''' <summary>
''' Una carpeta con los tres archivos XML que escribe la pantalla de venta de 002 (Datos) y el INI de
''' 003 apuntando a ella; los mensajes que el programa muestra se registran y se cierran solos, y los
''' demas dialogos modales los contesta la prueba con Responder.
''' </summary>
Public Module Entorno

    Public ReadOnly Mensajes As New List(Of String)
    Public Responder As Action(Of Form)
    Public Carpeta As String
    <ThreadStatic> Private Vigia As Timer
    Private Const Privado As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Public Sub Preparar(Optional ByVal ConRuta As Boolean = True)
        Carpeta = Path.Combine(Path.GetTempPath, "EvleRo." & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Carpeta)
        For Each Archivo As String In {"Producto.XML", "Ticket.XML", "DetalleTicket.XML"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", Archivo), Path.Combine(Carpeta, Archivo))
        Next
        Dim Ini As New CArchivoInicio
        Ini.IniWrite("CONFIG", "PATH", If(ConRuta, Carpeta, ""))
        Ini.IniWrite("IMPRESORAS", "TICKET", "")
        vgImpresoraTicket = ""
        Mensajes.Clear()
        Responder = Nothing
        If Vigia Is Nothing Then
            Vigia = New Timer With {.Interval = 200}
            AddHandler Vigia.Tick, AddressOf Atender
            Vigia.Start()
        End If
    End Sub

    Public Function Abrir() As frmPrincipal
        Dim frm As New frmPrincipal
        frm.Show()
        Return frm
    End Function

    Public Sub CerrarFormularios()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            frm.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a key on a control as if it were typed there.</summary>
    Public Sub Tecla(ByVal Control As Control, ByVal Key As Keys, Optional ByVal Evento As String = "OnKeyDown")
        GetType(Control).GetMethod(Evento, Privado).Invoke(Control, {New KeyEventArgs(Key)})
    End Sub

    ''' <summary>Chooses a folder in Mono's FolderBrowserDialog and accepts it.</summary>
    Public Sub ElegirCarpeta(ByVal frm As Form, ByVal Ruta As String)
        Dim Dialogo As Object = frm.GetType.GetField("owner", Privado).GetValue(frm)
        Dialogo.GetType.GetField("selectedPath", Privado).SetValue(Dialogo, Ruta)
        CType(Dialogo.GetType.GetField("okButton", Privado).GetValue(Dialogo), Button).PerformClick()
    End Sub

    Private Sub Atender(sender As Object, e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            If frm.GetType.Name = "MessageBoxForm" Then
                Mensajes.Add(CStr(frm.GetType.GetField("msgbox_text", Privado)?.GetValue(frm)))
                frm.Close()
            ElseIf frm.Modal AndAlso Responder IsNot Nothing Then
                Dim Respuesta As Action(Of Form) = Responder
                Responder = Nothing
                Respuesta(frm)
            End If
        Next
    End Sub

End Module
