' Shows the comandas held by the OcxComandas1 control and lets the user act on them in bulk.
' Loading the form and pressing Actualizar both run Inicializar, which initialises, loads and
' starts the control in that order, and closing the form calls Parar on it. Three buttons each
' pass a state to OperacionSeleccionadas, which calls Operacion on every checked item at that
' state, and a fourth clears every check box. When the control raises ListadoCambiado, the time of
' its last update is written to a label.
Imports DevExpress.XtraEditors.DXErrorProvider

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters
Imports Newtonsoft.Json.Serialization

Public Class frmComandaMonitor

    '------------------------------------------------------------------------------------------
    'CLASES A USAR
    '------------------------------------------------------------------------------------------
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Used only to write the last-update label from the ListadoCambiado handler.
    ''' </summary>
    Dim CMHilo As New CMHilo

    '------------------------------------------------------------------------------------------
    'VARIABLES A USAR
    '------------------------------------------------------------------------------------------

#Region "PUBLIC_FUNCTIONS"

    ''' <summary>
    ''' Called on load and again by Actualizar, so each refresh reruns all three steps on the same
    ''' control instead of creating a new one.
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

    ''' <summary>
    ''' Moves every checked comanda that is at Estado on to its next stage, as its own button does.
    ''' </summary>
    Private Sub OperacionSeleccionadas(ByVal Estado As ocxComanda.ENUMEstado)

        For Each ctr As Control In OcxComandas1.flpComandas.Controls
            ' TryCast skips any control in the panel that is not a comanda item instead of
            ' throwing.
            Dim oItem As ocxComanda = TryCast(ctr, ocxComanda)
            ' Items at other states are left alone even when checked, so each button only acts on
            ' comandas at its own stage.
            If oItem IsNot Nothing AndAlso oItem.chkSeleccionar.Checked = True AndAlso oItem.Estado = Estado Then
                oItem.Operacion()
            End If
        Next

    End Sub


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

    Private Sub frmComandaMonitor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Ends the loop that rereads the comandas.
        OcxComandas1.Parar()
    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Inicializar()

    End Sub

    Private Sub OcxComandas1_ListadoCambiado() Handles OcxComandas1.ListadoCambiado

        ' The form is passed along with the label instead of the label's Text being set directly,
        ' and the time is shown in the current culture's long time format.
        CMHilo.XLabelText(Me, lblUltimaActualizacion, OcxComandas1.UltimaActualizacion.ToLongTimeString)

    End Sub

    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        OperacionSeleccionadas(ocxComanda.ENUMEstado.PENDIENTE)
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        OperacionSeleccionadas(ocxComanda.ENUMEstado.ESPERA)
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        OperacionSeleccionadas(ocxComanda.ENUMEstado.PROCESO)
    End Sub

    ' CANCELAR drops the selection.
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        For Each ctr As Control In OcxComandas1.flpComandas.Controls
            Dim oItem As ocxComanda = TryCast(ctr, ocxComanda)
            If oItem IsNot Nothing Then
                oItem.chkSeleccionar.Checked = False
            End If
        Next
    End Sub

#End Region

End Class
