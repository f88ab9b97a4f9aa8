' Runs a slow database query, or generates an electronic document, on a BackgroundWorker while a
' frmProgressBar bound to the same worker is shown over FormPadre. ExecuteAsync or ExecuteAsyncDE
' attaches the matching work and completion handlers, starts the worker and then shows the
' progress form. The completion handlers close the first open frmProgressBar and report the
' outcome through events. The query or transaction properties must be set before starting; dt and
' Procesado hold the results.
Imports System.ComponentModel

Public Class CAsync

    Private WithEvents _worker As BackgroundWorker

    Public Property _sistema As CSistema
    Public Property _consulta As String
    Public Property _vConexion As String
    Public Property _timeout As Integer

    Public Property dt As DataTable
    Public Property Procesado As Boolean
    Public Property IDTransaccionFactura As Integer

    Public Property FormPadre As System.Windows.Forms.Form

    Event ListadoCompletado(ByVal _dt As DataTable)
    Event ListadoCancelado()
    Event DECompletado()
    Event DEError(ByVal _Mensaje As String)

    Public Sub New()
        _worker = New BackgroundWorker
        _worker.WorkerSupportsCancellation = True
    End Sub

    Public Sub ExecuteAsync()

        Dim fm As New frmProgressBar(_worker)

        AddHandler _worker.DoWork, AddressOf Worker_DoWork
        AddHandler _worker.RunWorkerCompleted, AddressOf Worker_RunWorkerCompleted

        ' Starting the worker before showing the form lets the query run while the form is on
        ' screen.
        _worker.RunWorkerAsync()

        FGMostrarFormulario(FormPadre, fm, "Consultando a la Base de Datos", Windows.Forms.FormBorderStyle.FixedSingle, Windows.Forms.FormStartPosition.CenterScreen, True, False, True)

    End Sub

    Public Sub ExecuteAsyncDE()

        ' ReportProgress in Worker_DoWorkDE throws InvalidOperationException unless progress
        ' reporting is enabled here.
        _worker.WorkerReportsProgress = True
        _worker.WorkerSupportsCancellation = True

        Dim fm As New frmProgressBar(_worker)

        AddHandler _worker.DoWork, AddressOf Worker_DoWorkDE
        AddHandler _worker.RunWorkerCompleted, AddressOf Worker_RunWorkerCompletedDE

        _worker.RunWorkerAsync()

        FGMostrarFormulario(FormPadre, fm, "Generando Documento Electronico", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)

        ' Cancellation is checked only once, before the query starts; a request made after that
        ' point lets the query finish.
        If _worker.CancellationPending = True Then

            e.Cancel = True

        Else

            Dim dtResultado As DataTable
            dtResultado = _sistema.ExecuteToDataTable(_consulta, _vConexion, _timeout, True, True, True)
            e.Result = dtResultado

            ' dt is set on the worker thread, and it is the table that is later passed to
            ' ListadoCompletado.
            dt = dtResultado


            Procesado = True

        End If

    End Sub

    Private Sub Worker_DoWorkDE(ByVal sender As Object, ByVal e As DoWorkEventArgs)

        If _worker.CancellationPending = True Then

            e.Cancel = True

        Else

            Dim DE As New CDE
            DE.IDTransaccion = IDTransaccionFactura

            _worker.ReportProgress(10)
            DE.GenerarArchivo()

            _worker.ReportProgress(40)
            ' Throwing here makes the completion handler see e.Error and raise DEError with this
            ' message instead of DECompletado.
            If DE.EnviarDE(False) = False Then
                Throw New Exception("No se pudo enviar el documento electronico")
            End If

            _worker.ReportProgress(80)
            ' The document is printed only when automatic invoice printing is configured and no
            ' print dialog is expected.
            If vgConfiguracionesTPV("ImpresionAutomaticaFactura") = True And vgCuadroDialogoAlImprimir = False Then
                DE.KuDE(CDE.ENUMKudeOperacion.Imprimir)
            End If

            _worker.ReportProgress(100)

            Procesado = True

        End If

    End Sub

    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)

        ' Both cancellation and error raise ListadoCancelado, so listeners can tell them apart
        ' only through the message box.
        If e.Cancelled = True Then

            MessageBox.Show("Operación cancelada")
            RaiseEvent ListadoCancelado()

        ElseIf e.Error IsNot Nothing Then

            MessageBox.Show("Error: " + e.Error.Message)
            RaiseEvent ListadoCancelado()

        Else


            Dim dtResultado As DataTable = e.Result


            ' Only the first open frmProgressBar is closed, found by its type rather than by the
            ' instance created in ExecuteAsync.
            For Each fm As Form In Application.OpenForms
                If TypeOf fm Is frmProgressBar Then

                    fm.Close()

                    Exit For

                End If
            Next

            RaiseEvent ListadoCompletado(dt)

        End If

    End Sub

    Private Sub Worker_RunWorkerCompletedDE(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)

        If e.Cancelled = True Then


            RaiseEvent DEError("Operacion cancelada!")

        ElseIf e.Error IsNot Nothing Then

            RaiseEvent DEError("Error: " + e.Error.Message)

        Else

            Procesado = True

            For Each fm As Form In Application.OpenForms
                If TypeOf fm Is frmProgressBar Then

                    fm.Close()

                    Exit For

                End If
            Next

            RaiseEvent DECompletado()

        End If

    End Sub
End Class
