''' <summary>
''' Dialog that collects a reason text: on load it pre-fills a default reason chosen by Titulo,
''' accepting stores the text in Motivo and sets Procesado before closing, and cancelling closes
''' with Procesado False, so callers set Titulo first and read both properties after it closes.
''' </summary>
Public Class frmFacturacionElectronicaInutilizacion
    Public Property Titulo As String
    Public Property Motivo As String
    ''' <summary>
    ''' Starts False, so closing the window any other way also reads as not processed.
    ''' </summary>
    Public Property Procesado As Boolean = False

    ''' <summary>
    ''' Titulo must be set beforehand or ToUpper throws; the match ignores case, and other titles
    ''' leave the reason box unchanged.
    ''' </summary>
    Public Sub Inicializar()
        Me.LabelControl1.Text = Me.Titulo.ToUpper

        If Me.Titulo.ToUpper = "INUTILIZAR" Then
            Me.txtMotivo.Text = "Se inutiliza la numeración por error de generacion en software"
        End If

        If Me.Titulo.ToUpper = "ANULAR" Then
            Me.txtMotivo.Text = "Error en la confeccion del documento"
        End If
    End Sub

    Public Sub Procesar()
        ' Only an exactly empty text blocks acceptance; whitespace-only text is accepted.
        If Me.txtMotivo.Text = "" Then
            MessageBox.Show("Favor complete la el motivo para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Else
            Me.Motivo = CStr(Me.txtMotivo.EditValue)
            Me.Procesado = True
            Me.Close()
        End If
    End Sub

    Public Sub Cancelar()
        Me.Procesado = False
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Procesar()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Cancelar()
    End Sub

    Private Sub frmFacturacionElectronicaInutilizacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
End Class
