' Lets the user pick a print form and one of the printers installed on this machine, then hands
' both back. Inicializar fills the form list from the entity's VFormularioImpresion rows and the
' printer list from PrinterSettings, then preselects the form and printer already in use. Every
' change of form runs ImpresoraTerminal, which replaces the printer with the one stored for that
' form and vgIDTerminal, when there is one. Seleccionar checks both choices before it fills
' IDFormulario, Impresora and Procesado and closes the form.
Imports System.Drawing.Printing

''' <summary>
''' Picks the print form (VFormularioImpresion) and the printer for the invoices and returns them
''' as IDFormulario and Impresora, with Procesado. Choosing a form proposes the printer that
''' frmImpresionImpresora assigned to it for this terminal. Cancelled, IDFormulario stays 0.
''' </summary>
Public Class frmFormularioImpresionSeleccionar

    Dim CSistema As New CSistema

    Public Property IDFormulario As Integer
    Public Property Impresora As String
    Public Property Procesado As Boolean

    Sub Inicializar()

        ' KeyPreview lets the form's KeyUp see vgKeyProcesar and vgKeyCerrar while a combo has
        ' focus.
        Me.KeyPreview = True

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        ' The ID column is aliased to "ID" because that is the value member the combo binds to.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select 'ID'=IDFormularioImpresion, Descripcion From VFormularioImpresion Where IDEntidad=@IDEntidad Order By Descripcion", param)
        If dt IsNot Nothing Then
            CSistema.SqlToComboBox(cbxFormularioImpresion, dt, "ID", "Descripcion")
        End If

        cbxImpresora.Properties.Items.Clear()
        For Each Nombre As String In PrinterSettings.InstalledPrinters
            cbxImpresora.Properties.Items.Add(Nombre)
        Next

        ' The form and printer already in use are proposed again.
        If IsNumeric(vgIDFormularioImpresionFacura) Then
            ' Setting the form fires its change handler, which may already propose that terminal's
            ' printer.
            cbxFormularioImpresion.EditValue = CInt(vgIDFormularioImpresionFacura)
        End If
        ' This runs after the form's change handler, so a printer already in use overrides the
        ' terminal's stored printer when the form opens.
        If vgImpresoraFactura <> "" Then
            cbxImpresora.EditValue = vgImpresoraFactura
        End If

        cbxFormularioImpresion.Focus()

    End Sub

    ''' <summary>
    ''' Proposes the printer assigned to the chosen form on this terminal, when there is one.
    ''' </summary>
    Sub ImpresoraTerminal()

        ' With no form chosen, the current printer choice is left alone.
        If cbxFormularioImpresion.EditValue Is Nothing Then
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@IDTerminal", vgIDTerminal)
        CSistema.SetSQLParameter(param, "@IDFormularioImpresion", cbxFormularioImpresion.EditValue.ToString)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Impresora From VFormularioImpresionTerminal Where IDEntidad=@IDEntidad And IDTerminal=@IDTerminal And IDFormularioImpresion=@IDFormularioImpresion", param)

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' A stored empty printer name does not clear the user's current choice.
        If dt.Rows(0)("Impresora").ToString <> "" Then
            cbxImpresora.EditValue = dt.Rows(0)("Impresora").ToString
        End If

    End Sub

    Sub Seleccionar()

        If cbxFormularioImpresion.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un formulario de impresion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cbxFormularioImpresion.Focus()
            Exit Sub
        End If

        If cbxImpresora.Text = "" Then
            MessageBox.Show("Seleccione una impresora!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cbxImpresora.Focus()
            Exit Sub
        End If

        ' EditValue is converted to the Integer property when it is assigned.
        IDFormulario = cbxFormularioImpresion.EditValue
        Impresora = cbxImpresora.Text
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmFormularioImpresionSeleccionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub cbxFormularioImpresion_EditValueChanged(sender As Object, e As EventArgs) Handles cbxFormularioImpresion.EditValueChanged
        ImpresoraTerminal()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Seleccionar()
            Case "Cancelar"
                Cancelar()
        End Select
    End Sub

    Private Sub frmFormularioImpresionSeleccionar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            ' The keys come from the vgKeyProcesar and vgKeyCerrar settings, not from fixed keys.
            Case vgKeyProcesar
                Seleccionar()
            Case vgKeyCerrar
                Cancelar()
        End Select
    End Sub

End Class
