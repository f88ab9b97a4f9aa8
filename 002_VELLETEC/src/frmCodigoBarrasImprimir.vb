''' <summary>
''' Prints barcode labels for one product whose code, description, price and label count are set
''' through the public properties before the form loads. On load, Inicializar fills the
''' label-configuration lookup from the CodigoBarra table for the current entity and restores the
''' choice saved in the INI file. It then reads that configuration's column count and fills the
''' column selector. The column count is shared state that later sizes the quantity whenever the
''' column choice changes. Printing, from the button panel or F12 through TeclaFuncion, sends the
''' form's current field values to CCodigoBarra.ImprimirCodigo.
''' </summary>
Public Class frmCodigoBarrasImprimir

#Region "PROPIEDADES PRIVADAS"
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CodigoBarrasValue As String
    Dim DescripcionValue As String
    Dim PrecioValue As String
    Dim CantidadValue As Integer
    ''' <summary>
    ''' Number of label columns in the selected configuration; it is forced to at least 1 before the
    ''' quantity is divided by it.
    ''' </summary>
    Dim CantidadColumnas As Integer
#End Region


#Region "PROPIEDADES PUBLICAS"
    Public Property CodigoBarras() As String
        Get
            Return CodigoBarrasValue
        End Get
        Set(ByVal value As String)
            CodigoBarrasValue = value
        End Set
    End Property
    Public Property Descripcion() As String
        Get
            Return DescripcionValue
        End Get
        Set(ByVal value As String)
            DescripcionValue = value
        End Set
    End Property


    ''' <summary>
    ''' Exposed as Integer but stored in the String field PrecioValue, so each get and set converts
    ''' between the two types.
    ''' </summary>
    Public Property Precio() As Integer
        Get
            Return PrecioValue
        End Get
        Set(ByVal value As Integer)
            PrecioValue = value

        End Set
    End Property

    Public Property Cantidad() As Integer
        Get
            Return CantidadValue
        End Get
        Set(ByVal value As Integer)
            CantidadValue = value
        End Set
    End Property

#End Region


#Region "METODOS"
    Public Sub Inicializar()
        CargarControles()
    End Sub

    Sub CargarControles()

        Dim vTabla As DataTable
        ' IDCodigoBarra becomes the lookup's EditValue and Descripcion is what the user sees and
        ' searches.
        vTabla = CSistema.ExecuteToDataTable("Select IDCodigoBarra, Descripcion From CodigoBarra Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True, True, True)
        With lueConfiguracion.Properties
            .DisplayMember = "Descripcion"
            .ValueMember = "IDCodigoBarra"
            .DataSource = vTabla
            .BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
            .SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        End With

        Dim ID, Codigobarra As String
        'CODIGO
        ID = CArchivoInicio.IniGet(VGArchivoINI, "CODIGOBARRAS", "IDCODIGOBARRAS", "")
        Codigobarra = CArchivoInicio.IniGet(VGArchivoINI, "CODIGOBARRAS", "CODIGOBARRAS", "")

        ' The saved selection is restored by its description text, and only when a saved ID
        ' exists; otherwise the user is asked to pick a configuration.
        If ID <> "" Then
            lueConfiguracion.Text = Codigobarra
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("Debe seleccionar un tipo de configuración de etiqueta!", "Atención", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End If

        ' With no selected configuration the column count keeps its earlier value, which is 0 on
        ' first load and is raised to 1 just below.
        If Not lueConfiguracion.EditValue Is Nothing Then
            CantidadColumnas = CSistema.ExecuteScalar("Select CantidadColumnas from CodigoBarra where IDCodigoBarra =  " & CInt(lueConfiguracion.EditValue).ToString & "", "", 10, True, True)

        End If


        If CantidadColumnas < 1 Then
            CantidadColumnas = 1
        End If

        ' Column counts above 4 add no entries to the list.
        Select Case CantidadColumnas
            Case 1
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
            Case 2
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 2")
            Case 3
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 2")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 3")
            Case 4
                cbxSeleccionEtiqueta.Properties.Items.Add("TODOS")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 1")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 2")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 3")
                cbxSeleccionEtiqueta.Properties.Items.Add("COLUMNA 4")

        End Select

        txtProducto.Text = Descripcion
        txtCodigoBarra.Text = CodigoBarras
        txtPrecioVenta.Text = Precio
        If CantidadColumnas = 0 Then
            CantidadColumnas = 1
        End If

        If CantidadColumnas = 0 Then
            CantidadColumnas = 1
        End If
        If Cantidad < 0 Then
            speCantidad.EditValue = 1
        End If


        If Cantidad = 0 Then
            speCantidad.EditValue = 1
        End If

        ' Positive counts are turned into rows across all columns, e.g. 10 labels with 3 columns
        ' gives Ceiling(3.33) = 4 rows.
        If Cantidad > 0 Then
            speCantidad.EditValue = Math.Ceiling(Cantidad / CantidadColumnas)
        End If


        ' Changing the index from none to 0 raises SelectedIndexChanged, so SeleccionColumna
        ' recomputes the quantity right away.
        cbxSeleccionEtiqueta.SelectedIndex = 0

    End Sub

    Sub SeleccionColumna()
        If Cantidad = 0 Then
            Cantidad = 1
        End If

        If Cantidad < 0 Then
            Cantidad = 1
        End If
        If cbxSeleccionEtiqueta.Text = "TODOS" Then
            speCantidad.EditValue = Math.Ceiling(Cantidad / CantidadColumnas)
        Else
            speCantidad.EditValue = Cantidad
        End If

    End Sub

    Sub Imprimir()
        Dim CCodigoBarra As New CCodigoBarra
        ' Uses the text fields and spin value as they are on screen, so edits made in the form are
        ' printed, and passes the column choice by its text.
        CCodigoBarra.ImprimirCodigo(speCantidad.EditValue, txtCodigoBarra.Text, txtProducto.Text, CSistema.FormatoMoneda(txtPrecioVenta.Text, False), lueConfiguracion.EditValue, cbxSeleccionEtiqueta.Text.ToString)

    End Sub

#End Region


#Region "EVENTOS"

    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' Each panel button is identified by its Tag; only the "Imprimir" tag triggers an action.
        Dim aTag As String = e.Button.Properties.Tag.ToString

        Select Case aTag
            Case "Imprimir"
                Imprimir()

        End Select
    End Sub

    ''' <summary>
    ''' F12 prints and Escape closes the form; other keys are ignored.
    ''' </summary>
    Public Sub TeclaFuncion(ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F12 Then
            Imprimir()
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

#End Region

    Private Sub frmCodigoBarrasImprimir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub cbxSeleccionEtiqueta_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxSeleccionEtiqueta.SelectedIndexChanged
        SeleccionColumna()
    End Sub
End Class
