''' <summary>
''' Shows the guarniciones of the current entity (vgIDEntidad) in a grid and lets the user pick one
''' by double-clicking or pressing btnReestablecer. Both paths call Seleccionar, which copies the
''' row's ID and Descripcion into the public properties, sets Seleccionado and closes the form;
''' btnCerrar closes with Seleccionado False. Callers read these properties after the form closes.
''' </summary>
Public Class frmSeleccionarGuarnicion

    '***************************************************************
    'CLASES
    Dim CSistema As New CSistema

    '***************************************************************
    'PROPIEDADES
    Public Property IDGuarnicion As Integer
    Public Property Guarnicion As String
    Public Property Seleccionado As Boolean
    Public Property Producto As DataRow

    Public Sub Inicializar()

        ' The alias 'ID' is the column name Seleccionar reads back, so both must change together.
        CSistema.SqlToDataGrid(dgv, "Select 'ID'=IDGuarnicion, Descripcion From VGuarnicion Where IDEntidad=" & vgIDEntidad & " ", "", 30, True)
        dgv.Appearance.Row.Font = New System.Drawing.Font(dgv.Appearance.Row.Font.Name, 10)
        ' Takes the font name from the row font set just above, so that line must run first.
        dgv.Appearance.FocusedRow.Font = New System.Drawing.Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Bold)

        dgv.RowHeight = 50

        'OCULTAR COLUMNAS DE HEADER
        dgv.OptionsView.ShowColumnHeaders = False
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        ' Turning off auto height keeps every row at the fixed 50 set above.
        dgv.OptionsView.RowAutoHeight = False

        dgv.BestFitColumns()


    End Sub

    Public Sub Seleccionar()

        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' With a non-numeric ID the form stays open and the properties are left unchanged.
        If Not IsNumeric(CSistema.DataGridGetCellValue(dgv, "ID")) Then
            Exit Sub
        End If

        IDGuarnicion = CSistema.DataGridGetCellValue(dgv, "ID")
        Guarnicion = CSistema.DataGridGetCellValue(dgv, "Descripcion")

        Seleccionado = True

        Me.Close()
    End Sub


    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' Set explicitly so a caller reading the property after close sees a cancel.
        Seleccionado = False
        Me.Close()
    End Sub

    Private Sub frmSeleccionarGuarnicion_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub


    Private Sub dgv_DoubleClick(sender As Object, e As System.EventArgs) Handles dgv.DoubleClick
        Seleccionar()
    End Sub

    Private Sub btnReestablecer_Click(sender As System.Object, e As System.EventArgs) Handles btnReestablecer.Click
        Seleccionar()
    End Sub

End Class
