' Gathers helper routines for forms and pricing. Some total or count DataGridView rows that meet a
' condition. Others turn loose strings into booleans, numbers or text, with fallbacks instead of
' errors. Others convert amounts between currencies using flags read from VMoneda rows, or fetch
' the daily rate from a database function. The rest move keyboard focus, look up discounts from
' VDetalleActividad and VProductoListaPrecioExcepciones tables loaded through CData, and spell
' numbers as Spanish words.
Partial Public Class CSistema
    Inherits CError

    ''' <summary>
    ''' Adds the numeric values of one column over the rows whose condition cell equals Valor. Rows
    ''' with a non-numeric value are skipped, so a blank cell adds nothing instead of failing.
    ''' </summary>
    Public Function gridSumColumn(ByVal dg As System.Windows.Forms.DataGridView, ByVal column As String, ByVal ColumnaCondicion As String, ByVal Valor As String) As Decimal
        Dim TotalColumn As Decimal = 0
        Dim Total As Decimal = 0
        Try
            Dim dr As DataGridViewRow
            For Each dr In dg.Rows
                If dr.Cells(ColumnaCondicion).Value = Valor Then
                    If Not IsNumeric(dr.Cells(column).Value) Then
                        Continue For
                    End If
                    Total += CDec(dr.Cells(column).Value)
                End If
            Next
            ' The total is copied only after the loop ends, so any exception inside the loop makes
            ' the function return 0 rather than a partial sum.
            TotalColumn = Total
        Catch ex As Exception

        End Try

        Return TotalColumn
    End Function

    ''' <summary>
    ''' Counts the rows whose condition cell equals Valor. Any exception is swallowed and gives 0,
    ''' as in gridSumColumn.
    ''' </summary>
    Public Function gridCountRows(ByVal dg As System.Windows.Forms.DataGridView, ByVal ColumnaCondicion As String, ByVal Valor As String) As Decimal
        Dim TotalColumn As Decimal = 0
        Dim Total As Decimal = 0
        Try
            Dim dr As DataGridViewRow
            For Each dr In dg.Rows
                If dr.Cells(ColumnaCondicion).Value = Valor Then
                    Total += 1
                End If
            Next
            TotalColumn = Total
        Catch ex As Exception

        End Try

        Return TotalColumn
    End Function

    ''' <summary>
    ''' Like the three-argument gridSumColumn, but Operacion chooses the comparison. Only "=",
    ''' "&lt;", "&gt;" and "&lt;&gt;" match a case; any other operator adds nothing and returns 0.
    ''' </summary>
    Public Function gridSumColumn(ByVal dg As System.Windows.Forms.DataGridView, ByVal column As String, ByVal ColumnaCondicion As String, ByVal Operacion As String, ByVal Valor As String) As Decimal
        Dim TotalColumn As Decimal = 0
        Dim Total As Decimal = 0
        Try
            Dim dr As DataGridViewRow
            For Each dr In dg.Rows
                ' The numeric check runs before the condition, so a row with a non-numeric amount
                ' is never compared at all.
                If Not IsNumeric(dr.Cells(column).Value) Then
                    Continue For
                End If
                ' The cell value is an Object, so these comparisons against the string Valor use
                ' Visual Basic's late-bound comparison rules.
                Select Case Operacion
                    Case "="
                        If dr.Cells(ColumnaCondicion).Value = Valor Then
                            Total += CDec(dr.Cells(column).Value)
                        End If
                    Case "<"
                        If dr.Cells(ColumnaCondicion).Value < Valor Then
                            Total += CDec(dr.Cells(column).Value)
                        End If
                    Case ">"
                        If dr.Cells(ColumnaCondicion).Value > Valor Then
                            Total += CDec(dr.Cells(column).Value)
                        End If
                    Case "<>"
                        If dr.Cells(ColumnaCondicion).Value <> Valor Then
                            Total += CDec(dr.Cells(column).Value)
                        End If
                End Select
            Next
            TotalColumn = Total
        Catch ex As Exception

        End Try

        Return TotalColumn
    End Function

    ''' <summary>
    ''' Accepts only the words true or false, in any letter case; Nothing, an empty string or any
    ''' other text gives False.
    ''' </summary>
    Public Function RetornarValorBoolean(ByVal valor As String) As Boolean

        RetornarValorBoolean = False

        Try

            If valor Is Nothing Then
                Return False
            End If

            If valor.Length = 0 Then
                Return False
            End If

            ' Both checks must fail before returning, so only the two exact words reach CBool.
            If valor.ToUpper <> "FALSE" Then
                If valor.ToUpper <> "TRUE" Then
                    Return False
                End If
            End If

            Return CBool(valor)

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, empty or non-numeric text, and 0 for any conversion error such as a
    ''' value outside the Integer range.
    ''' </summary>
    Public Function RetornarValorInteger(ByVal valor As String) As Integer

        RetornarValorInteger = 0

        Try

            If valor Is Nothing Then
                Return 0
            End If

            If valor.Length = 0 Then
                Return 0
            End If

            If IsNumeric(valor) = False Then
                Return 0
            End If

            ' The Decimal result is narrowed implicitly to Integer, which rounds to the nearest
            ' integer with ties to even, so "2.5" gives 2 and "3.5" gives 4.
            Return CDec(valor)

        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Turns Nothing into an empty string and returns any other text unchanged.
    ''' </summary>
    Public Function RetornarValorString(ByVal valor As String) As String

        RetornarValorString = ""

        Try

            If valor Is Nothing Then
                Return ""
            End If

            If valor.Length = 0 Then
                Return ""
            End If

            Return valor

        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Converts Importe with the rate Cotizacion for one currency and returns the result as a
    ''' string, or "0" when either input is non-numeric.
    ''' </summary>
    Function Cotizador(ByVal Cotizacion As String, ByVal Importe As String, ByVal IDMoneda As Integer) As String
        Dim Total As String = "0"

        If IsNumeric(Cotizacion) = False Then
            Return Total
        End If

        If IsNumeric(Importe) = False Then
            Return Total
        End If

        ' Currency ID 1 skips the lookup and the rate, and returns Importe unchanged.
        If IDMoneda = 1 Then
            Return CStr((CDbl(Importe) * 1))
        End If

        ' The currency row supplies three flags: Divide, Multiplica and Decimales.
        Dim CData1 As New CData
        Dim Moneda As DataRow = CData1.GetRow("ID=" & IDMoneda, "VMoneda")

        'Multiplica o divide
        If RetornarValorBoolean(Moneda("Divide").ToString) = True Then
            ' Example: Importe 700000 with Cotizacion 7000 and Divide set gives 100.
            Total = Decimal.Divide(CDec(Importe), CDec(Cotizacion))
        End If

        ' When both flags are set, this later multiplication overwrites the division; when neither
        ' is set, the result stays "0".
        If RetornarValorBoolean(Moneda("Multiplica").ToString) = True Then
            Total = Decimal.Multiply(CDec(Importe), CDec(Cotizacion))
        End If

        'Decimales
        If RetornarValorBoolean(Moneda("Decimales").ToString) = False Then
            ' Math.Round on a Decimal rounds ties to even, so 12.5 becomes 12 and 13.5 becomes 14.
            Total = Math.Round(CDec(Total), 0)
        End If

        Cotizador = Total

    End Function

    ''' <summary>
    ''' The first currency's flags decide whether to divide or multiply, and the second currency's
    ''' Decimales flag decides rounding. Example: Importe 10, Cotizacion 7000, first currency
    ''' Multiplica, second without decimals gives 70000. Unlike the three-argument overload,
    ''' currency ID 1 has no shortcut here.
    ''' </summary>
    Function Cotizador(ByVal Cotizacion As String, ByVal Importe As String, ByVal IDMoneda1 As Integer, ByVal IDMoneda2 As Integer) As String

        Cotizador = "0"

        If IsNumeric(Cotizacion) = False Then
            Exit Function
        End If

        If IsNumeric(Importe) = False Then
            Exit Function
        End If

        Dim CData1 As New CData
        Dim Moneda As DataRow = CData1.GetRow("ID=" & IDMoneda1, "VMoneda")
        Dim Moneda2 As DataRow = CData1.GetRow("ID=" & IDMoneda2, "VMoneda")

        'Multiplica o divide
        If RetornarValorBoolean(Moneda("Divide").ToString) = True Then
            Cotizador = Decimal.Divide(CDec(Importe), CDec(Cotizacion))
        End If

        If RetornarValorBoolean(Moneda("Multiplica").ToString) = True Then
            Cotizador = Decimal.Multiply(CDec(Importe), CDec(Cotizacion))
        End If

        'Decimales
        If RetornarValorBoolean(Moneda2("Decimales").ToString) = False Then
            ' The return value is a string at this point, so it is converted back to Decimal
            ' before rounding.
            Cotizador = Math.Round(CDec(Cotizador), 0)
        End If

    End Function

    'CotizacionDelDia
    Function CotizacionDelDia(ByVal IDMoneda As Decimal, ByVal IDOperacion As Integer) As Decimal

        ' Currency ID 1 always has rate 1 and needs no database call.
        CotizacionDelDia = 1
        If IDMoneda = 1 Then
            Return 1
        End If

        ' The IDs are joined straight into the SQL text, calling a scalar function under the
        ' configured owner prefix; the result is converted to Decimal on return.
        Return ExecuteScalar("Select " + vgOwnerDBFunction + ".FCotizacionAlDia(" & IDMoneda & ", " & IDOperacion & ")", "", 10, True, True)

    End Function

    ''' <summary>
    ''' Moves focus to the next tab-stop control of the form, in forward order with wrap-around, but
    ''' only when Key is Enter. The default key ControlKey makes a call without a key do nothing.
    ''' </summary>
    Public Sub SelectNextControl(ByVal frm As Form, Optional ByVal Key As System.Windows.Forms.Keys = Windows.Forms.Keys.ControlKey)
        Dim TipoControl As String = frm.ActiveControl.GetType.Name
        Dim Control As Object = Nothing

        Select Case TipoControl
        End Select

        Select Case Key
            Case Windows.Forms.Keys.Enter
                frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Same behavior as the Form overload, for DevExpress XtraForm instances.
    ''' </summary>
    Public Sub SelectNextControl(ByVal frm As DevExpress.XtraEditors.XtraForm, Optional ByVal Key As System.Windows.Forms.Keys = Windows.Forms.Keys.ControlKey)
        Dim TipoControl As String = frm.ActiveControl.GetType.Name
        Dim Control As Object = Nothing

        Select Case TipoControl
        End Select

        Select Case Key
            Case Windows.Forms.Keys.Enter
                frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Advances focus from the given control unless its runtime type name marks it as one that
    ''' handles its own navigation. Matching is by type name string, so renaming one of these
    ''' controls changes this behavior.
    ''' </summary>
    Public Sub SelectNextControl(ByVal Control As Windows.Forms.Control)

        Dim TipoControl As String = Control.GetType.Name
        Dim Objeto As Object = Nothing

        Select Case TipoControl
            Case "ocxImpuesto"
                Exit Sub
            Case "ocxCuentaContable"
                Exit Sub
            Case "ocxTXTProveedor"
                Exit Sub
            Case "ocxTXTProducto"
                Exit Sub
            Case "ocxTXTCliente"
                ' SoloLectura is read late-bound through Object; an editable client box keeps
                ' focus, while a read-only one lets focus move on.
                Objeto = Control
                If Objeto.SoloLectura = False Then
                    Exit Sub
                End If
            Case "Button"
                Exit Sub
            Case "ocxSeleccionarEfectivo"
                Exit Sub
            Case "ocxCotizacion"
                ' A quotation control moves focus on only when its Saltar property is True.
                If CObj(Control).Saltar = False Then
                    Exit Sub
                End If
        End Select

        ' Arguments are forward, tab-stop only, nested and wrap-around.
        Control.SelectNextControl(Control, True, True, True, True)

    End Sub

    ''' <summary>
    ''' Sums DescuentoMaximo over every VDetalleActividad row whose ID matches the product and whose
    ''' Desde to Hasta range contains Fecha, both ends included. Overlapping activities add up, so
    ''' ranges of 5 and 3 give 8. A product with no rows returns 0.
    ''' </summary>
    Function ObtenerDescuentoTacticoPlanilla(IDProducto As Integer, IDSucursal As Integer, Fecha As Date) As Decimal


        'Declaramos el resultado
        Dim Resultado As Decimal = 0

        Dim CData1 As New CData
        Dim dt As DataTable = CData1.GetTable("VDetalleActividad", "").Copy
        If dt Is Nothing Then Exit Function

        'Validamos si el producto esta cargado en planilla
        If dt.Select(" ID = " & IDProducto).Count = 0 Then
            Exit Function
        End If

        'Obtenemos el descuento tactico segun la fecha
        Dim Descuento As Decimal = 0
        ' The whole table is loaded and filtered in memory with a DataTable.Select expression.
        For Each row As DataRow In dt.Select(" ID = " & IDProducto)

            Dim Desde As Date = row("Desde")
            Dim Hasta As Date = row("Hasta")

            Dim DesdeCompareResult As Integer = Date.Compare(Fecha, Desde)
            Dim HastaCompareResult As Integer = Date.Compare(Fecha, Hasta)

            ' Date.Compare also weighs the time of day, so a Fecha with a time later than Hasta's
            ' falls outside the range.
            If DesdeCompareResult >= 0 And HastaCompareResult <= 0 Then
                Descuento += row("DescuentoMaximo")
            End If

        Next

        Resultado = Descuento

        Return Resultado

    End Function

    ''' <summary>
    ''' Reports whether any activity row exists for the product, filtering on IDProducto and
    ''' ignoring dates.
    ''' </summary>
    Function ObtenerDescuentoTacticoPlanillaExiste(IDProducto As Integer, IDSucursal As Integer) As Boolean

        ObtenerDescuentoTacticoPlanillaExiste = False

        Dim CData1 As New CData
        Dim dt As DataTable = CData1.GetTable("VDetalleActividad", "").Copy
        If dt Is Nothing Then Exit Function

        If dt.Select(" IDProducto = " & IDProducto).Count = 0 Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Finds the client's price list, then reads the exception percentage with IDTipoDescuento 1
    ''' for this product, client and list. A missing client or a non-numeric list ID gives 0.
    ''' </summary>
    Function ObtenerDescuentoTacticoProducto(IDProducto As Integer, IDCliente As Integer, IDSucursal As Integer) As Decimal

        Dim TotalDescuentoTactico As Decimal = 0
        Dim Descuento As Decimal
        Dim CData1 As New CData
        Dim dt As DataTable = CData1.GetTable("VCliente", " ID = " & IDCliente).Copy
        Dim dtProductoListaPrecioExcepcion As DataTable = CData1.GetTable("VProductoListaPrecioExcepciones", "").Copy

        'Verificamos si existe el cliente
        If dt Is Nothing Then
            TotalDescuentoTactico = 0
            Exit Function
        End If

        'Verificamos si existe el cliente en la lista
        If dt.Rows.Count = 0 Then
            TotalDescuentoTactico = 0
            Exit Function
        End If

        'Obtenemos el IDListaPrecio
        Dim IDListaPrecio As String = dt.Rows(0)("IDListaPrecio")

        'Validamos el ID de lista de precio
        If IsNumeric(IDListaPrecio) = False Then
            ' The list ID is checked as numeric because it is placed unquoted into the filter
            ' expression below.
            TotalDescuentoTactico = 0
            Exit Function
        End If


        'Buscamos si el producto tiene una excepcion
        For Each row2 As DataRow In dtProductoListaPrecioExcepcion.Select(" IDProducto=" & IDProducto & " And IDCliente=" & IDCliente & " And IDListaPrecio=" & IDListaPrecio & "  And IDTipoDescuento=1")
            ' Each match overwrites Descuento, so with several matching rows the last one returned
            ' by Select wins; with none the result is 0.
            Descuento = CDec(row2("Porcentaje"))
        Next

        TotalDescuentoTactico = Descuento


        Return TotalDescuentoTactico

    End Function

    ''' <summary>
    ''' Same lookup as ObtenerDescuentoTacticoProducto, but it takes every exception type other than
    ''' 1 and adds their percentages.
    ''' </summary>
    Function ObtenerOtrosDescuentoProducto(IDProducto As Integer, IDCliente As Integer, IDSucursal As Integer) As Decimal

        Dim TotalDescuentoTactico As Decimal = 0
        Dim Descuento As Decimal
        Dim CData1 As New CData
        Dim dt As DataTable = CData1.GetTable("VCliente", " ID = " & IDCliente).Copy
        Dim dtProductoListaPrecioExcepcion As DataTable = CData1.GetTable("VProductoListaPrecioExcepciones", "").Copy

        'Verificamos si existe el cliente
        If dt Is Nothing Then
            TotalDescuentoTactico = 0
            Exit Function
        End If

        'Verificamos si existe el cliente en la lista
        If dt.Rows.Count = 0 Then
            TotalDescuentoTactico = 0
            Exit Function
        End If

        'Obtenemos el IDListaPrecio
        Dim IDListaPrecio As String = dt.Rows(0)("IDListaPrecio")

        'Validamos el ID de lista de precio
        If IsNumeric(IDListaPrecio) = False Then
            TotalDescuentoTactico = 0
            Exit Function
        End If

        'Buscamos si el producto tiene una excepcion
        For Each row2 As DataRow In dtProductoListaPrecioExcepcion.Select(" IDProducto=" & IDProducto & " And IDCliente=" & IDCliente & " And IDListaPrecio=" & IDListaPrecio & "  And IDTipoDescuento<>1")
            ' Matching rows of 2 and 3 percent give 5.
            Descuento += row2("Porcentaje")
        Next

        TotalDescuentoTactico = Descuento

        Return TotalDescuentoTactico

    End Function

    ''' <summary>
    ''' Spells a whole number in uppercase Spanish words by recursion, splitting it into hundreds,
    ''' thousands, millions and billions.
    ''' </summary>
    Function NumeroALetra(ByVal value As Double) As String
        value = CDec(value)

        ' Case order matters: exact round values such as 30 or 40 must come before the range cases
        ' that would otherwise catch them.
        Select Case value
            Case 0
                NumeroALetra = "CERO"
            Case 1
                NumeroALetra = "UN"
            Case 2
                NumeroALetra = "DOS"
            Case 3
                NumeroALetra = "TRES"
            Case 4
                NumeroALetra = "CUATRO"
            Case 5
                NumeroALetra = "CINCO"
            Case 6
                NumeroALetra = "SEIS"
            Case 7
                NumeroALetra = "SIETE"
            Case 8
                NumeroALetra = "OCHO"
            Case 9
                NumeroALetra = "NUEVE"
            Case 10
                NumeroALetra = "DIEZ"
            Case 11
                NumeroALetra = "ONCE"
            Case 12
                NumeroALetra = "DOCE"
            Case 13
                NumeroALetra = "TRECE"
            Case 14
                NumeroALetra = "CATORCE"
            Case 15
                NumeroALetra = "QUINCE"
            Case Is < 20
                ' For 16 this gives "DIECI" and "SEIS", which is "DIECISEIS"; 21 gives "VEINTIUN".
                NumeroALetra = "DIECI" & NumeroALetra(value - 10)
            Case 20
                NumeroALetra = "VEINTE"
            Case Is < 30
                NumeroALetra = "VEINTI" & NumeroALetra(value - 20)
            Case 30
                NumeroALetra = "TREINTA"
            Case 40
                NumeroALetra = "CUARENTA"
            Case 50
                NumeroALetra = "CINCUENTA"
            Case 60
                NumeroALetra = "SESENTA"
            Case 70
                NumeroALetra = "SETENTA"
            Case 80
                NumeroALetra = "OCHENTA"
            Case 90
                NumeroALetra = "NOVENTA"
            Case Is < 100
                ' For 34 this joins the tens word for 30 and the units word for 4, giving "TREINTA
                ' Y CUATRO".
                NumeroALetra = NumeroALetra(Int(CLng(value) \ 10) * 10) & " Y " & NumeroALetra(value Mod 10)
            Case 100
                NumeroALetra = "CIEN"
            Case Is < 200
                NumeroALetra = "CIENTO " & NumeroALetra(value - 100)
            Case 200, 300, 400, 600, 800
                ' Builds the word from the hundreds digit, so 200 becomes "DOS" plus "CIENTOS".
                NumeroALetra = NumeroALetra(Int(CLng(value) \ 100)) & "CIENTOS"
            Case 500
                NumeroALetra = "QUINIENTOS"
            Case 700
                NumeroALetra = "SETECIENTOS"
            Case 900
                NumeroALetra = "NOVECIENTOS"
            Case Is < 1000
                ' For 234 this gives "DOSCIENTOS" and "TREINTA Y CUATRO"; 1234 then becomes "MIL
                ' DOSCIENTOS TREINTA Y CUATRO".
                NumeroALetra = NumeroALetra(Int(CLng(value) \ 100) * 100) & " " & NumeroALetra(value Mod 100)
            Case 1000
                NumeroALetra = "MIL"
            Case Is < 2000
                NumeroALetra = "MIL " & NumeroALetra(value Mod 1000)
            Case Is < 1000000
                ' For 5000 this gives "CINCO MIL"; a remainder such as 5021 adds "VEINTIUN" after
                ' it.
                NumeroALetra = NumeroALetra(Int(CLng(value) \ 1000)) & " MIL"
                If value Mod 1000 <> 0 Then NumeroALetra = NumeroALetra & " " & NumeroALetra(value Mod 1000)
            Case 1000000
                NumeroALetra = "UN MILLON"
            Case Is < 2000000
                NumeroALetra = "UN MILLON " & NumeroALetra(value Mod 1000000)
            Case Is < 1000000000000
                ' Millions use floating-point division and Int to split the amount, since these
                ' values may exceed the Long-based splitting used for smaller ranges.
                NumeroALetra = NumeroALetra(Int(value / 1000000)) & " MILLONES "
                If (value - Int(value / 1000000) * 1000000) <> 0 Then NumeroALetra = NumeroALetra & " " & NumeroALetra(value - Int(value / 1000000) * 1000000)
            Case 1000000000000
                NumeroALetra = "UN BILLON"
            Case Is < 2000000000000
                NumeroALetra = "UN BILLON " & NumeroALetra(value - Int(value / 1000000000000) * 1000000000000)
            Case Else
                NumeroALetra = NumeroALetra(Int(value / 1000000000000)) & " BILLONES"
                If (value - Int(value / 1000000000000) * 1000000000000) <> 0 Then NumeroALetra = NumeroALetra & " " & NumeroALetra(value - Int(value / 1000000000000) * 1000000000000)
        End Select
    End Function

End Class
