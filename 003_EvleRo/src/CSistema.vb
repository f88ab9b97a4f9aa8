' Helper routines for DevExpress grids and DataTables: they bind a table to a read-only,
' single-row-select GridView; show, hide, best-fit and number-format columns by name; sum, filter
' and retype DataTable columns; and format numeric strings with group separators or six-digit zero
' padding. The grid methods find columns by GridColumn.Name, which dtToGrid sets from the table's
' column names, so call dtToGrid before the name-based column methods. Most methods swallow
' exceptions and fall back to a default result.
Imports DevExpress.XtraGrid.Views.Grid

Public Class CSistema

    Sub New()

    End Sub
    Sub dtToGrid(ByVal grid As GridView, ByVal dt As DataTable)
        Try
            grid.GridControl.DataSource = dt
            grid.OptionsBehavior.Editable = False
            grid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
            grid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
            grid.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            grid.OptionsSelection.MultiSelect = False
            grid.OptionsView.ShowGroupPanel = False
            ' Names are copied by position, so grid columns must line up with the DataTable's
            ' columns; an index past the table's columns throws, and the catch ends the loop
            ' silently.
            For i As Integer = 0 To grid.Columns.Count - 1
                grid.Columns(i).Name = dt.Columns(i).ColumnName
            Next
        Catch ex As Exception

        End Try

    End Sub
    Public Function dtSumColumn(ByVal dt As DataTable, ByVal column As String) As Decimal
        Dim result As Decimal = 0
        Dim total As Decimal = 0
        Try
            For Each dr As DataRow In dt.Rows
                ' Cells that are not numeric are skipped, including DBNull, whose text is empty;
                ' for example "5", "abc" and "3" sum to 8.
                If Not IsNumeric(dr(column).ToString) Then
                    Continue For
                Else
                    total += CDec(dr(column).ToString)
                End If
            Next
            ' The total is copied only after the loop finishes, so a missing column or any other
            ' exception returns 0 rather than a partial sum.
            result = total
        Catch ex As Exception

        End Try
        Return result
    End Function
    Public Sub DataGridColumnasVisibles(ByVal DG As GridView, ByRef ColumnasVisible() As String)
        ' Best-fit runs before visibility changes, so columns that end up hidden are sized too.
        DG.BestFitColumns()
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In DG.Columns
            If ColumnasVisible.Contains(col.Name) Then
                col.Visible = True
            Else
                col.Visible = False
            End If
        Next
    End Sub
    Public Sub DataGridColumnasOculas(ByVal DG As GridView, ByRef ColumnasOculatas() As String)
        If ColumnasOculatas Is Nothing Then
            Exit Sub
        End If
        If DG.Columns.Count = 0 Then Exit Sub
        ' Each name is tried on its own, so an unknown name only skips that entry and the rest are
        ' still hidden.
        For i As Integer = 0 To ColumnasOculatas.Length - 1
            Try
                DG.Columns(ColumnasOculatas(i)).Visible = False
            Catch ex As Exception

            End Try
        Next
    End Sub
    Public Sub DataGridColumnasNumericas(ByVal DG As GridView, ByRef ColumnasNumericas() As String, Optional ByVal Decimales As Boolean = False, Optional ByVal CantidadDecimal As Integer = 2)
        ' When Decimales is False the format becomes "N0", so 1234.6 displays as 1,235; when it is
        ' True with the default count, the format is "N2".
        If Not Decimales Then
            CantidadDecimal = 0
        End If
        For i As Integer = 0 To ColumnasNumericas.Length - 1
            Try
                If DG.RowCount > 0 Then
                    ' Only the first row's value decides whether a column gets numeric formatting,
                    ' so call this after data is bound; an empty grid is left unformatted.
                    If IsNumeric(DG.GetDataRow(0)(ColumnasNumericas(i))) Then
                        DG.Columns(ColumnasNumericas(i)).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        DG.Columns(ColumnasNumericas(i)).DisplayFormat.FormatString = "N" + CantidadDecimal.ToString()
                        DG.Columns(ColumnasNumericas(i)).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    End If
                End If
            Catch ex As Exception
            End Try

        Next
    End Sub
    Public Sub DataGridColumnasBestFill(ByVal DG As GridView, ByRef Columnas() As String)
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In DG.Columns
            ' The list names the columns to leave out of best-fit, and every other column is
            ' fitted.
            If Not Columnas.Contains(col.Name) Then

                col.BestFit()
            End If
        Next
    End Sub
    Public Sub StringADecimalDataTable(ByVal dt As DataTable, ByVal Campo As String)
        ' The temporary column Campo+"2" is filled, the original is removed, and the temporary
        ' column is renamed to Campo, so the field keeps its name but becomes Decimal and moves to
        ' the last position. A value that fails to convert throws and leaves both columns in the
        ' table.
        Dim col As New DataColumn(Campo + "2", GetType(Decimal))
        With dt
            .Columns.Add(col)
            For Each dr As DataRow In .Rows
                ' The XML files hold numbers as WriteXml writes them, with a point in every culture.
                dr(Campo + "2") = Convert.ToDecimal(dr(Campo), Globalization.CultureInfo.InvariantCulture)
            Next
            .Columns.Remove(Campo)
            col.ColumnName = Campo
        End With
    End Sub
    Public Sub StringADIntegerDataTable(ByVal dt As DataTable, ByVal Campo As String)
        ' The same add, copy, remove and rename sequence as the Decimal version, but producing an
        ' Integer column.
        Dim col As New DataColumn(Campo + "2", GetType(Integer))
        With dt
            .Columns.Add(col)
            For Each dr As DataRow In .Rows
                dr(Campo) = dr(Campo).ToString.Replace(".", ",")
                dr(Campo + "2") = Convert.ToInt32(dr(Campo))
            Next
            .Columns.Remove(Campo)
            col.ColumnName = Campo
        End With
    End Sub
    Public Function FiltrarDataTable(ByVal dt As DataTable, ByVal Where As String) As DataTable
        Dim dtFiltrado As DataTable = Nothing
        If dt Is Nothing Then
            Return Nothing
        End If

        Try
            ' Filtering a copy leaves the caller's DefaultView RowFilter untouched; an invalid
            ' filter expression makes the function return Nothing.
            Dim dtBuscar As DataTable = dt.Copy()
            Dim DV As DataView = dtBuscar.DefaultView
            DV.RowFilter = Where
            dtFiltrado = DV.ToTable()
            Return dtFiltrado
        Catch ex As Exception

        End Try
        Return dtFiltrado
    End Function
    Public Function FormatoNumero(ByVal valor As String, Optional ByVal decimales As Boolean = False) As String
        Dim result As String = "0"
        Try

            ' Non-numeric input and zero both return "0".
            If Not IsNumeric(valor) Then
                valor = "0"
                Return result
            End If
            If CDec(valor) = 0 Then
                valor = "0"
                Return result
            End If
            If decimales Then
                If CDec(valor) <> 0 Then
                    ' Optional digits drop trailing zeros and the leading zero, so 1234.5 gives
                    ' "1,234.5" and 0.5 gives ".5"; separators follow the current culture.
                    valor = Format(CDec(valor), "###,###,###.##")
                Else
                    valor = CDec(valor).ToString()
                End If
            Else
                ' Without decimals the value is rounded, so 1234.6 gives "1,235".
                valor = Format(CDec(valor), "###,###,###")
            End If
        Catch ex As Exception

        End Try
        result = valor
        Return result
    End Function
    Public Function GetRowCellValue(ByVal dgv As GridView, ByVal Campo As String) As Object
        Dim result As Object = Nothing
        Try
            ' Reads from the focused row; an unknown field or an exception returns Nothing.
            result = dgv.GetRowCellValue(dgv.FocusedRowHandle, Campo)
        Catch ex As Exception
            result = Nothing
        End Try
        Return result
    End Function
    Public Function FormatSeisDigito(ByVal value As String) As String
        Dim Valor As String = "000000"
        If Not IsNumeric(value) Then
            Return Valor
        End If
        ' Pads by character count, so "42" gives "000042" and "1.5" gives "0001.5"; text longer
        ' than six characters is returned unchanged, and non-numeric input gives "000000".
        Select Case Len(value.ToString())
            Case 0
                Valor = "00000" + value
            Case 1
                Valor = "00000" + value
            Case 2
                Valor = "0000" + value
            Case 3
                Valor = "000" + value
            Case 4
                Valor = "00" + value
            Case 5
                Valor = "0" + value
            Case 6
                Valor = value
            Case Else
                Valor = value
        End Select

        Return Valor
    End Function
   
    Public Function FormatoMoneda(ByVal valor As String, Optional ByVal decimales As Boolean = False) As String
        Dim result As String = "0"
        Try
            If Not IsNumeric(valor) Then
                valor = "0"
                Return result
            End If
            If CDec(valor) = 0 Then
                valor = "0"
                Return result
            End If
            If decimales Then
                ' Values above 1 get group separators, while values up to 1, including negatives,
                ' use "0.##", so 0.5 gives "0.5" with its leading zero and -1234.5 gives "-1234.5"
                ' with no separators.
                If CDec(valor) > 1 Then
                    valor = Format(CDec(valor), "###,###,###.##")
                Else
                    valor = Format(CDec(valor), "0.##")
                End If
            Else
                valor = Format(CDec(valor), "###,###,###")
            End If
        Catch ex As Exception

        End Try
        result = valor
        Return result
    End Function

    Public Function IsBool(ByVal value As String) As Boolean
        Dim b As Boolean
        ' Reports only whether the text parses as a Boolean, for example "True" or "false" in any
        ' case; the parsed value is discarded.
        Return Boolean.TryParse(value, b)
    End Function

End Class
