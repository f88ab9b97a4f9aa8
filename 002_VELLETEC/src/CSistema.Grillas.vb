' Holds the shared helpers that CSistema forms use to validate a timbrado, style DevExpress grids
' and list boxes, and convert images to and from bytes, plus the enums that choose a grid preset
' or an ABM operation and button state. The grid helpers take a view and an array of column names
' and change appearance, visibility, editing or summaries in place on that view. Most name lookups
' sit inside empty Try blocks, so a name that doesn't resolve leaves that column as it was and the
' loop goes on. Several helpers read the first or the focused row, so they give results only after
' data is bound. Presets build new fonts from the view's current font names and overwrite only
' what they set, so a later call starts from what an earlier one left.
Option Explicit On

Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class CSistema : Inherits CError

    ''' <summary>
    ''' Returns True only for a non-Nothing string of at least 8 digits. Each rejection except
    ''' Nothing shows a modal message box first, so this belongs in UI validation. For example
    ''' "12345678" passes, "1234567" fails the length test and "1234 5678" fails the digit test.
    ''' </summary>
    Function ControlarTimbrado(ByVal Timbrado As String) As Boolean

        ' Nothing is rejected without a message box, unlike the two checks below.
        If Timbrado Is Nothing Then Return False

        ' Only the characters 0 to 9 are accepted, so signs, decimal points and spaces are
        ' rejected; the length test then counts digits.
        If Not Timbrado.All(Function(ch) ch >= "0"c AndAlso ch <= "9"c) Then
            MessageBox.Show("El timbrado tiene q ser solo numerico!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return False
        End If

        ' An empty string passes the digit test above, because All is True over no characters, and
        ' is rejected here.
        If Timbrado.Length < 8 Then
            MessageBox.Show("El Timbrado debe tener como minimo 8 digitos!", "Formato Incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return False
        End If

        Return True

    End Function

#Region "GRILLAS"

    ''' <summary>
    ''' Sets a view up as a read-only list: no editing, no focused-cell highlight, no row indicator
    ''' or group panel, and the selection stays painted after focus leaves the grid. With
    ''' ActivarAlternarColor False, the even-row, focused-row and group-row colours are left as they
    ''' were.
    ''' </summary>
    Sub DataGridFormatoLista(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                             Optional ByVal ActivarAlternarColor As Boolean = True)

        DG.OptionsBehavior.Editable = False  ' True o False dependiendo si es de lectura o de edicion
        DG.OptionsSelection.EnableAppearanceFocusedCell = False
        DG.OptionsView.ShowIndicator = False
        DG.OptionsView.ShowGroupPanel = False
        DG.OptionsSelection.EnableAppearanceHideSelection = False

        ' Keeps the current group-row font face and forces 10pt bold, creating a new Font on each
        ' call.
        DG.Appearance.GroupRow.Font = New Font(DG.Appearance.GroupRow.Font.Name, 10, FontStyle.Bold)
        DG.Appearance.GroupRow.Options.UseFont = True
        DG.Appearance.GroupRow.Options.UseFont = True
        DG.Appearance.GroupRow.Options.UseTextOptions = True
        ' "{1}" makes group rows show only the grouped value, without the column caption.
        DG.GroupFormat = "{1}"

        If ActivarAlternarColor = True Then
            DG.Appearance.EvenRow.BackColor = System.Drawing.Color.Azure
            DG.OptionsView.EnableAppearanceEvenRow = True

            ' The one-Integer FromArgb reads vgColorFocus as a packed ARGB value, so its top byte
            ' is the alpha.
            DG.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(vgColorFocus)
            DG.Appearance.FocusedRow.Options.UseBackColor = True

            DG.Appearance.GroupRow.ForeColor = Color.Black
            DG.Appearance.GroupRow.BackColor = Color.White
            DG.Appearance.GroupRow.Options.UseForeColor = True
            DG.Appearance.GroupRow.Options.UseBackColor = True
        End If


    End Sub


    ''' <summary>
    ''' Sets a numeric display format and a right-aligned header for each listed column, but only
    ''' when the grid has rows and row 0 holds a numeric value in that column. The type is judged
    ''' from that one row. A name that doesn't resolve, or a row that can't be read, throws inside
    ''' the Try and that column is skipped.
    ''' </summary>
    Sub DataGridColumnasNumericas(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                                  ByRef ColumnasNumericas() As String,
                                  Optional ByVal Decimales As Boolean = False,
                                  Optional ByVal CantidadDecimal As Integer = 2)


        ' CantidadDecimal counts only when Decimales is True. For example (Decimales:=False,
        ' CantidadDecimal:=3) still gives "N0", so 1234.5 shows as 1,235 with the culture's group
        ' separator.
        If Decimales = False Then
            CantidadDecimal = 0
        End If

        For i As Integer = 0 To ColumnasNumericas.Length - 1
            Try
                If DG.RowCount > 0 Then
                    ' A column whose first value is DBNull or text stays unformatted, even if
                    ' later rows hold numbers.
                    If IsNumeric(DG.GetDataRow(0)(ColumnasNumericas(i))) Then
                        DG.Columns(ColumnasNumericas(i)).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        DG.Columns(ColumnasNumericas(i)).DisplayFormat.FormatString = "N" & CantidadDecimal.ToString
                        ' Only the header is aligned; the cells keep whatever alignment they
                        ' already had.
                        DG.Columns(ColumnasNumericas(i)).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    End If
                End If
            Catch ex As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Same rule for a WinForms DataGridView, but with decimals fixed at 2 or 0, and the cell
    ''' contents, not the header, are right-aligned. There is no Try here, so an unknown column name
    ''' throws out to the caller.
    ''' </summary>
    Sub DataGridColumnasNumericas(ByVal DG As System.Windows.Forms.DataGridView,
                                  ByRef ColumnasNumericas() As String,
                                  Optional ByVal Decimales As Boolean = False)

        ' Nothing for an Integer is 0, so the format is "N0" unless Decimales sets 2.
        Dim Cantidad As Integer = Nothing

        If Decimales = True Then
            Cantidad = 2
        End If

        For i As Integer = 0 To ColumnasNumericas.Length - 1
            If DG.RowCount > 0 Then
                If IsNumeric(DG.Rows(0).Cells(ColumnasNumericas(i)).Value) Then
                    DG.Columns(ColumnasNumericas(i)).DefaultCellStyle.Format = "N" & Cantidad.ToString
                    DG.Columns(ColumnasNumericas(i)).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Does nothing for a Nothing array or a view with no columns yet, such as before binding. The
    ''' string indexer finds columns by field name, so each entry must be a field name.
    ''' </summary>
    Sub DataGridColumnasOcultas(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                                ByRef ColumnasOculatas() As String)
        If ColumnasOculatas Is Nothing Then Exit Sub

        If DG.Columns.Count = 0 Then
            Exit Sub
        End If

        For i As Integer = 0 To ColumnasOculatas.Length - 1
            Try
                DG.Columns(ColumnasOculatas(i)).Visible = False
            Catch ex As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Fits each listed column's width to its content, then centres the cell text; the header
    ''' alignment is untouched. There is no guard for a Nothing array, so one must be passed.
    ''' </summary>
    Sub DataGridColumnasCentradas(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                               ByRef ColumnasCentradas() As String)

        For i As Integer = 0 To ColumnasCentradas.Length - 1
            Try
                DG.Columns(ColumnasCentradas(i)).BestFit()
                DG.Columns(ColumnasCentradas(i)).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Catch ex As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Same as DataGridColumnasCentradas but aligns cell text to the near side.
    ''' </summary>
    Sub DataGridColumnasIzquierda(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                                  ByRef ColumnasIzquierda() As String)

        For i As Integer = 0 To ColumnasIzquierda.Length - 1
            Try
                DG.Columns(ColumnasIzquierda(i)).BestFit()
                DG.Columns(ColumnasIzquierda(i)).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Catch ex As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Treats the array as a full list of the columns to show: every column whose Name is not in it
    ''' is hidden. Contains on a String array compares ordinally and case-sensitively, and it
    ''' compares against Name, not FieldName.
    ''' </summary>
    Sub DataGridColumnasVisibles(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView, ByRef ColumnasVisible() As String)

        DG.BestFitColumns()

        For Each dgc As DevExpress.XtraGrid.Columns.GridColumn In DG.Columns

            If ColumnasVisible.Contains(dgc.Name) = True Then
                dgc.Visible = True
            Else
                dgc.Visible = False
            End If

        Next
    End Sub
    ''' <summary>
    ''' Same steps as DataGridColumnasOcultas: it returns at once for a Nothing array or a view with
    ''' no columns, and skips names it can't set.
    ''' </summary>
    Sub DataGridColumnasOculas(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                             ByRef ColumnasOculatas() As String)
        If ColumnasOculatas Is Nothing Then Exit Sub

        If DG.Columns.Count = 0 Then
            Exit Sub
        End If

        For i As Integer = 0 To ColumnasOculatas.Length - 1
            Try
                DG.Columns(ColumnasOculatas(i)).Visible = False
            Catch ex As Exception
            End Try
        Next

    End Sub
    ''' <summary>
    ''' Gives the chosen columns one font and optional fore and back colours on both the cells and
    ''' the headers, and returns how many columns were changed. With no names it uses the columns
    ''' visible at call time. Otherwise names go through GetCol and unresolved ones are dropped. For
    ''' example, {"Precio","X"} with only Precio present and Bold True sets Precio in the row font's
    ''' face and size, bold, and returns 1.
    ''' </summary>
    Function DataGridColumnasFormato(view As GridView,
                                    columns() As String,
                                    Optional Fuente As String = "",
                                    Optional Tamaño As Integer = 0,
                                    Optional Bold As Boolean = False,
                                    Optional ColorFuente As Color = Nothing,
                                    Optional ColorFondo As Color = Nothing) As Integer

        If view Is Nothing Then Return 0

        If Fuente = "" Then Fuente = view.Appearance.Row.Font.Name
        ' Tamaño = Nothing is a test for 0, so 0 means "use the row font size", converted to a
        ' whole number (8.25 becomes 8).
        If Tamaño = Nothing Then Tamaño = CType(view.Appearance.Row.Font.Size, Integer)
        ' An omitted Color is the default Color.Empty, so the equality test picks up the row
        ' colours in its place.
        If ColorFuente = Nothing Then ColorFuente = view.Appearance.Row.ForeColor
        If ColorFondo = Nothing Then ColorFondo = view.Appearance.Row.BackColor

        ' IIf evaluates both branches and returns Object, hence the CType back to FontStyle. Bold
        ' is the only style reachable here.
        Dim Estilo As FontStyle = CType(IIf(Bold, FontStyle.Bold, FontStyle.Regular), FontStyle)
        ' This one Font object is shared by every cell and header appearance set below.
        Dim FuenteNormal As New Font(Fuente, Tamaño, Estilo)

        Dim cols As New Generic.List(Of GridColumn)

        If columns Is Nothing OrElse columns.Length = 0 Then
            For Each c As Object In view.VisibleColumns
                cols.Add(CType(c, GridColumn))
            Next
        Else
            For Each col As String In columns
                Dim c As GridColumn = GetCol(view, col)
                If c IsNot Nothing Then cols.Add(c)
            Next
        End If

        Dim n As Integer = 0
        For Each c As GridColumn In cols

            c.AppearanceCell.Font = FuenteNormal
            c.AppearanceCell.Options.UseFont = True
            ' The fallback can still be Empty when the row appearance has no colour of its own;
            ' then the column's colour and its Use flag are left unchanged.
            If Not ColorFuente.IsEmpty Then
                c.AppearanceCell.ForeColor = ColorFuente
                c.AppearanceCell.Options.UseForeColor = True
            End If
            If Not ColorFondo.IsEmpty Then
                c.AppearanceCell.BackColor = ColorFondo
                c.AppearanceCell.Options.UseBackColor = True
            End If

            c.AppearanceHeader.Font = FuenteNormal
            c.AppearanceHeader.Options.UseFont = True
            If Not ColorFuente.IsEmpty Then
                c.AppearanceHeader.ForeColor = ColorFuente
                c.AppearanceHeader.Options.UseForeColor = True
            End If
            If Not ColorFondo.IsEmpty Then
                c.AppearanceHeader.BackColor = ColorFondo
                c.AppearanceHeader.Options.UseBackColor = True
            End If
            ' Counts only resolved columns, so the result can be lower than columns.Length.
            n += 1
        Next

        Return n

    End Function
    ''' <summary>
    ''' Resolves a name in three passes and returns the first match: field name, then column Name
    ''' ignoring case, then Caption ignoring case. For example, a column with FieldName "Precio" and
    ''' caption "Precio Unitario" is found by "Precio" in the first pass and by "precio unitario"
    ''' only in the third. A blank name gives Nothing.
    ''' </summary>
    Private Function GetCol(view As GridView, name As String) As DevExpress.XtraGrid.Columns.GridColumn
        If String.IsNullOrWhiteSpace(name) Then Return Nothing

        Dim c As DevExpress.XtraGrid.Columns.GridColumn = view.Columns.ColumnByFieldName(name)
        If c IsNot Nothing Then Return c

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
            If String.Equals(col.Name, name, StringComparison.OrdinalIgnoreCase) Then Return col
        Next
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
            If String.Equals(col.Caption, name, StringComparison.OrdinalIgnoreCase) Then Return col
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Fits the width of every column whose Name is NOT listed; the array names the columns to
    ''' leave at their width. A Nothing array makes Contains throw.
    ''' </summary>
    Sub DataGridColumnasBestFill(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView, ByRef Columnas() As String)
        For Each dgc As DevExpress.XtraGrid.Columns.GridColumn In DG.Columns
            If Columnas.Contains(dgc.Name) = False Then
                dgc.BestFit()
            End If
        Next
    End Sub
    ''' <summary>
    ''' For each column whose Name is listed, adds a Sum group summary and sets the column total to
    ''' Sum, both shown as "{0:N0}", so 1234.6 displays as 1,235 while the sum itself keeps its
    ''' decimals.
    ''' </summary>
    Sub DataGridColumnasSumatoria(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                               ByRef Columnas() As String)

        For Each dgc As DevExpress.XtraGrid.Columns.GridColumn In DG.Columns

            If Columnas.Contains(dgc.Name) = True Then

                ' GroupSummary.Add appends an item, so running this twice on one view repeats each
                ' group sum.
                DG.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, dgc.FieldName, dgc, "{0:N0}")

                dgc.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                dgc.SummaryItem.DisplayFormat = "{0:N0}"
                dgc.Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

            End If

        Next
    End Sub
    ''' <summary>
    ''' Makes the view editable and then allows editing only in the columns whose Name is listed,
    ''' setting AllowEdit False on all others and overwriting earlier settings. A Nothing array
    ''' leaves the view untouched; an empty one makes the view editable with every column locked.
    ''' Call it after DataGridFormatoLista, which turns editing off.
    ''' </summary>
    Sub DataGridColumnasEditables(ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView,
                                  ByRef ColumnasEditables() As String)
        If ColumnasEditables Is Nothing Then Exit Sub

        dgv.OptionsBehavior.Editable = True

        For NI As Integer = 0 To dgv.Columns.Count - 1 Step 1
            If ColumnasEditables.Contains(dgv.Columns(NI).Name) = True Then
                dgv.Columns(NI).OptionsColumn.AllowEdit = True
            Else
                dgv.Columns(NI).OptionsColumn.AllowEdit = False
            End If
        Next

    End Sub
    Enum NUMFormatoGrilla
        TPV
        RESTO
        ABM
        VENTANA
        REPORTE
        MINI
        FORMAPAGO
    End Enum

    ''' <summary>
    ''' INS, UPD and DEL are sent to the procedures as @Operacion by name, so they keep values of
    ''' their own. The ABM forms hand these values to ControlBotonesABM through EstablecerBotones,
    ''' where they are read as NUMHabilitacionBotonesABM: 0 the start, INS a new record, UPD a
    ''' record shown, the Editar buttons' ECT/EDIT/EDITAR (INS + UPD) the record in edition, and
    ''' the Cancelar and Eliminar ones (DEL, CAN, CANC, Anular, ConsultarUltimoRegistro) none of
    ''' the cases.
    ''' </summary>
    Enum NUMOperacionesABM
        ''' <summary>
        ''' Several names share 0 here, and ECT, EDIT and EDITAR share 3. ToString on a shared value
        ''' returns only one of the names, so code that compares names rather than values can
        ''' mismatch.
        ''' </summary>
        SIN = 0
        [SELECT] = SIN
        SelectOperacion = SIN
        LISTAR = SIN
        INS = 1
        UPD = 2
        ECT = 3
        EDIT = ECT
        EDITAR = ECT
        DEL = 6
        CAN = 7
        CANC = 8
        Anular = 9
        ConsultarUltimoRegistro = 10
        Nuevo = 11
        Modificacion = 12
        Baja = 13
        Consulta = 14
        Cualquiera = 15
        Ninguno = 16
        Imprimir = 17
    End Enum

    ''' <summary>
    ''' EDITAR puts the record in edition like NUEVO: Guardar and Cancelar enabled and the editors
    ''' writable. A record shown, with Nuevo, Editar and Eliminar enabled, is MODEXTDOS.
    ''' </summary>
    Enum NUMHabilitacionBotonesABM
        INICIO = 0
        NUEVO = 1
        EDITAR = NUEVO
        MODEXTDOS = 2
        AUTORIAR = 3
        VER = 4
        MODEXT = 5
        ELIMINAR = 6
    End Enum

    ''' <summary>
    ''' Implicit values run from INS = 0 to ANULAR = 3.
    ''' </summary>
    Enum NUMOperacionesRegistro
        INS
        UPD
        DEL
        ANULAR
    End Enum

    Enum NUMHabilitacionBotonesRegistros
        Inicial
        NUEVO
        CONSULTA
        LISTADO
        ModificacionSorteoEmitido
        CONSULTANUEVO
        BUSQUEDA
        CANCELAR
    End Enum

    ''' <summary>
    ''' TICKET, the number typed in the ticket box, is the same as Seleccionar.
    ''' </summary>
    Enum NUMNavegar
        ''' <summary>
        ''' Starts at 1, so the default value 0 of a NUMNavegar variable is not any member.
        ''' </summary>
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
        Seleccionar = 5
        TICKET = Seleccionar
    End Enum

    ''' <summary>
    ''' INS = 0, UPD = 1 and DEL = 2 here, while NUMOperacionesABM has INS = 1, UPD = 2 and DEL = 6.
    ''' Converting between the two through the integer value therefore changes the operation.
    ''' </summary>
    Enum NUMTipoOperaciones
        INS
        UPD
        DEL
    End Enum

    Enum NUMFechaPreestablecida
        Hoy
        Ayer
        Semana
        Mes
        Ano
    End Enum
    ''' <summary>
    ''' Applies one NUMFormatoGrilla preset to fonts, row height, selection and grid lines, with ABM
    ''' as the default. Each branch sets only some properties and keeps the current font face, so
    ''' applying a second preset to the same view can leave settings from the first.
    ''' </summary>
    Sub DataGridFormat(ByVal DG As DevExpress.XtraGrid.Views.Grid.GridView,
                       Optional ByVal Tipo As NUMFormatoGrilla = NUMFormatoGrilla.ABM)


        Select Case Tipo

            ' Uses 10pt text in 30-pixel rows with single selection, so the focused row stays
            ' painted after focus leaves the grid.
            Case CSistema.NUMFormatoGrilla.TPV


                ' Encabezado
                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.Row.Font.Name, 10, FontStyle.Bold)

                ' filas
                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 10, FontStyle.Regular)
                DG.Appearance.Row.ForeColor = Color.Black
                DG.Appearance.Row.BackColor = Color.White
                DG.Appearance.Row.BackColor2 = Color.White
                DG.RowHeight = 30

                ' seleccion del item
                DG.OptionsSelection.MultiSelect = False
                DG.OptionsSelection.EnableAppearanceFocusedRow = True
                DG.OptionsSelection.EnableAppearanceHideSelection = False

                ' lineas
                DG.OptionsView.ShowIndicator = False
                DG.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

            ' Sets no row height. The focused row keeps the WhiteSmoke background and differs from
            ' other rows only by bold blue text.
            Case CSistema.NUMFormatoGrilla.RESTO

                ' filas
                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 12, FontStyle.Regular)
                DG.Appearance.Row.ForeColor = Color.Black
                DG.Appearance.Row.BackColor = Color.WhiteSmoke
                DG.Appearance.Row.BackColor2 = Color.WhiteSmoke

                'Seleccion del item
                DG.Appearance.FocusedRow.Font = New Font(DG.Appearance.Row.Font.Name, 12, FontStyle.Bold)
                DG.Appearance.FocusedRow.ForeColor = Color.Blue
                DG.Appearance.FocusedRow.BackColor = Color.WhiteSmoke
                DG.Appearance.FocusedRow.BackColor2 = Color.WhiteSmoke

                ' encabezado
                DG.Appearance.HeaderPanel.BackColor = Color.WhiteSmoke
                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.Row.Font.Name, 12, FontStyle.Bold)

            ' The two-argument Font gives Regular style, so ABM rows are 8pt regular in fixed
            ' 25-pixel rows, since RowAutoHeight is off. The header takes its own font face, and
            ' there are no grid lines.
            Case CSistema.NUMFormatoGrilla.ABM

                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 8)
                DG.RowHeight = 25
                DG.Appearance.HeaderPanel.ForeColor = Color.DimGray
                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

                DG.Appearance.GroupRow.Font = New Font(DG.Appearance.Row.Font.Name, 12, FontStyle.Regular)
                DG.Appearance.GroupRow.BackColor = Color.WhiteSmoke
                DG.Appearance.GroupRow.ForeColor = Color.Black
                DG.GroupFormat = "{1}"
                DG.GroupRowHeight = 30
                DG.OptionsView.ShowIndicator = False
                DG.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                DG.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
                DG.OptionsView.RowAutoHeight = False

            ' Uses the smallest text of the window presets: 7pt rows under 8pt bold headers.
            Case CSistema.NUMFormatoGrilla.VENTANA

                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.Row.Font.Name, 8, FontStyle.Bold)

                ' filas
                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 7, FontStyle.Regular)
                DG.Appearance.Row.ForeColor = Color.Black
                DG.Appearance.Row.BackColor = Color.White
                DG.Appearance.Row.BackColor2 = Color.White
                DG.RowHeight = 25

                ' seleccion del item
                DG.OptionsSelection.MultiSelect = False
                DG.OptionsSelection.EnableAppearanceFocusedRow = True
                DG.OptionsSelection.EnableAppearanceHideSelection = False

                DG.OptionsView.ShowIndicator = False
                DG.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

            ' Uses 9pt throughout, with bold group rows on WhiteSmoke in 22-pixel rows.
            Case CSistema.NUMFormatoGrilla.REPORTE

                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.Row.Font.Name, 9, FontStyle.Bold)
                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 9, FontStyle.Regular)
                DG.Appearance.GroupRow.Font = New Font(DG.Appearance.Row.Font.Name, 9, FontStyle.Bold)
                DG.Appearance.GroupRow.BackColor = Color.WhiteSmoke
                DG.RowHeight = 22
                DG.OptionsView.ShowIndicator = False
                DG.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

            ' Uses 7pt in 18-pixel rows.
            Case CSistema.NUMFormatoGrilla.MINI

                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.Row.Font.Name, 7, FontStyle.Bold)
                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 7, FontStyle.Regular)
                DG.RowHeight = 18
                DG.OptionsView.ShowIndicator = False

            ' Here the header (10pt) is smaller than the rows (12pt).
            Case CSistema.NUMFormatoGrilla.FORMAPAGO

                DG.Appearance.HeaderPanel.Font = New Font(DG.Appearance.Row.Font.Name, 10, FontStyle.Bold)
                DG.Appearance.Row.Font = New Font(DG.Appearance.Row.Font.Name, 12, FontStyle.Regular)
                DG.Appearance.Row.ForeColor = Color.Black
                DG.RowHeight = 30
                DG.OptionsSelection.MultiSelect = False
                DG.OptionsView.ShowIndicator = False
                DG.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        End Select

    End Sub


#End Region

#Region " LISTBOX"


    ''' <summary>
    ''' AddHandler has no guard, so each call subscribes lb_CustomDrawItem once more and the handler
    ''' then runs once per subscription.
    ''' </summary>
    Sub ListBoxFormat(ByVal lb As DevExpress.XtraEditors.ListBoxControl,
                       Optional ByVal Tipo As NUMFormatoGrilla = NUMFormatoGrilla.ABM)

        AddHandler lb.DrawItem, AddressOf lb_CustomDrawItem

        Select Case Tipo

            Case CSistema.NUMFormatoGrilla.TPV

            Case CSistema.NUMFormatoGrilla.RESTO

            Case CSistema.NUMFormatoGrilla.ABM


            Case CSistema.NUMFormatoGrilla.VENTANA


        End Select


    End Sub

    ''' <summary>
    ''' Colours an item from two facts. A disabled list shows every item Gainsboro, selected or not.
    ''' An enabled one shows selected items LightBlue and the others WhiteSmoke. Text is always
    ''' black, and Handled is left False, so the control still draws the item using these appearance
    ''' values.
    ''' </summary>
    Private Sub lb_CustomDrawItem(sender As Object, e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs)

        ' A negative index means there is no item to paint.
        If e.Index < 0 Then Exit Sub

        Dim lb As DevExpress.XtraEditors.ListBoxControl = DirectCast(sender, DevExpress.XtraEditors.ListBoxControl)


        ' colores de fondo
        If lb.SelectedIndices.Contains(e.Index) Then
            If lb.Enabled = True Then
                e.Appearance.BackColor = System.Drawing.Color.LightBlue
                e.Appearance.ForeColor = System.Drawing.Color.Black
            Else
                e.Appearance.BackColor = System.Drawing.Color.Gainsboro
                e.Appearance.ForeColor = System.Drawing.Color.Black
            End If
        Else
            If lb.Enabled = True Then
                e.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
                e.Appearance.ForeColor = System.Drawing.Color.Black
            Else
                e.Appearance.BackColor = System.Drawing.Color.Gainsboro
                e.Appearance.ForeColor = System.Drawing.Color.Black
            End If
        End If


    End Sub

#End Region

#Region " IMAGES "

    ''' <summary>
    ''' Encodes the bitmap as PNG into a temporary file and reads the whole file back into a byte
    ''' array. The Finally block deletes the file even when Save throws. Bytes2Image can read the
    ''' result back.
    ''' </summary>
    Public Shared Function Image2Bytes(ByVal img As Bitmap) As Byte()

        ' GetTempFileName creates an empty file on disk, hence OpenOrCreate and the delete in
        ' Finally.
        Dim uniquefileName As String = System.IO.Path.GetTempFileName()
        Dim mstream As FileStream = Nothing
        Try
            mstream = New FileStream(uniquefileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            img.Save(mstream, System.Drawing.Imaging.ImageFormat.Png)
            ' Save leaves the position at the end; without the rewind Read would return no bytes.
            mstream.Position = 0
            Dim len As Integer = CType(mstream.Length, Integer)
            Dim bytes As Byte() = New Byte(len - 1) {}
            mstream.Read(bytes, 0, len)
            mstream.Close()

            Return bytes
        Finally
            ' Closes again for the paths where Save or Read threw; closing a closed FileStream is
            ' harmless, and the delete needs the handle released.
            If mstream IsNot Nothing Then mstream.Close()
            File.Delete(uniquefileName)
        End Try

    End Function

    ''' <summary>
    ''' A copy of img at exactly Ancho x Alto; Nothing stays Nothing.
    ''' </summary>
    Public Function RedimensionarImagen(ByVal img As Image, ByVal Ancho As Integer, ByVal Alto As Integer) As Image
        If img Is Nothing Then Return Nothing
        Return frmProducto.ResizeImage(img, New Size(Ancho, Alto), False)
    End Function

    ''' <summary>
    ''' Converts a size in bytes to the largest unit it reaches (KB, MB, GB), dividing by 1024, and
    ''' sets Unidad to that unit; below 1024 it stays in bytes and Unidad is left as it is. For
    ''' example 1536 gives 1.5 and "KB".
    ''' </summary>
    Public Function CalculaTamaño(ByVal Bytes As Decimal, ByRef Unidad As String) As Decimal
        Dim Unidades() As String = {"KB", "MB", "GB"}
        For i As Integer = 0 To Unidades.Length - 1
            ' At most three divisions happen, so sizes of 1024 GB or more stay in GB; for example
            ' 1099511627776 bytes gives 1024 and "GB".
            If Bytes < 1024 Then Exit For
            Bytes /= 1024
            Unidad = Unidades(i)
        Next
        Return Bytes
    End Function

    ''' <summary>
    ''' Returns Nothing for Nothing input, and also for bytes that aren't a readable image,
    ''' including an empty array; the reason is written to debug output.
    ''' </summary>
    Public Shared Function Bytes2Image(bytes() As Byte) As Image

        If bytes Is Nothing Then Return Nothing

        ' The stream must stay open for the life of the Bitmap, because GDI+ may read from it
        ' later; disposing it here would break the returned image.
        Dim ms As New MemoryStream(bytes)

        Dim bmp As Bitmap = Nothing
        Try
            bmp = New Bitmap(ms)
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
        End Try

        Return bmp

    End Function

#End Region

    ''' <summary>
    ''' Made to be called from a RowStyle handler with that handler's e. Paints the row background
    ''' when the formatted text shown in Columna equals Valor exactly, so 1500 shown with N0 as
    ''' "1,500" does not match "1500". Group and other negative row handles are skipped, and rows
    ''' that don't match are left as they are.
    ''' </summary>
    Sub DataGridPintar(vdgv As DevExpress.XtraGrid.Views.Grid.GridView, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs, Columna As String, Valor As String, color As System.Drawing.Color)
        With vdgv
            If e.RowHandle >= 0 Then
                If .GetRowCellDisplayText(e.RowHandle, .Columns(Columna)) = Valor Then
                    e.Appearance.BackColor = color

                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns the focused row's value as a String despite the Object type. It gives "" when no row
    ''' is selected, when the focus is not on a data row, or when the read fails, so callers can't
    ''' tell an empty cell from an error.
    ''' </summary>
    Function DataGridGetCellValue(ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView,
                                  Columna As String) As Object
        If dgv.SelectedRowsCount = 0 Then Return ""

        If dgv.FocusedRowHandle < 0 Then Return ""

        Try
            Return dgv.GetRowCellValue(dgv.FocusedRowHandle, Columna).ToString
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Reads the cell at row handle Index, yet the guards still test selection and focus, so a
    ''' valid Index returns "" whenever nothing is focused.
    ''' </summary>
    Function DataGridGetCellValue(dgv As DevExpress.XtraGrid.Views.Grid.GridView,
                              Columna As String,
                              Index As Integer) As Object
        If dgv.SelectedRowsCount = 0 Then Return ""

        If dgv.FocusedRowHandle < 0 Then Return ""

        Try
            Return dgv.GetRowCellValue(Index, Columna).ToString
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ' Focuses the row whose ID column holds ID; the focus stays where it is when no row does.
    Sub DataGridPosicionar(ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ID As Integer)

        Dim Fila As Integer = dgv.LocateByValue("ID", ID)
        If Fila <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then dgv.FocusedRowHandle = Fila

    End Sub

End Class
