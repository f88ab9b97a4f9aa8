Imports System.Data.SqlClient

''' <summary>
''' Lo que una licencia concedida deja establecido (la conexion al servidor de la base de datos y la
''' entidad 1 de los datos de demostracion, con esta terminal registrada), y un registro de los
''' mensajes que el programa muestra, que se cierran solos para que las pruebas no queden esperando.
''' </summary>
Public Module Entorno

    Public ReadOnly Mensajes As New List(Of String)
    <ThreadStatic> Private Vigia As Timer

    Public Sub Preparar()
        vgNombreServidor = "127.0.0.1,1433"
        vgNombreBaseDatos = "VELLETEC"
        vgCadenaConexion = "Data Source=127.0.0.1,1433;Initial Catalog=VELLETEC;User Id=sa;Password=x;Connection Timeout=10"
        vgIDEntidad = 1
        Ejecutar("Update Terminal Set CodigoActivacion=@Codigo Where IDEntidad=1 And ID=1", New SqlParameter("@Codigo", New CInfoHardware().CODIGO))
        Mensajes.Clear()
        If Vigia Is Nothing Then
            Vigia = New Timer With {.Interval = 200}
            AddHandler Vigia.Tick, AddressOf CerrarMensajes
            Vigia.Start()
        End If
    End Sub

    Public Sub Ejecutar(SQL As String, ParamArray Parametros() As SqlParameter)
        Using cn As New SqlConnection(vgCadenaConexion), cmd As New SqlCommand(SQL, cn)
            cmd.Parameters.AddRange(Parametros)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub CerrarFormularios()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            frm.Close()
        Next
        Application.DoEvents()
    End Sub

    Private Sub CerrarMensajes(sender As Object, e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            If frm.GetType.Name = "MessageBoxForm" Then
                Dim Texto = frm.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(frm.Text & ": " & CStr(Texto?.GetValue(frm)))
                frm.Close()
            End If
        Next
    End Sub

End Module
