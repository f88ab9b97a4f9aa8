' Sums, pads and formats values for WinForms and DevExpress grids, data tables and views, and also
' computes tax amounts and percentages. The summing helpers go through the rows of a ListView,
' DataGridView, DataTable, DataView or GridView and turn each cell into a Decimal. Depending on
' the helper, a cell that is not numeric counts as zero or is skipped. The totals are passed to
' FormatoNumero or FormatoMoneda, and the result goes to a TextBox or back to the caller. The tax
' helpers look up factors by tax ID and can round to whole units. Many methods catch every
' exception and return what they had at that point.
Partial Public Class CSistema
    Inherits VELLETEC.CError

    ''' <summary>
    ''' Rewrites the named column of every item in currency format, then right-aligns that column. A
    ''' ColumnaDecimal of 0 means "no decimals column", so the column at index 0 can never be used
    ''' for that. Otherwise each row's text in that column is passed as the second argument. An
    ''' unknown column name or a row with too few subitems raises an exception. The Catch discards
    ''' it, so rows already rewritten stay changed and the alignment step does not run.
    ''' </summary>
    Sub FormatoMoneda(ByVal lv As ListView, ByVal Columna As String, Optional ByVal ColumnaDecimal As Integer = 0)
        Try
            For Each P As ListViewItem In lv.Items
                If ColumnaDecimal = 0 Then
                    P.SubItems(lv.Columns(Columna).Index).Text = FormatoMoneda(P.SubItems(lv.Columns(Columna).Index).Text, False)
                Else
                    P.SubItems(lv.Columns(Columna).Index).Text = FormatoMoneda(P.SubItems(lv.Columns(Columna).Index).Text, P.SubItems(ColumnaDecimal).Text)
                End If
            Next

            lv.Columns(Columna).TextAlign = HorizontalAlignment.Right

            ' The width is set to zero only after the loop has read the decimals column, so the
            ' values are used first and then hidden.
            If ColumnaDecimal <> 0 Then lv.Columns(ColumnaDecimal).Width = 0

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Maps 1 to 12 to three-letter month abbreviations. Any other number, such as 0 or 13, leaves
    ''' the "---" placeholder.
    ''' </summary>
    Public Function MesLetra(ByVal vMes As Integer) As String
        Dim vMesLetra As String = "---"
        Select Case vMes
            Case 1
                vMesLetra = "ENE"
            Case 2
                vMesLetra = "FEB"
            Case 3
                vMesLetra = "MAR"
            Case 4
                vMesLetra = "ABR"
            Case 5
                vMesLetra = "MAY"
            Case 6
                vMesLetra = "JUN"
            Case 7
                vMesLetra = "JUL"
            Case 8
                vMesLetra = "AGO"
            Case 9
                vMesLetra = "SEP"
            Case 10
                vMesLetra = "OCT"
            Case 11
                vMesLetra = "NOV"
            Case 12
                vMesLetra = "DIC"
        End Select

        Return vMesLetra
    End Function

    ''' <summary>
    ''' Pads with a single leading zero when the numeric value is below 10, so "7" gives "07" and
    ''' "12" stays "12". The test uses the value, not the length, so "05" gives "005" and "-3" gives
    ''' "0-3". Text that is not numeric gives "00".
    ''' </summary>
    Public Function DosDigit(ByVal valor As String) As String
        Dim NewString As String = "00"
        If IsNumeric(valor) = False Then
            NewString = "00"
        Else
            If CDec(valor) < 10 Then
                NewString = "0" & valor
            Else
                NewString = valor
            End If
        End If
        Return NewString
    End Function


    ''' <summary>
    ''' Adds up the cells at index Columna and treats text that is not numeric as 0, so "10", "abc"
    ''' and "5" total 15. The total is written to txt with two decimals, or in currency format when
    ''' Moneda is set. There is no Try here, so an item with fewer subitems raises the error to the
    ''' caller.
    ''' </summary>
    Public Sub TotalesLv(ByVal lv As ListView, ByVal txt As TextBox, ByVal Columna As Integer, Optional ByVal Moneda As Boolean = False)
        Dim total As Decimal = 0.0
        For Each P As ListViewItem In lv.Items
            Dim cant As String = P.SubItems(Columna).Text
            If IsNumeric(cant) = False Then cant = "0"
            total += CDec(cant)
        Next

        If Moneda = False Then
            txt.Text = FormatoNumero(total, False, 2)
        Else
            txt.Text = FormatoMoneda(total, False)
        End If
    End Sub

    ''' <summary>
    ''' Same as the index overload, but the column is found by its header key. lv.Items(P.Index) is
    ''' the same item as P.
    ''' </summary>
    Public Sub TotalesLv(ByVal lv As ListView, ByVal txt As TextBox, ByVal Columna As String, Optional ByVal Moneda As Boolean = False)
        Dim total As Decimal = 0.0
        For Each P As ListViewItem In lv.Items
            Dim cant As String = lv.Items(P.Index).SubItems(lv.Columns(Columna).Index).Text
            If IsNumeric(cant) = False Then cant = "0"
            total += CDec(cant)
        Next

        If Moneda = False Then
            txt.Text = FormatoNumero(total, False, 2)
        Else
            txt.Text = FormatoMoneda(total, False)
        End If
    End Sub


    ''' <summary>
    ''' A row with no value, such as the new-row placeholder, becomes "" through Convert.ToString.
    ''' That is not numeric, so it adds 0 instead of failing.
    ''' </summary>
    Public Sub TotalesGrid(ByVal dg As DataGridView, ByVal txt As TextBox, ByVal Columna As Integer, Optional ByVal Moneda As Boolean = False)
        Dim total As Decimal = 0.0
        For i = 0 To dg.Rows.Count - 1
            Dim cant As String = Convert.ToString(dg.Rows(i).Cells(Columna).Value)
            If IsNumeric(cant) = False Then cant = "0"
            total += CDec(cant)
        Next

        If Moneda = False Then
            txt.Text = FormatoNumero(total, False, 2)
        Else
            txt.Text = FormatoMoneda(total, False)
        End If
    End Sub

    ''' <summary>
    ''' A DBNull cell gives "" from ToString and counts as 0. This overload returns the formatted
    ''' text instead of writing it to a control.
    ''' </summary>
    Public Function TotalesDataTable(ByVal dt As DataTable, ByVal Columna As String, Optional ByVal Moneda As Boolean = False) As String
        Dim total As Decimal = 0.0
        For Each P As DataRow In dt.Rows
            Dim cant As String = P(Columna).ToString
            If IsNumeric(cant) = False Then cant = "0"
            total += CDec(cant)
        Next

        If Moneda = False Then
            Return FormatoNumero(total, False, 2)
        Else
            Return FormatoMoneda(total, False)
        End If
    End Function

    ''' <summary>
    ''' Only the rows visible through the view's RowFilter are summed. Decimales is passed to the
    ''' formatter, and its default of False gives the same output as the DataTable overload.
    ''' </summary>
    Public Function TotalesDataTable(ByVal dt As DataView, ByVal Columna As String, Optional ByVal Moneda As Boolean = False, Optional ByVal Decimales As Boolean = False) As String
        Dim total As Decimal = 0.0
        For Each P As DataRowView In dt
            Dim cant As String = P(Columna).ToString
            If IsNumeric(cant) = False Then cant = "0"
            total += CDec(cant)
        Next

        If Moneda = False Then
            Return FormatoNumero(total, Decimales, 2)
        Else
            Return FormatoMoneda(total, Decimales)
        End If
    End Function

    ''' <summary>
    ''' frmModal ends up pointing at frmClient, so the border, position and state settings change
    ''' the caller's own form. ShowDialog blocks until that form closes.
    ''' </summary>
    Sub ShowForm(ByVal frmClient As Form, ByVal frmParent As Form)
        Dim frmModal As New Form()
        frmModal = frmClient
        frmModal.WindowState = FormWindowState.Normal
        frmModal.FormBorderStyle = FormBorderStyle.FixedToolWindow
        frmModal.StartPosition = FormStartPosition.CenterParent
        frmModal.ShowDialog(frmParent)
    End Sub

    ''' <summary>
    ''' Paints light yellow every item whose text in column colum contains Filtro, compared
    ''' case-sensitively. An empty Filtro matches every row. Rows that do not match keep whatever
    ''' colour they already had.
    ''' </summary>
    Sub LvPintarAnulados(ByVal lv As ListView, ByVal colum As Integer, ByVal Filtro As String)

        Try
            ' This guards only an index past the last column. A negative index, or an item with
            ' too few subitems, raises an exception that the Catch hides, which leaves the rows
            ' painted so far.
            If (colum > (lv.Columns.Count - 1)) Then Exit Sub

            For Each P As ListViewItem In lv.Items
                Dim Estado As String = P.SubItems(colum).Text
                If Estado.Contains(Filtro) Then
                    P.BackColor = Color.LightYellow
                End If
            Next

        Catch ex As Exception

        End Try

    End Sub

    Public Function GetDateTimeString() As String
        ' The parts are zero-padded, so the length of the result is always the same.
        Dim ahora As DateTime = DateTime.Now
        ' The invariant culture keeps Gregorian digits and a 24-hour clock whatever the user's
        ' locale, so the result is eight date digits, an underscore and six time digits.
        Return ahora.ToString("yyyyMMdd_HHmmss", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' An empty value or one that does not parse as a date gives the current time without padding,
    ''' so day 5 of month 3 starts "5-3-". A date that parses gives the padded "dd-MM-yyyy HH:mm"
    ''' form. IsDate and CDate parse with the current culture.
    ''' </summary>
    Public Function GetDateTimeFormatString(Optional ByVal value As String = "") As String

        If (value = "") Then
            Return DateTime.Now.Day & "-" & DateTime.Now.Month & "-" & DateTime.Now.Year & " " & DateTime.Now.Hour.ToString & ":" & DateTime.Now.Minute.ToString
        End If


        If (IsDate(value) = False) Then
            Return DateTime.Now.Day & "-" & DateTime.Now.Month & "-" & DateTime.Now.Year & " " & DateTime.Now.Hour.ToString & ":" & DateTime.Now.Minute.ToString
        End If

        Dim f As Date = CDate(value)

        ' The four-digit year passes through FormatDobleDigito unchanged, and Hour is already on
        ' the 24-hour scale.
        Return FormatDobleDigito(f.Day.ToString) & "-" & FormatDobleDigito(f.Month.ToString) & "-" & FormatDobleDigito(f.Year.ToString) & " " & FormatDobleDigito(f.Hour.ToString) & ":" & FormatDobleDigito(f.Minute.ToString)

    End Function

    ''' <summary>
    ''' Works like DosDigit but compares through CInt, which rounds. So "7.6" gives "07.6", while
    ''' "9.6" rounds to 10 and stays "9.6". A numeric string beyond the Int32 range raises
    ''' OverflowException to the caller.
    ''' </summary>
    Public Function FormatDobleDigito(ByVal value As String) As String
        Dim result As String = "00"
        'validacion
        If IsNumeric(value) = False Then
            Return result
        End If


        If CInt(value) < 10 Then
            result = "0" & value
        Else
            result = value
        End If
        Return result
    End Function
    ''' <summary>
    ''' Pads by string length, not by value. So "7" gives "007", "42" gives "042", and "-5", with a
    ''' length of 2, gives "0-5". Strings of three or more characters are returned unchanged, and
    ''' text that is not numeric gives "000".
    ''' </summary>
    Public Function FormatTresDigito(ByVal value As String) As String
        Dim result As String = "000"
        'validacion
        If IsNumeric(value) = False Then
            Return result
        End If
        Select Case Len(value.ToString)
            Case 1
                result = "00" & value
            Case 2
                result = "0" & value
            Case 3
                result = value
            Case Else
                result = value
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Left-pads to five characters by length, so "123" gives "00123". Longer numeric strings are
    ''' returned as they are, and text that is not numeric gives "00000".
    ''' </summary>
    Public Function FormatCincoDigito(ByVal value As String) As String
        Dim result As String = "00000"
        'validacion
        If IsNumeric(value) = False Then
            Return result
        End If
        Select Case Len(value.ToString)
            Case 0
                result = "0000" & value
            Case 1
                result = "0000" & value
            Case 2
                result = "000" & value
            Case 3
                result = "00" & value
            Case 4
                result = "0" & value
            Case 5
                result = value
            Case Else
                result = value
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Left-pads to six characters by length, so "4521" gives "004521". "1234567" comes back
    ''' unchanged.
    ''' </summary>
    Public Function FormatSeisDigito(ByVal value As String) As String
        Dim result As String = "000000"
        'validacion
        If IsNumeric(value) = False Then
            Return result
        End If
        Select Case Len(value.ToString)
            Case 0
                result = "00000" & value
            Case 1
                result = "00000" & value
            Case 2
                result = "0000" & value
            Case 3
                result = "000" & value
            Case 4
                result = "00" & value
            Case 5
                result = "0" & value
            Case 6
                result = value
            Case Else
                result = value
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Loads the whole VImpuesto table, keeps the row for IDImpuesto, and returns Monto times
    ''' FactorDiscriminado. The optional ByRef outputs default to -1 and are filled only when the
    ''' caller passes 0 or more. With Monto 110 and a factor of 1.1, the result is 121,
    ''' TotalDiscriminado is 100 and TotalImpuesto is 10. If no row matches, dt.Rows(0) raises an
    ''' exception to the caller.
    ''' </summary>
    Public Function CalcularIVA(ByVal IDImpuesto As Integer,
                                ByVal Monto As Decimal,
                                    ByVal Decimales As Boolean,
                                        ByVal Redondear As Boolean,
                                        Optional ByRef TotalDiscriminado As Decimal = -1,
                                        Optional ByRef TotalImpuesto As Decimal = -1) As Decimal

        Dim Total As Decimal = 0

        Dim cdat As New CData
        Dim dt As DataTable = cdat.GetTable("VImpuesto", "")
        dt = FiltrarDataTable(dt.Copy, " ID=" & IDImpuesto)
        Dim dr As DataRow = dt.Rows(0)
        Dim FactorDisc As Decimal = CDec(dr("FactorDiscriminado").ToString)
        Dim FactorImpuesto As Decimal = CDec(dr("FactorImpuesto").ToString)
        Total = Decimal.Multiply(Monto, FactorDisc)

        ' A zero factor makes this division, and the next one, raise DivideByZeroException, but
        ' only when an output was requested. The multiplication above does not fail.
        If TotalDiscriminado >= 0 Then TotalDiscriminado = Decimal.Divide(Monto, FactorDisc)
        ' This computes the amount without tax itself, so it does not depend on the line above.
        If TotalImpuesto >= 0 Then TotalImpuesto = Decimal.Subtract(Monto, Decimal.Divide(Monto, FactorDisc))

        ' Without decimals the results are always rounded, whatever Redondear says.
        If Decimales = False Then Redondear = True

        ' Math.Round on a Decimal rounds halves to the even number, so 2.5 becomes 2 and 3.5
        ' becomes 4. An output that came out negative, as it does with a negative Monto, fails the
        ' >= 0 test and stays unrounded.
        If Redondear = True Then
            If TotalImpuesto >= 0 Then TotalImpuesto = Math.Round(TotalImpuesto, 0)
            If TotalDiscriminado >= 0 Then TotalDiscriminado = Math.Round(TotalDiscriminado, 0)
            Total = Math.Round(Total, 0)
        End If

        Return Total
    End Function

    ''' <summary>
    ''' Returns Importe times Porcentaje/100. For example, 250 at 15 gives 37.5, and with rounding
    ''' 38, since halves go to the even number.
    ''' </summary>
    Function CalcularPorcentaje(ByVal Importe As Decimal,
                                  ByVal Porcentaje As Decimal,
                                  ByVal Decimales As Boolean,
                                    ByVal Redondear As Boolean) As Decimal

        Dim Total As Decimal = 0.0
        Porcentaje = Decimal.Divide(Porcentaje, 100)
        Dim Monto As Decimal = Decimal.Multiply(Importe, Porcentaje)
        Total = Monto

        If Decimales = False Then Redondear = True
        If Redondear = True Then
            ' The rounded result stays a Decimal, so it is not limited to the Int32 range.
            Total = Math.Round(Total, 0)
        End If

        Return Total

    End Function

    ''' <summary>
    ''' Divides Monto by the tax's FactorDiscriminado, read straight from the Impuesto table. For
    ''' example, 121 with a factor of 1.1 gives 110. A query that returns Nothing or no rows gives 0
    ''' instead of an exception, but a zero factor still raises DivideByZeroException.
    ''' </summary>
    Function CalcularSinIVA(ByVal IDImpuesto As Integer,
                                    ByVal Monto As Decimal,
                                        ByVal Decimales As Boolean,
                                            ByVal Redondear As Boolean) As Decimal

        Dim Total As Decimal = 0.0
        Dim dt As DataTable = ExecuteToDataTable("Select FactorDiscriminado, FactorImpuesto From Impuesto Where ID=" & IDImpuesto, "", 30, True, True, True)
        If dt Is Nothing Then
            Total = 0
        Else
            If dt.Rows.Count = 0 Then
                Total = 0
            Else
                Dim dr As DataRow = dt.Rows(0)
                Dim FactorDisc As Decimal = CDec(dr("FactorDiscriminado").ToString)

                Total = Decimal.Divide(Monto, FactorDisc)

                If Decimales = False Then Redondear = True
                If Redondear = True Then
                    Total = Math.Round(Total, 0)
                End If
            End If
        End If

        Return Total

    End Function

    ''' <summary>
    ''' Adds the numeric cells and skips the others. total is set only after the loop, so an
    ''' exception such as an unknown column name throws away the partial sum and returns 0.
    ''' </summary>
    Function dtSumColumn(ByVal dt As DataTable, ByVal column As String) As Decimal
        Dim total As Decimal = 0
        Dim aporte As Decimal = 0.0
        Try
            For Each dr As DataRow In dt.Rows
                If IsNumeric(dr(column).ToString) = False Then
                Else
                    aporte += CDec(dr(column).ToString)
                End If
            Next

            total = aporte
        Catch ex As Exception

        Finally
        End Try

        Return total
    End Function

    ''' <summary>
    ''' Counts distinct cell texts. DBNull and "" are the same value here, while "1" and "1.0" count
    ''' as two. Each new value grows the array by one and every row scans it, so the time grows with
    ''' the square of the row count. An exception returns 0.
    ''' </summary>
    Function dtCountDistinct(ByVal dt As DataTable, ByVal column As String) As Integer
        Dim result As Integer = 0
        Dim total = 0
        Dim c As Integer = 0
        Dim codigos(-1) As String

        Try
            For Each dr As DataRow In dt.Rows
                If codigos.Contains(dr(column).ToString) = False Then
                    ReDim Preserve codigos(c)
                    codigos(c) = dr(column).ToString
                    c = c + 1
                End If
            Next

            total = codigos.GetLength(0)

            result = total

        Catch ex As Exception

        Finally
        End Try

        Return result
    End Function

    ''' <summary>
    ''' DataTable.Select with an empty condition returns every row. An invalid filter expression
    ''' raises an exception inside the Try, so the result is 0.
    ''' </summary>
    Function dtSumColumn(ByVal dt As DataTable, ByVal column As String, ByVal Condicion As String) As Decimal
        Dim total As Decimal = 0
        Dim aporte As Decimal = 0.0
        Try
            Dim dr As DataRow
            For Each dr In dt.Select(Condicion)
                If IsNumeric(dr(column).ToString) = False Then
                Else
                    aporte += CDec(dr(column).ToString)
                End If
            Next

            total = aporte
        Catch ex As Exception

        Finally
        End Try

        Return total
    End Function

    ''' <summary>
    ''' A row is counted only when its ColumnaCondicion text equals Condicion exactly, case
    ''' included.
    ''' </summary>
    Function dtSumColumn(ByVal dt As DataTable, ByVal column As String, ByVal Condicion As String, ByVal ColumnaCondicion As String) As Decimal
        Dim total As Decimal = 0
        Dim aporte As Decimal = 0.0

        Try
            For Each dr As DataRow In dt.Rows
                If Condicion = dr(ColumnaCondicion).ToString Then
                    If IsNumeric(dr(column).ToString) = False Then
                    Else
                        aporte += CDec(dr(column).ToString)
                    End If
                End If
            Next

            total = aporte
        Catch ex As Exception

        Finally
        End Try

        Return total
    End Function

    ''' <summary>
    ''' Goes through the view's data rows by handle, 0 to DataRowCount - 1, and skips values that
    ''' are not numeric. Any exception returns 0, because total is set only after the loop.
    ''' </summary>
    Public Function gridSumColumn(ByVal dg As DevExpress.XtraGrid.Views.Grid.GridView, ByVal column As String) As Decimal
        Dim total As Decimal = 0
        Dim aporte As Decimal = 0.0
        Try
            For i = 0 To dg.DataRowCount - 1
                If IsNumeric(dg.GetDataRow(i)(column)) = False Then
                Else
                    aporte += CDec(dg.GetDataRow(i)(column))
                End If
            Next

            total = aporte
        Catch ex As Exception

        Finally
        End Try

        Return total
    End Function

    ''' <summary>
    ''' Sums the numeric cells of column from rows whose ColumnaCondicion value passes the test with
    ''' Valor. When ColumnaCondicion is set, a row whose condition cell is not numeric is skipped,
    ''' even for the "=" and "&lt;&gt;" text comparisons. With condition values 1, 3 and 5,
    ''' Operacion "&lt;" and Valor "4", only the first two rows are added. An unrecognised Operacion
    ''' adds nothing.
    ''' </summary>
    Public Function gridSumColumn(ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal column As String, ByVal ColumnaCondicion As String, ByVal Operacion As String, ByVal Valor As String) As Decimal
        Dim total As Decimal = 0
        Dim aporte As Decimal = 0.0

        Try
            For i = 0 To dgv.RowCount - 1
                If IsNumeric(dgv.GetRowCellValue(i, column)) = False Then
                Else
                    If ColumnaCondicion <> "" Then
                        If IsNumeric(dgv.GetRowCellValue(i, ColumnaCondicion)) = False Then Continue For
                    End If

                    Select Case Operacion
                        Case "="
                            If dgv.GetRowCellValue(i, ColumnaCondicion).ToString = Valor Then
                                aporte += CDec(dgv.GetRowCellValue(i, column).ToString)
                            End If
                        Case "<"
                            ' A Valor that is not numeric makes CDec raise an exception, so the
                            ' whole result is 0.
                            If CDec(dgv.GetRowCellValue(i, ColumnaCondicion)) < CDec(Valor) Then
                                aporte += CDec(dgv.GetRowCellValue(i, column).ToString)
                            End If
                        Case ">"
                            If CDec(dgv.GetRowCellValue(i, ColumnaCondicion)) > CDec(Valor) Then
                                aporte += CDec(dgv.GetRowCellValue(i, column).ToString)
                            End If
                        Case "<>"
                            If dgv.GetRowCellValue(i, ColumnaCondicion).ToString <> Valor Then
                                aporte += CDec(dgv.GetRowCellValue(i, column).ToString)
                            End If
                    End Select

                End If
            Next

            total = aporte
        Catch ex As Exception

        Finally
        End Try

        Return total
    End Function

End Class
