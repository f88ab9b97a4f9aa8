''' <summary>
''' A user control for entering a product by barcode or reference and handing the result to its host
''' form. Pressing Enter in the code or reference box runs Buscar. Buscar queries SpProductoBuscar,
''' fills the three text boxes, copies price, tax and weight fields from the returned row into
''' public properties, and raises ProductoSeleccionado. The host sets the search context
''' (IDListaPrecio, IDCliente, Compra, deposits, flags) beforehand and reads Precio,
''' ActivarCantidad, CantidadEstablecida and Registro when the event fires. F1 or the search button
''' opens a selection form, whose choice is fed back into Buscar; an unknown code can lead to
''' product creation and a repeated search.
''' </summary>
Public Class ocxCodigoBarra

#Region "DEFINICIONES"

    Dim CSistema As New CSistema

    ''' <summary>
    ''' Reset to False at the start of every Buscar and in Nuevo; set True only once a single
    ''' matching product has been loaded.
    ''' </summary>
    Public Property Seleccionado As Boolean
    Public Property IDProducto As Integer
    Public Property IDTransaccion As Integer
    Public Property Precio As Decimal
    Public Property ProductoKilo As Boolean
    Public Property CantidadKilo As Decimal
    Public Property IDCliente As Integer
    Public Property IDListaPrecio As Integer
    Public Property IDImpuesto As Integer
    Public Property FactorDiscriminado As Decimal
    Public Property ActivarCantidad As Boolean
    Public Property CantidadEstablecida As Decimal
    ''' <summary>
    ''' Whole row returned by the last successful search, for the host to read columns not copied
    ''' into properties.
    ''' </summary>
    Public Property Registro As DataRow
    ''' <summary>
    ''' Zero means the deposit is not passed to the selection form; see Seleccionar.
    ''' </summary>
    Public Property DepositoSalida As Integer = 0
    Public Property DepositoEntrada As Integer = 0
    Public Property Administrador As Boolean = False
    Public Property NotaCreditoProveedor As Boolean = False
    Public Property SoloServicios As Boolean = False
    Public Property Comprobante As String = ""
    Public Property btnAceptarVisible As Boolean = False
    Public Property Compra As Boolean = False
    Public Property PermitirInactivos As Boolean = False
    Public Property PermitirPrecioEspecial As Boolean = False
    Public Property ExigirPersonal As Boolean = False
    ''' <summary>
    ''' The default only holds until the first search, which overwrites it from the returned row.
    ''' </summary>
    Public Property ExigirMascota As Boolean = True

#End Region

#Region "METODOS"

    ''' <summary>
    ''' Called from the Load handler; at present it only applies the low-resolution layout.
    ''' </summary>
    Sub Inicializar()
        CambiarFormato()
    End Sub

#End Region

#Region "PROPIEDADES"

    Private SoloLecturaValue As Boolean
    ''' <summary>
    ''' Disables the three text boxes and the label; the search button keeps its state.
    ''' </summary>
    Public Property SoloLectura() As Boolean
        Get
            SoloLectura = Me.SoloLecturaValue
        End Get
        Set(ByVal value As Boolean)
            Me.SoloLecturaValue = value
            txtCodigo.Enabled = Not value
            txtDescripcion.Enabled = Not value
            txtReferencia.Enabled = Not value
            lblCodigoBarra.Enabled = Not value
        End Set
    End Property

    Private VisualizarTituloValue As Boolean = True
    ''' <summary>
    ''' Hides the title column by giving it zero width; True restores 73 even when CambiarFormato
    ''' had narrowed it to 50.
    ''' </summary>
    Public Property VisualizarTitulo() As Boolean
        Get
            VisualizarTitulo = Me.VisualizarTituloValue
        End Get
        Set(ByVal value As Boolean)
            Me.VisualizarTituloValue = value

            If value = False Then
                TableLayoutPanel1.ColumnStyles(0).Width = 0
            Else
                TableLayoutPanel1.ColumnStyles(0).Width = 73
            End If

        End Set
    End Property

#End Region

#Region "EVENTOS"

    ''' <summary>
    ''' NuevaBusqueda comes from Nuevo, ProductoSeleccionado from Buscar, and Foco from any of the
    ''' three text boxes getting focus.
    ''' </summary>
    Public Event NuevaBusqueda()
    Public Event ProductoSeleccionado(IDProducto As Integer)
    Public Event Foco()

#End Region

#Region "METODOS"

    ''' <summary>
    ''' Changes nothing unless the low-resolution setting is on; then it uses smaller fonts, a
    ''' shorter label and columns of 50, 105 and 70.
    ''' </summary>
    Public Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            lblCodigoBarra.Font = New Font(lblCodigoBarra.Font.Name, 9)
            txtCodigo.Font = New Font(txtCodigo.Font.Name, 9)
            txtReferencia.Font = New Font(txtReferencia.Font.Name, 9)
            txtDescripcion.Font = New Font(txtDescripcion.Font.Name, 8)
            lblCodigoBarra.Text = "COD."
            TableLayoutPanel1.ColumnStyles(0).Width = 50
            TableLayoutPanel1.ColumnStyles(1).Width = 105
            TableLayoutPanel1.ColumnStyles(2).Width = 70
        End If

    End Sub

    ''' <summary>
    ''' Clears the selection and quantity state so the next scan starts fresh, then returns focus to
    ''' the code box.
    ''' </summary>
    Public Sub Nuevo()

        Seleccionado = False
        txtCodigo.ResetText()
        txtDescripcion.ResetText()
        txtReferencia.ResetText()
        ActivarCantidad = False
        ProductoKilo = False
        CantidadKilo = 0
        txtCodigo.Focus()
        RaiseEvent NuevaBusqueda()

    End Sub

    ''' <summary>
    ''' Referencia only controls the empty-input check and quantity activation; the query itself
    ''' always reads the reference from txtReferencia.
    ''' </summary>
    Public Sub Buscar(Optional Referencia As String = "")

        'Inicializar
        Seleccionado = False

        'Obtener el codigo de barra
        Dim CodigoBarra As String = txtCodigo.EditValue

        'Flags
        Dim EstablecerCantidad As Boolean = False
        Dim EstablecerPrecio As Boolean = False

        ' With both the code box and the argument empty, the search ends before any query, leaving
        ' Seleccionado False.
        If txtCodigo.EditValue = "" And Referencia = "" Then
            Exit Sub
        End If

        ' A '+' anywhere marks that the user wants to enter a quantity. For example, "7791234+" is
        ' searched as "7791234" with EstablecerCantidad True.
        If CodigoBarra.Contains("+") Then
            EstablecerCantidad = True
            CodigoBarra = CodigoBarra.ToString.Replace("+", "")
        End If

        ' A '*' asks for a manual price, and it can combine with '+'. For example, "123+*" is
        ' searched as "123" with both flags set.
        If CodigoBarra.Contains("*") Then
            EstablecerPrecio = True
            CodigoBarra = CodigoBarra.ToString.Replace("*", "")
        End If

        'Consulta SQL
        Dim SQL As String = "Exec SpProductoBuscar @IDEntidad=" & vgIDEntidad & ", @CodigoBarra='" & CodigoBarra.Replace("'", "''") & "', @Referencia='" & txtReferencia.Text.Trim.Replace("'", "''") & "', @IDListaPrecio=" & IDListaPrecio & ", @IDCliente=" & IDCliente & ", @PermitirInactivos='" & PermitirInactivos & "' "

        ' The procedure is expected to return one summary row. A False result ends the search with
        ' no message.
        Dim Tabla As DataRow = Nothing
        If CSistema.ExecuteToDataTable(Tabla, SQL, "", 30) = False Then
            Exit Sub
        End If

        ' An inactive product is rejected with a message and cleared boxes unless
        ' PermitirInactivos is set, in which case the row continues through the normal checks.
        If Tabla("Encontrado") = False And Tabla("Mensaje") = "Producto inactivo!" And PermitirInactivos = False Then
            MessageBox.Show(Tabla("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtCodigo.ResetText()
            txtReferencia.ResetText()
            txtDescripcion.ResetText()
            Exit Sub
        End If

        'no existe el codigo
        If Tabla("CantidadProducto") = 0 Then

            'reproducir sonido de error
            Try
                ' Any playback failure is swallowed so the missing-product handling still runs.
                Dim Player As New System.Media.SoundPlayer(My.Resources._ERROR)
                Player.Play()
            Catch ex As Exception

            End Try

            ' After a product is created, the same search runs again. If it still finds nothing,
            ' the sound plays and creation is offered once more.
            If NuevoProducto() = False Then
                MessageBox.Show(Tabla("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtCodigo.ResetText()
                txtReferencia.ResetText()
                txtDescripcion.ResetText()
            Else
                Buscar(Referencia)
            End If

            Exit Sub

        End If

        ' Several matches show the message but leave the boxes as typed and nothing selected.
        If Tabla("CantidadProducto") > 1 Then
            MessageBox.Show(Tabla("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Loading the code first matters: if it raises TextChanged, that handler clears the
        ' reference and description, so those two are loaded afterwards.
        CSistema.CargarValorEnControl(Tabla("CodigoBarra"), txtCodigo)
        CSistema.CargarValorEnControl(Tabla("Referencia"), txtReferencia)
        CSistema.CargarValorEnControl(Tabla("Descripcion"), txtDescripcion)
        IDProducto = Tabla("ID")

        'Mostrar el formulario de establecer cantidad y precio
        If Tabla("PrecioEspecial") = True And Compra = False And PermitirPrecioEspecial = True Then

            'Permitir establecer un precio especial para el producto
            Dim frm As New frmSeleccionarPrecioEspecial
            ' Cancelling this form leaves the boxes filled but Seleccionado False and no event
            ' raised.
            frm.IDProducto = IDProducto
            frm.IDTransaccion = IDTransaccion

            FGMostrarFormulario(Me.ParentForm, frm, "Precio Especial", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)
            If frm.Procesado = False Then
                Exit Sub
            End If

            Precio = Tabla("Precio")
            ProductoKilo = Tabla("ProductoKilo")
            CantidadKilo = Tabla("CantidadKilo")
            IDImpuesto = Tabla("IDImpuesto")
            FactorDiscriminado = Tabla("FactorDiscriminado")
            ExigirMascota = Tabla("ExigirMascota")
            ExigirPersonal = Tabla("ExigirPersonal")
            Registro = Tabla
            Seleccionado = True
            ' The form's unit price replaces the row price, and its total becomes the preset
            ' quantity, so ActivarCantidad is forced on.
            Precio = frm.PrecioUnitario
            CantidadEstablecida = frm.Total
            ActivarCantidad = True

            RaiseEvent ProductoSeleccionado(IDProducto)

        Else

            Precio = Tabla("Precio")
            ProductoKilo = Tabla("ProductoKilo")
            CantidadKilo = Tabla("CantidadKilo")
            IDImpuesto = Tabla("IDImpuesto")
            FactorDiscriminado = Tabla("FactorDiscriminado")
            ExigirMascota = Tabla("ExigirMascota")
            ExigirPersonal = Tabla("ExigirPersonal")
            Registro = Tabla
            Seleccionado = True
            ActivarCantidad = False

            ' Quantity entry is on for every reference search, but for a barcode search only with
            ' '+'. For example, "123+" gives True and "123" gives False.
            If Referencia = "" Then
                If EstablecerCantidad = True Then
                    ActivarCantidad = True
                End If
            Else
                ActivarCantidad = True
            End If

            If EstablecerPrecio = True Then

                Dim frm As New frmEstablecerPrecio
                frm.Producto = Tabla

                ' A zero list price sets Guardar on the price form.
                If Precio = 0 Then
                    frm.Guardar = True
                End If

                FGMostrarFormulario(Me.ParentForm, frm, "Establecer precio", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
                ' If the price form is cancelled, Seleccionado stays True with the row price but
                ' ProductoSeleccionado is not raised.
                If frm.Procesado = False Then
                    Exit Sub
                End If

                Precio = frm.NuevoPrecio


            End If

            RaiseEvent ProductoSeleccionado(IDProducto)

        End If

    End Sub

    ''' <summary>
    ''' Shows the web search modally; nothing from it is read back.
    ''' </summary>
    Public Sub BuscarWeb()

        Dim frm As New frmBusquedaWeb
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes the current context to the selection form and then searches the chosen product by its
    ''' reference, which always activates quantity entry.
    ''' </summary>
    Public Sub Seleccionar()

        Dim frm As New frmProductoSeleccionar
        frm.btnAceptarVisible = btnAceptarVisible
        frm.Administrador = Administrador
        frm.NotaCreditoProveedor = NotaCreditoProveedor
        frm.SoloServicio = SoloServicios
        frm.Comprobante = Comprobante
        frm.IDListaPrecio = IDListaPrecio
        frm.Compra = Compra

        ' Deposits are passed only when positive, so the form keeps its own defaults otherwise.
        If DepositoSalida > 0 Then
            frm.IDDepositoSalida = DepositoSalida
        End If

        If DepositoEntrada > 0 Then
            frm.IDDepositoEntrada = DepositoEntrada
        End If

        FGMostrarFormulario(Me.ParentForm, frm, "Seleccionar producto", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, False)
        If frm.Procesado = False Then
            Exit Sub
        End If

        CSistema.CargarValorEnControl(frm.Producto("CodigoBarra"), txtCodigo)
        CSistema.CargarValorEnControl(frm.Producto("Referencia"), txtReferencia)

        Buscar(frm.Producto("Referencia"))

    End Sub

    ''' <summary>
    ''' Returns True only when sugerencias de código de barras are enabled and the creation form
    ''' reports Procesado.
    ''' </summary>
    Public Function NuevoProducto() As Boolean

        NuevoProducto = False

        'Validar si esta Habilitado el Permiso
        If vgConfiguracionesTPV("HabilitarSugerenciasdeCodigodeBarras") = False Then
            Return False
        End If

        Dim frm As New frmNuevoProducto
        ' The '+' and '*' markers are stripped so the new product gets the bare code.
        frm.CodigoBarra = Convert.ToString(txtCodigo.EditValue).Replace("+", "").Replace("*", "")
        frm.IDListaPrecio = IDListaPrecio

        FGMostrarFormulario(Me.ParentForm, frm, "Nuevo producto", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)
        If frm.Procesado = False Then
            Exit Function
        End If

        NuevoProducto = frm.Procesado

    End Function

    Private Sub txtCodigo_Click(sender As Object, e As EventArgs) Handles txtCodigo.Click

    End Sub

    Private Sub txtCodigo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCodigo.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                Buscar()

            Case Keys.F1
                Seleccionar()

            ' Erasing in the code box drops the shown reference and description, which no longer
            ' match the code.
            Case Keys.Delete, Keys.Back

                txtReferencia.ResetText()
                txtDescripcion.ResetText()

        End Select

    End Sub


    ''' <summary>
    ''' Selecting all lets the next scan overwrite the previous code rather than append to it.
    ''' </summary>
    Private Sub txtCodigo_GotFocus(sender As Object, e As EventArgs) Handles txtCodigo.GotFocus
        txtCodigo.BackColor = Color.GreenYellow
        txtCodigo.SelectAll()
    End Sub

    ''' <summary>
    ''' The colour comes from the numeric vgColorFocus value converted to ARGB.
    ''' </summary>
    Private Sub txtCodigo_Leave(sender As Object, e As EventArgs) Handles txtCodigo.Leave
        txtCodigo.BackColor = Color.FromArgb(CInt(vgColorFocus))
    End Sub

    ''' <summary>
    ''' A non-empty reference passed here makes Buscar turn quantity entry on.
    ''' </summary>
    Private Sub txtReferencia_KeyUp(sender As Object, e As KeyEventArgs) Handles txtReferencia.KeyUp

        If e.KeyCode = Keys.Enter Then
            Buscar(txtReferencia.Text)
        End If

    End Sub

    Private Sub Control_GotFocus(sender As Object, e As EventArgs) Handles txtCodigo.GotFocus, txtReferencia.GotFocus, txtDescripcion.GotFocus
        RaiseEvent Foco()
    End Sub

    ''' <summary>
    ''' Any code change invalidates the loaded product's details. CantidadEstablecida is zeroed so a
    ''' special-price quantity does not carry over to the next product.
    ''' </summary>
    Private Sub txtCodigo_TextChanged(sender As Object, e As EventArgs) Handles txtCodigo.TextChanged
        txtReferencia.ResetText()
        txtDescripcion.ResetText()
        CantidadEstablecida = Decimal.Zero
    End Sub

    ''' <summary>
    ''' Focus given to the control itself is forwarded to the code box so scanning can start
    ''' immediately.
    ''' </summary>
    Private Sub ocxCodigoBarra_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        txtCodigo.Focus()
    End Sub

    Private Sub ocxCodigoBarra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Seleccionar()
    End Sub

#End Region


End Class
