''' <summary>
''' How an auto-printer point of issue (IDPuntoExpedicion) prints its invoices: as a ticket, or as
''' an A4 page through VELLETECTools.exe with a layout of table Informe (Formato). Read back by
''' SpConfiguracionImpresion when an invoice is printed; saved through SpPuntoExpedicionAutoImpresor.
''' </summary>
Public Class frmPuntoExpedicionAutoImpresor

    Dim CSistema As New CSistema

    Public Property IDPuntoExpedicion As Integer

    Sub Inicializar()

        ' KeyPreview lets the form's KeyUp handler see Enter, F8 and Escape while any control has
        ' the focus.
        Me.KeyPreview = True

        ' The empty array serves the format query, which has no parameters, and then receives
        ' @IDEntidad and @ID for the point of issue query.
        Dim param(-1) As SqlClient.SqlParameter
        ' The distinct descriptions of Informe fill the format list, sorted by name; a Nothing
        ' result leaves the list empty.
        Dim dtFormatos As DataTable = CSistema.ExecuteToDataTable("Select Distinct Descripcion From Informe Order By Descripcion", param)
        If dtFormatos IsNot Nothing Then
            For Each oRow As DataRow In dtFormatos.Rows
                cbxFormato.Properties.Items.Add(oRow("Descripcion").ToString)
            Next
        End If

        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@ID", IDPuntoExpedicion)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Descripcion, Ticket, A4, Formato From VPuntoExpedicion Where IDEntidad=@IDEntidad And ID=@ID", param)
        ' With no row for this entity and ID, the controls keep their designer values.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            Dim oRow As DataRow = dt.Rows(0)
            lblPuntoExpedicion.Text = oRow("Descripcion").ToString
            ' Each assignment raises chk_CheckedChanged. Because A4 is set last, a row with
            ' Ticket=1 and A4=1 shows only A4 checked.
            chkTicket.Checked = CBool(oRow("Ticket"))
            chkA4.Checked = CBool(oRow("A4"))
            cbxFormato.EditValue = oRow("Formato").ToString
        End If

    End Sub

    Sub Guardar()

        ' At least one way of printing is required; with both boxes unchecked nothing is saved and
        ' the form stays open.
        If chkTicket.Checked = False And chkA4.Checked = False Then
            MessageBox.Show("Seleccione como se imprime: Ticket o A4!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' A4 prints with a layout, so an empty or blank format blocks saving; a ticket needs none.
        If chkA4.Checked = True And cbxFormato.Text.Trim = "" Then
            MessageBox.Show("Seleccione un formato valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cbxFormato.Focus()
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDPuntoExpedicion", IDPuntoExpedicion, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Ticket", chkTicket.Checked, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@A4", chkA4.Checked, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Formato", cbxFormato.Text, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        ' On failure the text left in Mensaje is shown and the form stays open; only a successful
        ' save reaches Me.Close.
        If CSistema.ExecuteStoreProcedure(param, "SpPuntoExpedicionAutoImpresor", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Sub frmPuntoExpedicionAutoImpresor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    ''' <summary>
    ''' Ticket and A4 exclude each other.
    ''' </summary>
    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chkTicket.CheckedChanged, chkA4.CheckedChanged
        ' Only the box that was just checked clears the other. Clearing raises this handler again
        ' for the other box, which is now unchecked, so nothing more changes.
        If chkTicket.Checked And sender Is chkTicket Then
            chkA4.Checked = False
        End If
        If chkA4.Checked And sender Is chkA4 Then
            chkTicket.Checked = False
        End If
        ' The format can be chosen only while A4 is checked.
        cbxFormato.Enabled = chkA4.Checked
    End Sub

    Private Sub frmPuntoExpedicionAutoImpresor_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Guardar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        ' The buttons are told apart by caption, so a caption changed in the designer no longer
        ' matches either case.
        Select Case e.Button.Properties.Caption
            Case "Guardar"
                Guardar()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
