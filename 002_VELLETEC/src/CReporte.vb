' Builds a SQL Server SELECT statement from arrays of column names and from lookup editors
' registered as filters, and exports a DevExpress grid to a file format the user picks. Callers
' set the column arrays, Tabla, Where and the ordering properties, register filters with
' AgregarFiltros, and then call ArmarSQL, which writes the statement into the SQL property.
' Filters are held as editor references, so each editor's value is read only when ArmarSQL runs.
' ExportarGridView is independent of the query code.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class CReporte
    Dim CSistema As New CSistema

    Public Property ColumnasSuma() As String()
    Public Property ColumnasAgrupado() As String()
    Public Property Columnas() As String()
    Public Property ColumnasFiltro() As String()
    Public Property Agrupado() As Boolean = False
    Public Property Tabla() As String
    Public Property Filtros() As List(Of Filtro)
    Public Property Where() As String = ""
    Public Property OrderBy() As String()
    Public Property OrderByType() As String = "Asc"
    Public Property GroupBy() As String = ""
    Public Property Top() As Integer = 0

    ''' <summary>
    ''' Backed by SQLValue; ArmarSQL rebuilds it from scratch on each call.
    ''' </summary>
    Public Property SQL() As String
        Get
            Return SQLValue
        End Get
        Set(value As String)
            SQLValue = value
        End Set
    End Property
   
    Public Sub Listar()

    End Sub

    ''' <summary>
    ''' Builds the statement in fixed order: Top, the 'Grupo1' concatenation, Columnas, SUM columns,
    ''' From, Where, Group By, Order By. For example, Top=10, ColumnasAgrupado={A,B}, Columnas={C},
    ''' ColumnasSuma={S}, Agrupado=True and Tabla=T give Select Top(10) 'Grupo1'=A + ' - ' + B, C,
    ''' 'S'=SUM(S) From T Group By A, B, C. The text is left in SQL.
    ''' </summary>
    Public Function ArmarSQL()
        Dim Resultado = ""

        SQL = "Select " + vbCrLf

        If Top > 0 Then
            SQL &= "Top(" & Top & ") "
        End If

        ' The grouped columns are joined with ' - ' into one display column, so only the first
        ' item needs no separator.
        If Not ColumnasAgrupado Is Nothing Then
            SQL &= "'Grupo1'="
            For I As Integer = 0 To ColumnasAgrupado.Count() - 1
                If I = 0 Then
                    SQL &= ColumnasAgrupado(I)
                Else
                    SQL &= " + ' - ' + " & ColumnasAgrupado(I)
                End If
            Next
        End If

        If Not Columnas Is Nothing Then
            For I As Integer = 0 To Columnas.Count() - 1
                If Agrupado = True AndAlso Not ColumnasAgrupado Is Nothing Then
                    SQL &= vbCrLf & "," & Columnas(I)
                Else
                    If I = 0 Then
                        ' A first column needs no leading comma only when no grouped column has
                        ' been written.
                        If ColumnasAgrupado Is Nothing Then
                            SQL &= vbCrLf & Columnas(I)
                        ElseIf Not SQL.Contains(",") Then
                            SQL &= vbCrLf & "," & Columnas(I)
                        Else
                            SQL &= vbCrLf & Columnas(I)
                        End If
                    Else
                        SQL &= vbCrLf & "," & Columnas(I)
                    End If
                End If
            Next
        End If

        If Not ColumnasSuma Is Nothing Then
            For I As Integer = 0 To ColumnasSuma.Count() - 1
                ' A comma is left out only for the first SUM column, and only when neither grouped
                ' nor plain columns came before it.
                Dim Separador = If(I = 0 AndAlso ColumnasAgrupado Is Nothing AndAlso Columnas Is Nothing, "", ",")
                SQL &= vbCrLf & Separador & "'" & ColumnasSuma(I) & "'" & "=SUM(" & ColumnasSuma(I) & ")"
            Next
        End If

        ' Where and ColumnasFiltro are passed ByRef and grow on every call. Repeated calls keep
        ' what earlier calls added unless the caller resets them.
        If Not Filtros Is Nothing Then
            For Each filtro As Filtro In Filtros
                AplicarFiltro(SQL, filtro.cbx, filtro.Campo, ColumnasFiltro, Where)
            Next
        End If

        SQL &= vbCrLf & " From " & Tabla

        SQL &= vbCrLf & Where

        If Agrupado = True Then
            If Not ColumnasAgrupado Is Nothing Then
                For I As Integer = 0 To ColumnasAgrupado.Count() - 1
                    If I = 0 Then
                        SQL &= vbCrLf & " Group By " & ColumnasAgrupado(I)
                    Else
                        SQL &= vbCrLf & ", " & ColumnasAgrupado(I)
                    End If
                Next
            End If

            If Agrupado = True Then
                If Not Columnas Is Nothing Then
                    For I As Integer = 0 To Columnas.Count() - 1
                        ' Every plain column must be in Group By, because it is not aggregated.
                        ' The keyword is written here only when no grouped column has already
                        ' opened the clause.
                        SQL &= vbCrLf & If(I = 0 And ColumnasAgrupado Is Nothing, " Group By ", ",") & Columnas(I)
                    Next
                End If
            End If

            ' Ordering a grouped query by a column that is not aggregated requires that column in
            ' Group By. SUM aliases are skipped because they are already aggregates.
            If Not OrderBy Is Nothing Then
                For I As Integer = 0 To OrderBy.Count() - 1
                    ' ColumnasSuma must be set whenever Agrupado and OrderBy are both set, since
                    ' it is searched here.
                    If Array.IndexOf(ColumnasSuma, OrderBy(I)) < 0 Then
                        SQL &= vbCrLf & "," & OrderBy(I)
                    End If
                Next
            End If

            ' Filter fields collected by AplicarFiltro are also added to the Group By list.
            If Not ColumnasFiltro Is Nothing Then
                For I As Integer = 0 To ColumnasFiltro.Count() - 1
                    SQL &= vbCrLf & "," & ColumnasFiltro(I)
                Next
            End If

        End If

        ' OrderByType is applied to every listed column, so mixed directions cannot be expressed.
        If Not OrderBy Is Nothing Then
            For I As Integer = 0 To OrderBy.Count() - 1
                If I = 0 Then
                    SQL &= vbCrLf & " Order By " & OrderBy(I) & " " & OrderByType
                Else
                    SQL &= vbCrLf & "," & OrderBy(I) & " " & OrderByType
                End If
            Next
        End If

        Return Resultado
    End Function

    ''' <summary>
    ''' A filter whose editor has no value is skipped entirely. Otherwise its field is appended to
    ''' ColumnasFiltro, growing the array by one, and an And condition comparing it with the literal
    ''' is added to Where. The condition joins onto whatever text Where already holds.
    ''' </summary>
    Public Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro As String(), ByRef Where As String)
        If Not cbx.EditValue Is Nothing Then
            Dim Cantidad = 0
            If Not ColumnasFiltro Is Nothing Then
                Cantidad = ColumnasFiltro.Count()
            End If
            ReDim Preserve ColumnasFiltro(Cantidad)
            ColumnasFiltro(Cantidad) = campo
            Where &= vbCrLf & "And " & ColumnasFiltro(Cantidad) & "=" & ValorLiteralSQL(cbx.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Turns a value into SQL literal text according to its runtime type code. Numbers use the
    ''' invariant culture, so 1234.5 is written with a dot whatever the machine's locale. Booleans
    ''' become 1 or 0. Dates become a quoted ISO text with milliseconds.
    ''' </summary>
    Private Function ValorLiteralSQL(valor As Object) As String
        Select Case Type.GetTypeCode(valor.GetType())
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                Return Convert.ToString(valor, Globalization.CultureInfo.InvariantCulture)
            Case TypeCode.Boolean
                Return If(CBool(valor), "1", "0")
            Case TypeCode.DateTime
                Return "'" & CDate(valor).ToString("yyyy-MM-dd'T'HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture) & "'"
            Case Else
                ' Everything else is quoted as a Unicode literal with single
                ' quotes doubled, so O'Brien becomes N'O''Brien'.
                Return "N'" & Convert.ToString(valor).Replace("'", "''") & "'"
        End Select
    End Function

    ''' <summary>
    ''' Only the editor reference is stored. Its EditValue is read later, when ArmarSQL runs, and
    ''' the list is created on first use.
    ''' </summary>
    Public Sub AgregarFiltros(cbx As DevExpress.XtraEditors.LookUpEdit, Campo As String)
        Dim NFiltro As New Filtro
        NFiltro.cbx = cbx
        NFiltro.Campo = Campo
        If Filtros Is Nothing Then
            Filtros = New List(Of Filtro)()
        End If
        Filtros.Add(NFiltro)
    End Sub

    ''' <summary>
    ''' The numeric order of these members must match the value frmExportarGrid returns in Opcion,
    ''' since that value is cast directly to this enum.
    ''' </summary>
    Public Enum ENUMOpcion
        PDF
        XLS
        TXT
        HTML
        RTF
    End Enum

    Private SQLValue As String

    Public Structure Filtro
        Public cbx As LookUpEdit
        Public Campo As String
    End Structure

    ''' <summary>
    ''' Export methods are called late-bound through Object, so the grid is checked by type name
    ''' first. Cancelling the options form or the save dialog returns early, without the
    ''' confirmation message. The Using blocks still dispose both dialogs on every return.
    ''' </summary>
    Public Sub ExportarGridView(dgv As DevExpress.XtraGrid.GridControl)

        Dim obj As Object = dgv

        'Iniciar la variable del cuadro de diálgo de usuario
        Using Guardar As New SaveFileDialog

        'Validar si es un objeto tipo gridcontrol 
        If obj.GetType.Name <> "GridControl" Then
            Return
        End If

        Using Opciones As New frmExportarGrid
        ' Opciones is read only after FGMostrarFormulario returns. Seleccionado tells whether the
        ' user confirmed an option.
        FGMostrarFormulario(frmReporte, Opciones, "Exportar", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        'Validar si fue seleccionado
        If Not Opciones.Seleccionado Then
            Return
        End If

        'Convertir el seleccionado en un valor enumerado
        Dim Resultpo As ENUMOpcion = CType(Opciones.Opcion, CReporte.ENUMOpcion)
        Select Case Resultpo
            Case ENUMOpcion.PDF
                'Aplicar filtro
                Guardar.Filter = "Archivos PDF|*.pdf"

                'obtener resultado
                Dim Resultado = Guardar.ShowDialog()

                'Validar
                If Not Resultado = DialogResult.OK Then
                    Return
                End If

                'Exportar bajo el formato correspondiente
                obj.ExportToPdf(Guardar.FileName)

            Case ENUMOpcion.XLS
                'Aplicar filtro
                Guardar.Filter = "Archivos Excel|*.xls"

                'obtener resultado
                Dim Resultado = Guardar.ShowDialog()

                'Validar
                If Not Resultado = DialogResult.OK Then
                    Return
                End If

                'Exportar bajo el formato correspondiente
                obj.ExportToXls(Guardar.FileName)

            Case ENUMOpcion.HTML
                'Aplicar filtro
                Guardar.Filter = "Archivos HTML|*.html"

                'obtener resultado
                Dim Resultado = Guardar.ShowDialog()

                'Validar
                If Not Resultado = DialogResult.OK Then
                    Return
                End If

                'Exportar bajo el formato correspondiente
                obj.ExportToHtml(Guardar.FileName)

            Case ENUMOpcion.TXT
                'Aplicar filtro
                Guardar.Filter = "Archivos de Texto|*.txt"

                'obtener resultado
                Dim Resultado = Guardar.ShowDialog()

                'Validar
                If Not Resultado = DialogResult.OK Then
                    Return
                End If

                'Exportar bajo el formato correspondiente
                obj.ExportToText(Guardar.FileName)

            Case ENUMOpcion.RTF
                'Aplicar filtro
                Guardar.Filter = "Archivos Word|*.rtf"

                'obtener resultado
                Dim Resultado = Guardar.ShowDialog()

                'Validar
                If Not Resultado = DialogResult.OK Then
                    Return
                End If

                'Exportar bajo el formato correspondiente
                obj.ExportToRtf(Guardar.FileName)

        End Select

        ' Reached only after a Case has exported, or when no Case matched.
        MessageBox.Show("Listado Exportado!")

        End Using
        End Using

    End Sub

End Class
