' Fills UI controls from raw values, formats numbers and currency for display, and builds the
' number and date text used in database statements. CargarValorEnControl picks the property to set
' from the control's runtime type name. The number formatters share one path: non-numeric input or
' zero returns "0", and other values go through Format with a custom pattern. The database
' variants then swap the separators so the result uses a dot for decimals. Date text funnels
' through the DateTime overload of FormatoFechaBaseDatos, and most failures are caught and
' replaced by a fallback value.
Imports System
Imports System.Security.Cryptography
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Indicators
Imports System.Management
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Partial Public Class CSistema
    Inherits CError

    ''' <summary>
    ''' The switch is on the exact type name, so a subclass of a listed control falls to Case Else
    ''' and is left unchanged. Because ctr is Object, each property access is late-bound. A failed
    ''' conversion is swallowed, and the control keeps whatever was set before the failure.
    ''' </summary>
    Sub CargarValorEnControl(ByVal valor As Object, ByRef ctr As Object)
        Try
            Dim TipoDeObjeto As String
            TipoDeObjeto = ctr.GetType().Name

            Select Case TipoDeObjeto
                Case "TextEdit"
                    ctr.editvalue = valor
                Case "MemoEdit"
                    ctr.editvalue = valor
                Case "LabelControl"
                    ctr.text = valor
                Case "ButtonEdit"
                    ctr.editvalue = valor
                Case "LookUpEdit"
                    ' Selecting row 0 first gives EditValue a current key whose type can be
                    ' inspected. The incoming value is then converted to that type (Byte or
                    ' Int16). If EditValue is still Nothing after the selection, the value is
                    ' converted to Integer.
                    ctr.itemindex = 0
                    If IsNothing(ctr.editvalue) Then
                        ctr.editvalue = CInt(valor)
                    Else
                        Select Case ctr.editvalue.GetType.Name
                            Case "Byte"
                                ctr.editvalue = CByte(valor)
                            Case "Int16"
                                ctr.editvalue = CShort(valor)
                            ' For any other key type, a numeric value is assigned as Integer and a
                            ' non-numeric one clears the selection.
                            Case Else
                                If IsNumeric(valor) Then
                                    ctr.editvalue = CInt(valor)
                                Else
                                    ctr.editvalue = Nothing
                                End If
                        End Select
                    End If
                Case "SearchLookUpEdit"
                    ctr.editvalue = valor
                Case "ImageComboBoxEdit"
                    ctr.editvalue = valor
                Case "SpinEdit"
                    ctr.editvalue = valor
                Case "ToggleSwitch"
                    ' CBool accepts "True"/"False" or a number, and any non-zero number turns the
                    ' switch on. Other text throws, and the catch leaves the switch as it was.
                    ctr.IsOn = CBool(valor)
                Case "DateEdit"
                    If IsDate(valor) Then
                        ctr.editvalue = CDate(valor)
                    Else
                        ctr.editvalue = Nothing
                    End If
                Case "CheckEdit"
                    ctr.EditValue = CBool(valor)
                Case "RadioButton"
                    ctr.checked = CBool(valor)
                Case "ColorPickEdit"
                    ' The value is read as a packed ARGB integer. Non-numeric input gives opaque
                    ' white, because FromArgb with three arguments sets alpha to 255.
                    If IsNumeric(valor) Then
                        ctr.color = System.Drawing.Color.FromArgb(CInt(valor))
                    Else
                        ctr.color = System.Drawing.Color.FromArgb(255, 255, 255)
                    End If
                Case Else
                    'Nada
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the Decimales flag of the currency's row in VMoneda, converted by
    ''' RetornarValorBoolean. If the lookup or the column read throws, including when GetRow returns
    ''' no row, the result is False and callers format without decimals.
    ''' </summary>
    Function MonedaDecimal(ByVal IDMoneda As Integer) As Boolean
        Try
            Dim CADGeneral As New CData
            Dim Row As DataRow = CADGeneral.GetRow("ID=" & IDMoneda, "VMoneda")
            Return RetornarValorBoolean(Row("Decimales").ToString)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Separators follow the current culture. With decimales set, 1234.5 becomes "1,234.50" in an
    ''' English culture. Values of 1 or less use "0.##": 0.5 gives "0.5", and -1500 gives "-1500"
    ''' without grouping. Without decimales, 1234 gives "1,234".
    ''' </summary>
    Function FormatoMoneda(ByVal valor As String, Optional ByVal decimales As Boolean = False) As String
        Dim res As String = "0"
        Try
            If Not IsNumeric(valor) Then
                valor = "0"
                Return valor
            End If

            If CDec(valor) = 0 Then
                valor = "0"
                Return valor
            End If

            If decimales Then
                If CDec(valor) > 1 Then
                    valor = Format(CDec(valor), "###,###,##0.00")
                Else
                    valor = Format(CDec(valor), "0.##")
                End If
            Else
                valor = Format(CDec(valor), "###,###,##0")
            End If
        Catch ex As Exception
        End Try
        Return valor

    End Function

    ''' <summary>
    ''' Reformats every cell of the column through the string overload with two decimals, then
    ''' right-aligns the column. Column 0 is the item's own text. An out-of-range index throws on
    ''' the first row, the error is swallowed, and the alignment is not applied.
    ''' </summary>
    Sub FormatoNumero(ByVal lv As ListView, ByVal Columna As Integer, Optional ByVal decimales As Boolean = False)
        Try
            Dim item As ListViewItem
            For Each item In lv.Items
                item.SubItems(Columna).Text = FormatoNumero(item.SubItems(Columna).Text, decimales, 2)
            Next
            lv.Columns(Columna).TextAlign = HorizontalAlignment.Right
        Catch ex As Exception
        End Try
    End Sub

    Function FormatoNumero(ByVal valor As String, Optional ByVal decimales As Boolean = False, Optional ByVal CantidadDecimales As Integer = 2) As String
        Dim res As String = "0"
        ' The Trim runs outside the Try, so a Nothing value reaches the caller as an exception
        ' instead of returning "0".
        valor = valor.Trim
        Try
            If Not IsNumeric(valor) Then
                valor = "0"
                Return valor
            End If

            If CDec(valor) = 0 Then
                valor = "0"
                Return valor
            End If

            If decimales Then
                Dim cDecimales As String = ""
                ' Each "#" allows one optional decimal digit, so a count of 3 gives "###". A count
                ' of 0 or less builds the bare patterns "0." and "###,###.".
                For i As Integer = 1 To CantidadDecimales
                    cDecimales = cDecimales & "#"
                Next

                ' In this range "###" writes no integer digit, hence the "0" placeholder: 0.25
                ' becomes "0,25" or "0.25", depending on the culture.
                If CDec(valor) > -1 And CDec(valor) <= 1 Then
                    valor = Format(CDec(valor), "0." & cDecimales)
                Else
                    ' This branch handles values outside (-1, 1], including -1 itself. The "#"
                    ' decimals drop trailing zeros, and the decimal separator is left out when
                    ' nothing follows it: 1234.5 gives "1,234.5", and 1234 gives "1,234".
                    valor = Format(CDec(valor), "###,###." & cDecimales)
                End If
            Else
                ' The "0" keeps one integer digit, so 0.4 still shows as "0" instead of an empty
                ' string.
                valor = Format(CDec(valor), "###,##0")
            End If
        Catch ex As Exception
        End Try
        Return valor

    End Function

    ''' <summary>
    ''' Format uses no grouping here, so the only separator left is the culture's decimal mark. In a
    ''' culture that writes a comma for decimals, 1234.5 becomes "1234,5" and then "1234.5".
    ''' </summary>
    Function FormatoMonedaBaseDatos(ByVal valor As String, Optional ByVal decimales As Boolean = False) As String
        Dim res As String = "0"
        valor = valor.Trim
        Try
            If Not IsNumeric(valor) Then
                valor = "0"
                Return valor
            End If

            If CDec(valor) = 0 Then
                valor = "0"
                Return valor
            End If

            If decimales Then
                If CDec(valor) > 1 Then
                    valor = Format(CDec(valor), "###.##")
                Else
                    valor = Format(CDec(valor), "0.##")
                End If
            Else
                valor = Format(CDec(valor), "##0")
            End If

            ' Dots are removed before commas are converted. In the opposite order, the new decimal
            ' point would be deleted at once.
            valor = valor.Replace(".", "")
            valor = valor.Replace(",", ".")
        Catch ex As Exception
        End Try
        Return valor

    End Function


    ''' <summary>
    ''' Same conversion as FormatoMonedaBaseDatos, with a configurable number of decimals and no
    ''' trimming. Values of 1 or less use a leading "0", so 0.25 gives "0,25" in a comma culture and
    ''' ends as "0.25".
    ''' </summary>
    Function FormatoNumeroBaseDatos(ByVal valor As String, Optional ByVal decimales As Boolean = False, Optional ByVal CantidadDecimales As Integer = 2) As String
        Dim res As String = "0"
        Try
            If Not IsNumeric(valor) Then
                valor = "0"
                Return valor
            End If

            If CDec(valor) = 0 Then
                valor = "0"
                Return valor
            End If

            If decimales Then
                Dim cDecimales As String = ""
                For i As Integer = 1 To CantidadDecimales
                    cDecimales = cDecimales & "#"
                Next

                If CDec(valor) > 1 Then
                    valor = Format(CDec(valor), "###." & cDecimales)
                Else
                    valor = Format(CDec(valor), "0." & cDecimales)
                End If
            Else
                valor = Format(CDec(valor), "##0")
            End If

            valor = valor.Replace(".", "")
            valor = valor.Replace(",", ".")
        Catch ex As Exception
        End Try
        Return valor

    End Function

    ''' <summary>
    ''' Takes the picker's Value and passes it, with both flags, to the DateTime overload.
    ''' </summary>
    Function FormatoFechaBaseDatos(ByVal dtp As DateTimePicker, Optional ByVal Fecha As Boolean = True, Optional ByVal Hora As Boolean = False) As String
        Return FormatoFechaBaseDatos(dtp.Value, Fecha, Hora)
    End Function

    ''' <summary>
    ''' With Fecha set, the date is the year followed by month and day passed through
    ''' FormatDobleDigito, with no separators. Time parts are joined with colons and follow the date
    ''' after a space. With both flags False, the result is an empty string.
    ''' </summary>
    Function FormatoFechaBaseDatos(ByVal value As DateTime, Optional ByVal Fecha As Boolean = True, Optional ByVal Hora As Boolean = False) As String
        Dim res As String = ""
        If Fecha Then
            res = value.Year & FormatDobleDigito(value.Month) & FormatDobleDigito(value.Day)
        End If

        If Hora Then
            If res = "" Then
                res = value.Hour & ":" & value.Minute & ":" & value.Second
            Else
                res = res & " " & value.Hour & ":" & value.Minute & ":" & value.Second
            End If
        End If

        Return res
    End Function

    ''' <summary>
    ''' Always formats the date alone, then appends the start-of-day and/or end-of-day time. With
    ''' both flags set, both times are appended; with neither, only the date is returned.
    ''' </summary>
    Function FormatoFechaDesdeHastaBaseDatos(ByVal dtp As DateTimePicker, Optional ByVal Desde As Boolean = True, Optional ByVal Hasta As Boolean = False) As String
        Dim res As String = ""
        res = FormatoFechaBaseDatos(dtp.Value, True, False)

        If Desde Then
            res = res & " " & "00:00:00.000"
        End If

        If Hasta Then
            res = res & " " & "23:59:59.999"
        End If

        Return res
    End Function

    ''' <summary>
    ''' Same as the DateTimePicker version, but takes the DateTime directly.
    ''' </summary>
    Function FormatoFechaDesdeHastaBaseDatos(ByVal value As DateTime, Optional ByVal Desde As Boolean = True, Optional ByVal Hasta As Boolean = False) As String
        Dim res As String = ""
        res = FormatoFechaBaseDatos(value, True, False)

        If Desde Then
            res = res & " " & "00:00:00.000"
        End If

        If Hasta Then
            res = res & " " & "23:59:59.999"
        End If

        Return res
    End Function

    ''' <summary>
    ''' Text that IsDate rejects is replaced by the current moment, so bad input yields today's date
    ''' instead of an error.
    ''' </summary>
    Function FormatoFechaBaseDatos(ByVal valor As String, ByVal Fecha As Boolean, ByVal Hora As Boolean) As String
        Dim Temp As DateTime

        If Not IsDate(valor) Then
            Temp = Now
        Else
            Temp = CDate(valor)
        End If

        Return FormatoFechaBaseDatos(Temp, Fecha, Hora)
    End Function

    Function PrimerDiaAño() As DateTime
        'fechas predeterminadas
        Try
            ' "01/01" reads the same in day-first and month-first cultures. A parse failure
            ' returns Now.
            PrimerDiaAño = CDate("01/01/" & Now.Year)
        Catch ex As Exception
            PrimerDiaAño = Now
        End Try
    End Function

    Function UltimoDiaAño() As DateTime
        'fechas predeterminadas
        Try
            ' "31/12" parses only where the day comes first. Elsewhere CDate throws and the catch
            ' returns the current moment.
            UltimoDiaAño = CDate("31/12/" & Now.Year)
        Catch ex As Exception
            UltimoDiaAño = Now
        End Try
    End Function

    Function PrimerDiaMes() As DateTime
        'fechas predeterminadas
        Try
            ' Built with the Date constructor, so the result does not depend on culture settings.
            PrimerDiaMes = New Date(Now.Year, Now.Month, 1)
        Catch ex As Exception
            PrimerDiaMes = Now
        End Try
    End Function

    Function UltimoDiaMes() As DateTime
        'fechas predeterminadas
        Try
            ' The day is always 28 or more and is written first, so the string parses only in
            ' day-first cultures. In any other culture the catch returns Now.
            UltimoDiaMes = CDate(Date.DaysInMonth(Now.Year, Now.Month) & "/" & Now.Month & "/" & Now.Year)
        Catch ex As Exception
            UltimoDiaMes = Now
        End Try
    End Function

    Function UltimoDiaSemana() As DateTime
        'fechas predeterminadas
        UltimoDiaSemana = Now
        Try
            ' DayOfWeek counts Sunday as 0 through Saturday as 6, so this moves forward to
            ' Saturday: Wednesday (3) adds 3 days. The time of day is kept.
            If Now.DayOfWeek < 6 Then
                UltimoDiaSemana = System.DateTime.Now.AddDays(6 - Now.DayOfWeek)
            Else
                UltimoDiaSemana = System.DateTime.Now
            End If
        Catch ex As Exception
        End Try
    End Function

    Function PrimerDiaSemana() As DateTime
        'fechas predeterminadas
        PrimerDiaSemana = Now
        Try
            ' Moves back to Monday: Thursday (4) steps back 3 days, Sunday 6 days. Monday returns the
            ' current moment.
            If Now.DayOfWeek > 1 Then
                PrimerDiaSemana = System.DateTime.Now.AddDays(0 - (Now.DayOfWeek - 1))
            ElseIf Now.DayOfWeek = DayOfWeek.Sunday Then
                PrimerDiaSemana = System.DateTime.Now.AddDays(-6)
            Else
                PrimerDiaSemana = System.DateTime.Now
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Starts from VGFechaHoraSistema and truncates to midnight by reparsing a day/month/year
    ''' string. That parse depends on a day-first culture and has no catch, so a failure reaches the
    ''' caller. A Rango with no Case returns VGFechaHoraSistema unchanged.
    ''' </summary>
    Function EstablecerFechaPredeterminada(ByVal Rango As NUMFechaPreestablecida) As DateTime
        'fechas predeterminadas
        EstablecerFechaPredeterminada = VGFechaHoraSistema
        Select Case Rango
            Case NUMFechaPreestablecida.Hoy
                EstablecerFechaPredeterminada = CDate(EstablecerFechaPredeterminada.Day & "/" & EstablecerFechaPredeterminada.Month & "/" & EstablecerFechaPredeterminada.Year & " 00:00:00")
            Case NUMFechaPreestablecida.Ayer
                EstablecerFechaPredeterminada = CDate(EstablecerFechaPredeterminada.Day & "/" & EstablecerFechaPredeterminada.Month & "/" & EstablecerFechaPredeterminada.Year & " 00:00:00")
                EstablecerFechaPredeterminada = EstablecerFechaPredeterminada.AddDays(-1)
            Case NUMFechaPreestablecida.Semana
                EstablecerFechaPredeterminada = CDate(EstablecerFechaPredeterminada.Day & "/" & EstablecerFechaPredeterminada.Month & "/" & EstablecerFechaPredeterminada.Year & " 00:00:00")
                ' The shift makes Monday 0 and Sunday 6: a Wednesday (3) moves back 2 days, and a
                ' Sunday (0) moves back 6.
                Dim Dif As Integer = (EstablecerFechaPredeterminada.DayOfWeek + 6) Mod 7
                EstablecerFechaPredeterminada = EstablecerFechaPredeterminada.AddDays(-Dif)
            Case NUMFechaPreestablecida.Mes
                EstablecerFechaPredeterminada = CDate("01/" & EstablecerFechaPredeterminada.Month & "/" & EstablecerFechaPredeterminada.Year & " 00:00:00")
            Case NUMFechaPreestablecida.Ano
                EstablecerFechaPredeterminada = CDate("01/01/" & EstablecerFechaPredeterminada.Year & " 00:00:00")
        End Select
    End Function

    ''' <summary>
    ''' The decimals flag is read per row from ColumnaDecimal through CBool. The value 0 means no
    ''' flag column, so column 0 can't act as the flag. The flag column is then hidden by setting
    ''' its width to 0.
    ''' </summary>
    Sub FormatoMoneda(ByVal lv As ListView, ByVal Columna As Integer, Optional ByVal ColumnaDecimal As Integer = 0)
        Try
            Dim item As ListViewItem

            For Each item In lv.Items
                If ColumnaDecimal = 0 Then
                    item.SubItems(Columna).Text = FormatoMoneda(item.SubItems(Columna).Text, False)
                Else
                    item.SubItems(Columna).Text = FormatoMoneda(item.SubItems(Columna).Text, CBool(item.SubItems(ColumnaDecimal).Text))
                End If
            Next

            lv.Columns(Columna).TextAlign = HorizontalAlignment.Right

            If ColumnaDecimal <> 0 Then
                lv.Columns(ColumnaDecimal).Width = 0
            End If
        Catch ex As Exception
        End Try
    End Sub


End Class
