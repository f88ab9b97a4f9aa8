''' <summary>
''' A user control that looks up a seller row in VVendedor for the current vgIDEntidad, either by ID
''' or by the reference typed into txtReferencia. Seleccionar fills both boxes, stores the ID, the
''' row and the Seleccionado flag, then raises VendedorSeleccionado. Limpiar resets that state and
''' raises VendedorLimpiar. Pressing Enter in either box runs a lookup by reference, while typing in
''' the focused reference box clears any earlier selection. As a result, the stored ID matches the
''' shown reference only after a successful lookup.
''' </summary>
Public Class ocxVendedor

    Dim CSistema As New CSistema
    Public Event VendedorMalSeleccionado()
    Public Event VendedorSeleccionado(ByVal vIDVendedor As Integer)
    Public Event VendedorAgregado(ByVal vIDVendedor As Integer)
    Public Event VendedorLimpiar()
    Public Property IDVendedor As Integer
    Public Property Seleccionado As Boolean
    Public Property Vendedor As DataRow

    ''' <summary>
    ''' An ID above zero searches by ID, and zero or a negative ID searches by the reference text
    ''' with single quotes doubled, so O'Neil becomes 'O''Neil' in the query.
    ''' </summary>
    Public Sub Seleccionar(Optional ByVal vIDVendedor As Integer = 0)

        Dim oRow As DataRow = Nothing
        Dim Where As String = ""

        If vIDVendedor > 0 Then
            Where = "Select * From VVendedor Where IDEntidad=" & vgIDEntidad & " And ID='" & vIDVendedor & "' "
        Else
            Where = "Select * From VVendedor Where IDEntidad=" & vgIDEntidad & " And Referencia='" & Convert.ToString(txtReferencia.EditValue).Replace("'", "''") & "' "
        End If

        Dim dt As DataTable = CSistema.ExecuteToDataTable(Where, "", 30, True, True, True)

        ' When no table comes back, the method returns without a message and leaves the current
        ' state untouched.
        If dt Is Nothing Then
            Exit Sub
        End If

        ' When nothing matches, only a warning is shown and no selection event is raised.
        If dt.Rows.Count = 0 Then
            MessageBox.Show("El Vendedor no existe!", "Vendedor", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' If several rows share the reference, only the first one is used.
        oRow = dt.Rows(0)
        ' The name, ID, row and flag are set after this write because it can raise TextChanged, and
        ' Limpiar while the box has focus.
        txtReferencia.EditValue = oRow("Referencia")
        txtRazonSocial.EditValue = oRow("RazonSocial")
        Me.IDVendedor = oRow("ID")
        Me.Vendedor = oRow
        Me.Seleccionado = True
        RaiseEvent VendedorSeleccionado(IDVendedor)

    End Sub

    ''' <summary>
    ''' The reference text is kept so the user can go on editing it, and only the name box is
    ''' emptied.
    ''' </summary>
    Public Sub Limpiar()
        IDVendedor = 0
        Seleccionado = False
        Vendedor = Nothing
        txtRazonSocial.ResetText()
        RaiseEvent VendedorLimpiar()
    End Sub

    Private VisualizarTituloValue As Boolean = True
    Public Property VisualizarTitulo As Boolean
        Get
            Return VisualizarTituloValue
        End Get
        Set(ByVal value As Boolean)
            VisualizarTituloValue = value
            If value = False Then
                LayoutControlItem3.TextVisible = False
            Else
                LayoutControlItem3.TextVisible = True
            End If
        End Set
    End Property
    Private VisualizarReferenciaValue As Boolean = True
    Public Property VisualizarReferencia As Boolean
        Get
            Return VisualizarReferenciaValue
        End Get
        Set(ByVal value As Boolean)
            VisualizarReferenciaValue = value
            If value = False Then
                LayoutControlItem2.ContentVisible = False
            Else
                LayoutControlItem2.ContentVisible = True
            End If
        End Set
    End Property
    Private AutoHeightValue As Boolean = True
    Public Property AutoHeight As Boolean
        Get
            Return AutoHeightValue
        End Get
        Set(ByVal value As Boolean)
            AutoHeightValue = value
            If value = False Then
                txtReferencia.Properties.AutoHeight = False
                txtRazonSocial.Properties.AutoHeight = False
            Else
                txtReferencia.Properties.AutoHeight = True
                txtRazonSocial.Properties.AutoHeight = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name box shares this handler, so Enter there also looks up by the reference text, not by
    ''' the name.
    ''' </summary>
    Private Sub txtReferencia_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtReferencia.KeyUp, txtRazonSocial.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Seleccionar()
        End Select
    End Sub

    ''' <summary>
    ''' The focus check lets code-driven writes, such as the one in Seleccionar, through without
    ''' clearing, so only user typing resets the selection.
    ''' </summary>
    Private Sub txtReferencia_TextChanged(sender As Object, e As System.EventArgs) Handles txtReferencia.TextChanged
        If txtReferencia.Focused = False Then
            Exit Sub
        End If
        Limpiar()
    End Sub

End Class
