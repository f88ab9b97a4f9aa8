Public Class frmDialogoEspera

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ' Propiedades públicas
    Public Property Mensaje As String              ' Mensaje a mostrar
    Public Property TiempoEspera As Integer        ' Tiempo de espera en segundos
    ''' <summary>
    ''' Stays False unless Aceptar is clicked, so a timeout reads the same as Salir.
    ''' </summary>
    Public Property Procesado As Boolean = False   ' Indica si el usuario hizo click en "Aceptar"

    ' Variables internas
    Private SegundosRestantes As Integer
    Private WithEvents temporizador As New Timer

    ' Método para inicializar el diálogo
    Public Sub Inicializar()

        ' Establecer el mensaje y el tiempo de espera
        lblMensaje.Text = Mensaje
        ' Set Mensaje and TiempoEspera before calling this. Zero or less still closes on the first
        ' tick, one second later.
        SegundosRestantes = TiempoEspera

        ' Configurar el temporizador
        lblContador.Text = "Cierre automático en: " & SegundosRestantes.ToString & " seg"
        temporizador.Interval = 1000
        temporizador.Start()

    End Sub

    Private Sub frmDialogoEspera_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    ' Evento que se dispara cada vez que el temporizador "avanza"
    Private Sub temporizador_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles temporizador.Tick

        ' Disminuir el tiempo de espera
        SegundosRestantes -= 1
        lblContador.Text = "Cierre automático en: " & SegundosRestantes.ToString & " seg"

        ' Si el tiempo de espera se agota, se cierra como con el botón "Salir"
        If SegundosRestantes <= 0 Then
            temporizador.Stop()
            Procesado = False
            Me.Close()
        End If

    End Sub

    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Matches the button captions set in the designer; renaming a caption makes its click do
        ' nothing, since there is no Case Else.
        Select Case e.Button.Properties.Caption

            Case "Aceptar"
                Procesado = True
                temporizador.Stop()
                Me.Close()
            Case "Salir"
                Procesado = False
                temporizador.Stop()
                Me.Close()
        End Select

    End Sub

    ' Detener el temporizador al cerrar el diálogo por cualquier medio
    Private Sub frmDialogoEspera_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        temporizador.Stop()
    End Sub

    ' Liberar el temporizador al destruir el formulario
    Private Sub frmDialogoEspera_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        temporizador.Dispose()
    End Sub

End Class
