' Shows a save-in-progress dialog that closes itself: on load it displays a fixed waiting message,
' and timer ticks then swap in Titulo and Texto and finally close the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Public Class frmMensajeGuardado
    Sub New()
        InitializeComponent()

    End Sub
#Region " Properties "

    Property Texto As String
    Property Titulo As String
    Dim Val1 As Integer
  
#End Region

#Region " Events "

    ''' <summary>
    ''' The checks compare the label text written from Val1, so tick 1 shows Titulo and Texto and
    ''' tick 2 closes the form.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Val1 += 1
        lblSegundos.Text = Val1.ToString
        If lblSegundos.Text = "1" Then
            ProgressPanel1.Caption = Titulo : ProgressPanel1.Description = Texto
        End If
        If lblSegundos.Text = "2" Then
            Timer1.Stop() : Me.Close()
        End If
    End Sub

    Private Sub frmMensajeGuardado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblSegundos.Text = "0"
        ProgressPanel1.Caption = "Por favor espere"
        ProgressPanel1.Description = "Guardando..."
        Val1 = 0
        lblSegundos.Text = Val1.ToString
        ' With a 1000 ms interval, the form closes roughly two seconds after loading.
        Timer1.Enabled = True : Timer1.Interval = 1000
    End Sub

#End Region

End Class
