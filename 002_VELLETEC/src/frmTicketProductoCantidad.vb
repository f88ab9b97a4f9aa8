''' <summary>
''' Dialog that asks for a product quantity on a ticket. The caller sets Cantidad and Kilo before
''' showing it, and Load runs Inicializar to fill and format the box. The accept button or Enter
''' goes through Aceptar, which checks for fractions, writes the value back to Cantidad and sets
''' Procesado to True. The cancel button or Escape goes through Cancelar, which sets Procesado to
''' False.
''' </summary>
Public Class frmTicketProductoCantidad

#Region "Variables"
    Dim CSistema As New CSistema

#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Serves as both input and output: zero on entry makes the box start at 2, and Aceptar
    ''' overwrites it with the accepted value.
    ''' </summary>
    Public Property Cantidad As Decimal
    ''' <summary>
    ''' Lets the caller tell accept from cancel after the form closes; only Aceptar sets it to True.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property Kilo As Boolean
    Public Property Devolucion As Boolean
    Public Property Observacion As String
#End Region

#Region "Procedimientos"
    Sub Inicializar()

        If Cantidad = 0 Then
            txtCantidad.Value = 2
        Else
            txtCantidad.Value = Cantidad
        End If

        ' Weight products show and edit with two decimals (1.5 shows as 1.50); all others use
        ' whole-number format.
        If Kilo Then
            txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            txtCantidad.Properties.DisplayFormat.FormatString = "N2"
            txtCantidad.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            txtCantidad.Properties.EditFormat.FormatString = "N2"
        Else
            txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            txtCantidad.Properties.DisplayFormat.FormatString = "N0"
            txtCantidad.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            txtCantidad.Properties.EditFormat.FormatString = "N0"
        End If

    End Sub

    Sub Aceptar()

        If Not Kilo Then
            ' Int drops the fraction, so 2.5 differs from 2 and is rejected when the setting is
            ' False, while 3 passes.
            If Not txtCantidad.Value = Int(txtCantidad.Value) And vgConfiguracionesTPV("CantidadesconDecimales") = False Then
                MessageBox.Show("No estan permitidas operaciones con decimales!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        ' Any fractional quantity on a non-weight product is rejected here unless the
        ' CantidadesconDecimales setting allows decimals.
        If Not Kilo Then
            If Not txtCantidad.Value = Int(txtCantidad.Value) And vgConfiguracionesTPV("CantidadesconDecimales") = False Then
                MessageBox.Show("El producto seleccionado solo se puede vender por unidad!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        Cantidad = txtCantidad.Value
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()
        Procesado = False
        Me.Close()
    End Sub

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Dispatch goes by caption text, so renaming a button's caption disconnects it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Aceptar()
            Case "Cancelar"
                Cancelar()
        End Select

    End Sub

    Private Sub txtCantidad_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCantidad.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select

    End Sub

    ''' <summary>
    ''' No bounds are applied here, and Aceptar checks only for fractions, not for sign.
    ''' </summary>
    Private Sub btnMas_Click(sender As Object, e As EventArgs) Handles btnMas.Click
        txtCantidad.Value = txtCantidad.Value + 1
    End Sub

    Private Sub btnMenos_Click(sender As Object, e As EventArgs) Handles btnMenos.Click
        txtCantidad.Value = txtCantidad.Value - 1
    End Sub

    ''' <summary>
    ''' Inicializar reads the properties here, so they must be set before the form is shown.
    ''' </summary>
    Private Sub frmTicketProductoCantidad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

#End Region

End Class
