Imports DevExpress.XtraEditors.DXErrorProvider

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters
Imports Newtonsoft.Json.Serialization

Public Class frmComandaMonitor

    '------------------------------------------------------------------------------------------
    'CLASES A USAR
    '------------------------------------------------------------------------------------------
    Dim CSistema As New CSistema
    Dim CMHilo As New CMHilo

    '------------------------------------------------------------------------------------------
    'VARIABLES A USAR
    '------------------------------------------------------------------------------------------

#Region "PUBLIC_FUNCTIONS"

    ''' <summary>
    ''' Runs on load and again on every ACTUALIZAR click, so these three steps must work when
    ''' repeated on the same ocxComandas1 instance.
    ''' </summary>
    Public Sub Inicializar()

        OcxComandas1.Inicializar()
        OcxComandas1.Cargar()
        OcxComandas1.Iniciar()

    End Sub


#End Region

#Region "PRIVATE_FUNCTIONS"

    '------------------------------------------------------------------------------------------
    'FUNCIONES PRIVADAS DEL FORMULARIO
    '------------------------------------------------------------------------------------------


#End Region

#Region "EVENTS"

    '------------------------------------------------------------------------------------------
    'EVENTOS DEL FORMULARIO
    '------------------------------------------------------------------------------------------

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnSalir.Click

        Me.Close()

    End Sub

    Private Sub frmComandaMonitor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        ' Refresh reruns the whole initialisation rather than a separate reload.
        Inicializar()

    End Sub

    Private Sub OcxComandas1_ListadoCambiado() Handles OcxComandas1.ListadoCambiado

        ' Only the time part of UltimaActualizacion is shown. Until the first ListadoCambiado
        ' event, the label keeps its designer text "00:00:00".
        CMHilo.XLabelText(Me, lblUltimaActualizacion, OcxComandas1.UltimaActualizacion.ToLongTimeString)

    End Sub

    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click

    End Sub

#End Region

End Class
