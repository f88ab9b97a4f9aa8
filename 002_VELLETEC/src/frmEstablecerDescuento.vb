''' <summary>
''' Lets the user set a discount on one product row and returns the resulting price to the caller.
''' The caller assigns Producto before the form loads, then reads Procesado and NuevoPrecio after it
''' closes. A toggle picks whether the user types a unit discount (on) or a percentage (off), and
''' edits to either field recompute the others through CalcularPrecio. The toggle's state is kept in
''' the INI file under this form's name, read on load and written on close.
''' </summary>
Public Class frmEstablecerDescuento
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    Public Property Producto As DataRow
    Public Property Procesado As Boolean
    Public Property NuevoPrecio As Decimal
    Public Property PorcentajeDescuento As Decimal


    ''' <summary>
    ''' Reads Producto, so it must be set before Load fires. The toggle mode is restored from the
    ''' INI file and defaults to on.
    ''' </summary>
    Public Sub Inicializar()
        txtPrecio.EditValue = Producto("Precio")
        txtPrecio.Properties.ReadOnly = True
        txtPrecioFinal.Properties.ReadOnly = True
        txtDescuentoUnitario.Properties.ReadOnly = True
        txtPorcentajeDescuento.Properties.ReadOnly = False

        ToggleSwitch1.IsOn = CBool(CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "PORCENTAJE", "TRUE"))
    End Sub


    ''' <summary>
    ''' Recomputes the result from the percentage field. For example, a price of 200 at 15 percent
    ''' gives a discount of 30 and a NuevoPrecio of 170. Processed is set so the caller knows to
    ''' apply it.
    ''' </summary>
    Public Sub Aceptar()
        Dim PrecioBase As Decimal = txtPrecio.EditValue

        PorcentajeDescuento = txtPorcentajeDescuento.EditValue

        txtDescuentoUnitario.EditValue = PrecioBase * (PorcentajeDescuento / 100)
        txtPrecioFinal.EditValue = PrecioBase - CDec(txtDescuentoUnitario.EditValue)
        Procesado = True
        NuevoPrecio = txtPrecioFinal.EditValue
        Close()
    End Sub


    Public Sub Cancelar()
        Procesado = False
        Close()
    End Sub


    ''' <summary>
    ''' Runs whenever either discount field changes, and the toggle decides which field drives the
    ''' other.
    ''' </summary>
    Public Sub CalcularPrecio()
        Dim PrecioBase As Decimal = Producto("Precio")

        If ToggleSwitch1.IsOn Then
            ' A zero price would divide by zero, so the percentage is forced to 0.
            If PrecioBase <> 0 Then
                ' For example, a unit discount of 50 on a price of 200 gives 25 percent and a
                ' final price of 150.
                PorcentajeDescuento = (txtDescuentoUnitario.EditValue / PrecioBase) * 100
            Else
                PorcentajeDescuento = 0
            End If
            txtPorcentajeDescuento.EditValue = PorcentajeDescuento
            txtPrecioFinal.EditValue = PrecioBase - txtDescuentoUnitario.EditValue


        Else
            PorcentajeDescuento = txtPorcentajeDescuento.EditValue
            txtDescuentoUnitario.EditValue = PrecioBase * (PorcentajeDescuento / 100)
            txtPrecioFinal.EditValue = PrecioBase - txtDescuentoUnitario.EditValue
        End If
    End Sub


    Private Sub btnOpciones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Aceptar()
            Case "Salir"
                Cancelar()
        End Select
    End Sub


    Private Sub frmEstablecerDescuento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the mode whether the form was accepted or cancelled, so the next opening starts in
        ' the same mode.
        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "PORCENTAJE", ToggleSwitch1.IsOn.ToString())
    End Sub


    Private Sub frmEstablecerDescuento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub


    Private Sub txtPorcentajeDescuento_EditValueChanged(sender As Object, e As EventArgs) Handles txtPorcentajeDescuento.EditValueChanged
        CalcularPrecio()
    End Sub


    Private Sub txtDescuentoUnitario_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescuentoUnitario.EditValueChanged
        CalcularPrecio()
    End Sub


    ''' <summary>
    ''' Leaves editable only the field that drives CalcularPrecio in the current mode.
    ''' </summary>
    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        If ToggleSwitch1.IsOn Then
            txtDescuentoUnitario.Properties.ReadOnly = False
            txtPorcentajeDescuento.Properties.ReadOnly = True
        Else
            txtDescuentoUnitario.Properties.ReadOnly = True
            txtPorcentajeDescuento.Properties.ReadOnly = False
        End If
    End Sub

End Class
