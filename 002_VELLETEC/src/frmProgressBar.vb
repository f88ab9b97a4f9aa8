Imports System.ComponentModel

''' <summary>
''' Shows the progress of the BackgroundWorker that CAsync runs (a query, or the electronic
''' document steps that report 10, 40, 80 and 100) and closes itself when the work ends. Cancelar
''' asks the worker to stop when it allows it.
''' </summary>
Public Class frmProgressBar

    Private WithEvents Worker As BackgroundWorker
    Private Terminado As Boolean = False

    Public Sub New(ByVal Worker As BackgroundWorker)

        InitializeComponent()
        Me.Worker = Worker

    End Sub

    Sub Inicializar()

        Me.KeyPreview = True
        pbProgreso.EditValue = 0
        ' A worker that reports no progress shows the waiting panel only.
        pbProgreso.Visible = Worker.WorkerReportsProgress
        btnCancelar.Visible = Worker.WorkerSupportsCancellation

    End Sub

    Sub Cancelar()

        If Worker.WorkerSupportsCancellation = True And Worker.IsBusy = True Then
            Worker.CancelAsync()
            ProgressPanel1.Description = "Cancelando..."
        End If

    End Sub

    Private Sub frmProgressBar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmProgressBar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The work may have ended before the form was shown.
        If Terminado = True Then
            Me.Close()
        End If
    End Sub

    Private Sub Worker_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles Worker.ProgressChanged
        pbProgreso.EditValue = e.ProgressPercentage
    End Sub

    Private Sub Worker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        Terminado = True
        If Me.Visible = True Then
            Me.Close()
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub frmProgressBar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = vgKeyCerrar Then
            Cancelar()
        End If
    End Sub

    Private Sub frmProgressBar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The form stays while the work runs; it closes when the worker completes.
        If Terminado = False And e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Cancelar()
        End If
    End Sub

End Class
