' A customer picker control: it finds a customer by tax ID (RUC) or through search and create
' dialogs, then keeps the chosen ID, data row and selected flag and raises events for other code
' to react to. Enter, the numpad plus key and F1 in either text box, plus the two buttons, all
' lead to Seleccionar, Agregar or Buscar. Buscar and Agregar finish by calling Seleccionar with an
' ID. Seleccionar queries VCliente for the current entity and fills the boxes. Typing in the RUC
' box calls Limpiar(False), so an earlier selection is dropped as soon as the user edits the tax
' ID.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls

Public Class ocxCliente

    ''' <summary>
    ''' Supplies the check-digit routines and the query execution that Seleccionar relies on.
    ''' </summary>
    Dim CSistema As New CSistema

    Public Event ClienteMalSeleccionado()
    Public Event ClienteSeleccionado(ByVal vIDCliente As Integer)
    Public Event ClienteAgregado(ByVal vIDCliente As Integer)
    Public Event ClienteLimpiar()

    'PROPIEDADES
    Public Property IDCliente As Integer
    Public Property Seleccionado As Boolean
    Public Property Cliente As DataRow

    ''' <summary>
    ''' Each display property stores its value and applies it to the layout at once; the backing
    ''' fields start at True, but the controls keep their designer state until a setter runs.
    ''' </summary>
    Public Property VisualizarTitulo() As Boolean
        Set(ByVal Value As Boolean)
            VisualizarTituloValue = Value
            If Value = False Then
                LayoutControlItem3.TextVisible = False
            Else
                LayoutControlItem3.TextVisible = True
            End If

        End Set
        Get
            Return VisualizarTituloValue
        End Get
    End Property
    Dim VisualizarTituloValue As Boolean = True

    ''' <summary>
    ''' One flag hides both layout items 1 and 4, so the search and add buttons always show or hide
    ''' together.
    ''' </summary>
    Public Property VisualizarBotones() As Boolean
        Set(ByVal Value As Boolean)
            VisualizarBotonesValue = Value
            If Value = False Then
                LayoutControlItem1.ContentVisible = False
                LayoutControlItem4.ContentVisible = False
            Else
                LayoutControlItem1.ContentVisible = True
                LayoutControlItem4.ContentVisible = True
            End If

        End Set
        Get
            Return VisualizarBotonesValue
        End Get
    End Property
    Dim VisualizarBotonesValue As Boolean = True

    Public Property VisualizarRuc() As Boolean
        Set(ByVal Value As Boolean)
            VisualizarRucValue = Value
            If Value = False Then
                LayoutControlItem2.ContentVisible = False
            Else
                LayoutControlItem2.ContentVisible = True
            End If

        End Set
        Get
            Return VisualizarRucValue
        End Get
    End Property
    Dim VisualizarRucValue As Boolean = True

    Public Property AutoHeight() As Boolean
        Set(ByVal Value As Boolean)
            AutoHeightValue = Value
            If Value = False Then
                txtRUC.Properties.AutoHeight = False
                txtRazonSocial.Properties.AutoHeight = False
            Else
                txtRUC.Properties.AutoHeight = True
                txtRazonSocial.Properties.AutoHeight = True
            End If

        End Set
        Get
            Return AutoHeightValue
        End Get
    End Property
    Dim AutoHeightValue As Boolean = True

    ''' <summary>
    ''' Read-only mode locks both text boxes and disables both buttons, which blocks every way to
    ''' change the customer except code calling Seleccionar.
    ''' </summary>
    Public Property SoloLectura() As Boolean
        Set(ByVal Value As Boolean)
            SoloLecturaValue = Value
            If Value = False Then
                txtRUC.Properties.ReadOnly = False
                txtRazonSocial.Properties.ReadOnly = False
                btnBuscar.Enabled = True
                btnAgregar.Enabled = True
            Else
                txtRUC.Properties.ReadOnly = True
                txtRazonSocial.Properties.ReadOnly = True
                btnAgregar.Enabled = False
                btnBuscar.Enabled = False
            End If

        End Set
        Get
            Return SoloLecturaValue
        End Get
    End Property
    Dim SoloLecturaValue As Boolean = True


    ''' <summary>
    ''' With vIDCliente = 0 the lookup uses the RUC box text; with a positive ID it loads that
    ''' customer directly and skips the RUC checks.
    ''' </summary>
    Sub Seleccionar(Optional ByVal vIDCliente As Integer = 0)

        Dim ConsultaRUC As String
        Dim dt As DataTable
        Dim RUC As String = ""
        Dim oRow As DataRow = Nothing

        'Validar solo si es por RUC
        If vIDCliente = 0 Then

            'Si es nothing
            If IsNothing(txtRUC.EditValue) = True Then
                Exit Sub
            End If

            'Si es ""
            If txtRUC.EditValue.ToString = "" Then
                Exit Sub
            End If

            ' A RUC typed without a hyphen gets one added: "80012345" becomes "80012345-" followed
            ' by the digit that RetornarDigitoVerificador returns. A RUC that already has a hyphen
            ' must pass ValidarDigitoVerificador, or the lookup stops.
            RUC = txtRUC.EditValue.ToString.Trim
            'Grupo de reglas para validar
            If RUC.Contains("-") = False Then
                Dim Digito As Integer
                Digito = CSistema.RetornarDigitoVerificador(RUC)
                RUC = RUC & "-" & Digito.ToString
                ' Writing the completed RUC back can fire TextChanged and clear the old selection;
                ' this happens before the query, so nothing new is lost.
                txtRUC.Text = RUC
            Else
                If CSistema.ValidarDigitoVerificador(RUC, True, True) = False Then
                    Exit Sub
                End If
            End If

        End If

        ConsultaRUC = ""

        If vIDCliente > 0 Then
            ConsultaRUC = "Select * From VCliente Where IDEntidad=" & vgIDEntidad & " And ID='" & vIDCliente & "' "
        Else
            ' Single quotes in the RUC are doubled so they cannot end the SQL string; the ID
            ' branch above concatenates an Integer, so it needs no escaping.
            ConsultaRUC = "Select * From VCliente Where IDEntidad=" & vgIDEntidad & " And RUC='" & RUC.Replace("'", "''") & "' "
        End If
        dt = CSistema.ExecuteToDataTable(ConsultaRUC, "", 30, True, True, True)

        'Verificar error
        If dt Is Nothing Then
            ' A Nothing table means the query failed; the control stays unselected and raises no
            ' event.
            Exit Sub
        End If

        'Validar Existencia
        If dt.Rows.Count = 0 Then

            'Si es nuevo cliente
            If NuevoCliente() = True Then
                ' NuevoCliente leaves the new customer's ID in IDCliente, and the recursive call
                ' then loads it by ID.
                Seleccionar(Me.IDCliente)
                Exit Sub
            End If

            ' The default button is No, so pressing Enter at this prompt does not start creating a
            ' customer.
            If MessageBox.Show("El cliente no existe! Desea crearlo?", "Cliente", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                If Agregar() = False Then
                    Exit Sub
                End If

                ' Agregar has already selected the new customer by ID; this call runs the lookup
                ' again using whatever RUC is now in the box.
                Seleccionar(0)
                Exit Sub

            Else

                'Informamos no seleccionado
                Exit Sub

            End If

        Else

            'Precisar el cliente
            oRow = dt.Rows(0)

            ' Writing the RUC can raise TextChanged, which calls Limpiar while the box has focus.
            ' The business name, ID, row and flag below must stay after this line.
            txtRUC.EditValue = oRow("RUC")
            txtRazonSocial.EditValue = oRow("RazonSocial")

            'IDCliente
            Me.IDCliente = oRow("ID")

            ' Callers can read any VCliente column from this row without querying again.
            Me.Cliente = oRow

            'Indicamos que esta seleccionado
            Me.Seleccionado = True

            'Informamos que ha seleccionado
            RaiseEvent ClienteSeleccionado(Me.IDCliente)

        End If


    End Sub

    ''' <summary>
    ''' With vRUC = False the typed RUC stays in the box; TextChanged relies on this so the user's
    ''' typing is kept.
    ''' </summary>
    Sub Limpiar(Optional ByVal vRUC As Boolean = True)

        Me.IDCliente = 0
        Me.Seleccionado = False
        Me.Cliente = Nothing
        If vRUC = True Then txtRUC.ResetText()
        txtRazonSocial.ResetText()

        RaiseEvent ClienteLimpiar()

    End Sub

    ''' <summary>
    ''' Returns False without showing anything when the HabilitarSugerenciaCliente setting is off.
    ''' Otherwise it opens a form prefilled with the current RUC and name, and copies that form's
    ''' IDCliente into this control even when the form reports it was not processed.
    ''' </summary>
    Function NuevoCliente() As Boolean

        NuevoCliente = False

        If vgConfiguracionesTPV("HabilitarSugerenciaCliente") = False Then
            Exit Function
        End If

        Dim frm As New frmNuevoCliente

        frm.RUC = txtRUC.Text.Trim
        frm.RazonSocial = txtRazonSocial.Text.Trim

        FGMostrarFormulario(Me.ParentForm, frm, "Nuevo Cliente", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        Me.IDCliente = frm.IDCliente
        NuevoCliente = frm.Procesado


    End Function

    Sub Buscar()

        'Search
        Dim frm As New frmClienteSeleccionar
        FGMostrarFormulario(Me.ParentForm, frm, "Cliente", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)

        ' Closing the search without choosing leaves the current selection as it is.
        If frm.Procesado = False Then
            Exit Sub
        End If

        'Load Data
        Seleccionar(frm.IDCliente)

    End Sub

    Function Agregar() As Boolean

        Agregar = False

        'Crear el nuevo Cliente
        Dim frm As New frmCliente
        frm.Nuevo = True
        FGMostrarFormulario(Me.ParentForm, frm, "Cliente", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' If nothing was saved, the function returns False and Seleccionar stops without selecting
        ' anything.
        If frm.Editado = False Then
            Exit Function
        End If

        Seleccionar(frm.IDCliente)

        Return True

    End Function

    ''' <summary>
    ''' Both boxes share this handler, so Enter in the business-name box also looks up by the RUC
    ''' text; Keys.Add is the numeric keypad plus key.
    ''' </summary>
    Private Sub txtRUC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRUC.KeyUp, txtRazonSocial.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Seleccionar()
            Case Keys.Add
                Agregar()
            Case Keys.F1
                Buscar()
        End Select
    End Sub

    Private Sub txtRUC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRUC.TextChanged

        ' Changes made by code, such as Seleccionar or ResetText while another control has focus,
        ' do not clear the selection; only the user's typing does.
        If txtRUC.Focused = False Then
            Exit Sub
        End If

        Limpiar(False)

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Agregar()
    End Sub

    ''' <summary>
    ''' The flat button style is applied at load time.
    ''' </summary>
    Private Sub ocxCliente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        btnAgregar.ButtonStyle = BorderStyles.HotFlat
        btnBuscar.ButtonStyle = BorderStyles.HotFlat
    End Sub
End Class
