Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class CSistema
    Inherits CError


#Region "Metodos para PREPARAR CONSULTAS A BD"

    ''' <summary>
    ''' Obtener un parametro listo para añadir a una consulta SQL, apartir de un combo o LookUp de XPP
    ''' </summary>
    ''' <param name="NombreParametro"></param>
    ''' <param name="cbx"></param>
    ''' <param name="Tipo"></param>
    ''' <param name="Tamaño"></param>
    ''' <param name="TipoDato"></param>
    ''' <returns></returns>
    ''' <remarks>Ejemplo2: SqlParameter("@Prueba", ComboBox1, SqlDbType.VarChar, 100)</remarks>
    Public Function SetSQLParameter(ByVal NombreParametro As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, Optional ByVal Tipo As ParameterDirection = ParameterDirection.Input,
                                 Optional ByVal Tamaño As Integer = 0,
                                 Optional ByVal TipoDato As SqlDbType = SqlDbType.VarChar) As SqlClient.SqlParameter
        Dim dr As SqlClient.SqlParameter = Nothing

        ' This returns Nothing when EditValue is Nothing, so callers must check before adding the
        ' result. A DBNull passes this test and is sent as a null value.
        If cbx.EditValue Is Nothing Then Exit Function

        dr = New SqlClient.SqlParameter
        dr.ParameterName = NombreParametro
        ' The editor value is stored as it is, so TipoDato governs its conversion. Size is set only
        ' when Tamaño is positive.
        dr.Value = cbx.EditValue
        dr.Direction = Tipo
        dr.SqlDbType = TipoDato
        If Tamaño > 0 Then dr.Size = Tamaño
        Return dr
    End Function


    ''' <summary>
    ''' Obtener un parametro listo para añadir a una consulta SQL, apartir de un combo o LookUp de XPP
    ''' </summary>
    ''' <param name="NombreParametro">Nombre del parametro a buscar</param>
    ''' <param name="cbx"></param>
    ''' <param name="Tipo"></param>
    ''' <param name="Tamaño"></param>
    ''' <param name="TipoDato"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSQLParameter(ByVal NombreParametro As String, ByVal cbx As DevExpress.XtraEditors.SearchLookUpEdit, Optional ByVal Tipo As ParameterDirection = ParameterDirection.Input,
                                  Optional ByVal Tamaño As Integer = 0,
                                  Optional ByVal TipoDato As SqlDbType = SqlDbType.VarChar) As SqlClient.SqlParameter
        Dim dr As SqlClient.SqlParameter = Nothing

        ' This follows the same rule as the LookUpEdit version: it returns Nothing when EditValue
        ' is Nothing.
        If cbx.EditValue Is Nothing Then Exit Function

        dr = New SqlClient.SqlParameter
        dr.ParameterName = NombreParametro
        dr.Value = cbx.EditValue
        dr.Direction = Tipo
        dr.SqlDbType = TipoDato
        If Tamaño > 0 Then dr.Size = Tamaño
        Return dr
    End Function

    Public Sub SetSQLParameter(ByRef SQLParametros As DataTable, ByVal Campo As String, ByVal Valor As String)
        ' ByRef lets a Nothing table be created here and returned to the caller.
        If SQLParametros Is Nothing Then
            SQLParametros = New DataTable
            SQLParametros.Columns.Add("Campo")
            SQLParametros.Columns.Add("Valor")
        End If
        ' The two columns are added only to a table with no columns. A table with other columns
        ' but no Campo or Valor throws at the assignment below.
        If SQLParametros.Columns.Count = 0 Then
            SQLParametros.Columns.Add("Campo")
            SQLParametros.Columns.Add("Valor")
        End If
        Dim dr As DataRow = SQLParametros.NewRow
        dr("Campo") = Campo
        dr("Valor") = Valor
        SQLParametros.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Obtener un parametro listo para añadir a una consulta SQL, apartir de un combo o LookUp de XPP
    ''' </summary>
    ''' <param name="SQLParametros">Arreglo de parametros sql</param>
    ''' <param name="NombreParametro"></param>
    ''' <param name="cbx"></param>
    ''' <param name="Tipo"></param>
    ''' <param name="Tamaño"></param>
    ''' <param name="TipoDato"></param>
    ''' <remarks>Ejemplo2: SqlParameter("@Prueba", ComboBox1, SqlDbType.VarChar, 100)</remarks>
    Public Sub SetSQLParameter(ByRef SQLParametros As SqlClient.SqlParameter(), ByVal NombreParametro As String, ByVal cbx As System.Windows.Forms.ComboBox,
                               ByVal Tipo As ParameterDirection,
                               Optional ByVal Tamaño As Integer = 0,
                               Optional ByVal TipoDato As SqlDbType = SqlDbType.VarChar)

        Dim dr As New SqlClient.SqlParameter
        dr.ParameterName = NombreParametro
        ' When the text is blank or nothing is selected, the parameter is still appended but with
        ' its Value left unset.
        If cbx.Text.Trim <> "" Then
            If Not IsNothing(cbx.SelectedValue) Then dr.Value = cbx.SelectedValue
        End If
        dr.Direction = Tipo
        dr.SqlDbType = TipoDato
        If Tamaño > 0 Then dr.Size = Tamaño
        ' SQLParametros must already be an array, possibly empty, because GetLength on Nothing
        ' throws. ReDim Preserve grows it by one: a length of 3 becomes 4 and the new parameter
        ' lands at index 3.
        Dim c As Integer = SQLParametros.GetLength(0)

        ReDim Preserve SQLParametros(c)
        SQLParametros(c) = dr
    End Sub

    ''' <summary>
    ''' Obtener un parametro listo para añadir a una consulta SQL, apartir de un combo o LookUp de XPP
    ''' </summary>
    ''' <param name="SQLParametros">Arreglo de parametros sql</param>
    ''' <param name="NombreParametro"></param>
    ''' <param name="cbx"></param>
    ''' <param name="Tipo"></param>
    ''' <param name="Tamaño"></param>
    ''' <param name="TipoDato"></param>
    ''' <remarks>Ejemplo2: SqlParameter("@Prueba", ComboBox1, SqlDbType.VarChar, 100)</remarks>
    Public Sub SetSQLParameter(ByRef SQLParametros As SqlClient.SqlParameter(), ByVal NombreParametro As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit,
                           ByVal Tipo As ParameterDirection,
                           Optional ByVal Tamaño As Integer = 0,
                           Optional ByVal TipoDato As SqlDbType = SqlDbType.VarChar)

        Dim dr As New SqlClient.SqlParameter
        dr.ParameterName = NombreParametro
        ' When EditValue is Nothing, nothing is appended and the array is left unchanged.
        If cbx.EditValue Is Nothing Then
        Else
            dr.Value = cbx.EditValue
            dr.Direction = Tipo
            dr.SqlDbType = TipoDato
            If Tamaño > 0 Then dr.Size = Tamaño
            Dim c As Integer = SQLParametros.GetLength(0)
            ReDim Preserve SQLParametros(c)
            SQLParametros(c) = dr
        End If
    End Sub

    ''' <summary>
    ''' Obtener un parametro listo para añadir a una consulta SQL
    ''' </summary>
    ''' <param name="SQLParametros">Arreglo de parametros sql</param>
    ''' <param name="NombreParametro"></param>
    ''' <param name="Valor"></param>
    ''' <param name="Tipo"></param>
    ''' <param name="Tamaño"></param>
    ''' <param name="TipoDato"></param>
    ''' <remarks>Ejemplo2: SqlParameter("@Prueba", Text1.text, SqlDbType.VarChar, 100)</remarks>
    Public Sub SetSQLParameter(ByRef SQLParametros As SqlClient.SqlParameter(), ByVal NombreParametro As String, ByVal Valor As String,
                               Optional ByVal Tipo As ParameterDirection = ParameterDirection.Input,
                               Optional ByVal Tamaño As Integer = 0,
                               Optional ByVal TipoDato As SqlDbType = SqlDbType.VarChar)

        Dim dr As New SqlClient.SqlParameter
        dr.ParameterName = NombreParametro
        ' A Nothing Valor leaves the Value unset. A blank string is sent as
        ' "", not as null.
        If Not IsNothing(Valor) Then Valor = Valor.Trim
        If Not IsNothing(Valor) Then
            dr.Value = Valor
        End If
        dr.Direction = Tipo
        dr.SqlDbType = TipoDato
        If Tamaño > 0 Then dr.Size = Tamaño
        Dim c As Integer = SQLParametros.GetLength(0)
        ReDim Preserve SQLParametros(c)
        SQLParametros(c) = dr
    End Sub

    ''' <summary>
    ''' Obtener un parametro listo para añadir a una consulta SQL
    ''' </summary>
    ''' <param name="SQLParametros">Arreglo de parametros sql</param>
    ''' <param name="NombreParametro"></param>
    ''' <param name="valor"></param>
    ''' <param name="Tipo"></param>
    ''' <param name="Tamaño"></param>
    ''' <param name="TipoDato"></param>
    ''' <remarks>Ejemplo2: SqlParameter("@Prueba", Text1.text, SqlDbType.VarChar, 100)</remarks>
    Public Sub SetSQLParameter(ByRef SQLParametros As SqlClient.SqlParameter(), ByVal NombreParametro As String, ByVal valor As Byte(),
                               ByVal Tipo As ParameterDirection,
                               Optional ByVal Tamaño As Integer = 0,
                               Optional ByVal TipoDato As SqlDbType = SqlDbType.Image)

        Dim dr As New SqlClient.SqlParameter
        dr.ParameterName = NombreParametro
        ' A Nothing array still appends the parameter, with its Value left unset.
        If Not IsNothing(valor) Then
            dr.Value = valor
        End If
        dr.Direction = Tipo
        dr.SqlDbType = TipoDato
        If Tamaño > 0 Then dr.Size = Tamaño
        Dim c As Integer = SQLParametros.GetLength(0)
        ReDim Preserve SQLParametros(c)
        SQLParametros(c) = dr
    End Sub

    ''' <summary>
    ''' Inserta el parametro SQL con su valor en el primer campo de tipo (AND (...)
    ''' </summary>
    ''' <param name="SQL"></param>
    ''' <param name="Campo"></param>
    ''' <param name="Valor"></param>
    ''' <remarks></remarks>
    Public Sub ConcatenarParametro(ByRef SQL As String, ByVal Campo As String, ByVal Valor As String, Optional ByVal Numerico As Boolean = False)
        ' A Nothing value adds nothing at all, not even the @IDEntidad argument.
        If Valor Is Nothing Then Exit Sub
        ' Every field other than @IDEntidad first makes sure the text carries @IDEntidad with
        ' VGIDEntidad. It is added only once, on the first call.
        If Campo <> "@IDEntidad" Then
            If Not SQL.Contains("@IDEntidad=") Then SQL &= " " & vbCrLf & _
                                                    "@IDEntidad=" & VGIDEntidad & " "
        End If
        ' IndexOf("@") > 0 ignores an "@" at position 0, so a comma goes before the new argument
        ' only when an earlier argument sits after the command text. For example, with SQL "EXEC
        ' sp_X", Campo "@Nombre", Valor "O'Brien" and VGIDEntidad 7, the result is "EXEC sp_X
        ' \r\n@IDEntidad=7 , \r\n@Nombre='O''Brien' ".
        If SQL.IndexOf("@") > 0 Then
            If Not Numerico Then
                SQL &= ", " & vbCrLf & _
                        Campo & "='" & Valor.Replace("'", "''") & "' "
            Else
                SQL &= ", " & vbCrLf & _
                        Campo & "=" & LiteralNumericoSQL(Valor) & " "
            End If
        Else
            If Not Numerico Then
                SQL &= " " & vbCrLf & _
                        Campo & "='" & Valor.Replace("'", "''") & "' "
            Else
                SQL &= " " & vbCrLf & _
                        Campo & "=" & LiteralNumericoSQL(Valor) & " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends " And Campo=value" to Where. A check box adds Campo=1 (Valor True) or Campo=0
    ''' (Valor False) only while its Checked state equals Valor; an editor adds its EditValue and
    ''' nothing while it is empty; any other value is compared as text.
    ''' </summary>
    Public Sub AgregarCondicion(ByVal ctr As Object, ByVal Campo As String, ByRef Where As String, Optional ByVal Valor As Boolean = True)
        If TypeOf ctr Is DevExpress.XtraEditors.CheckEdit Then
            If ctr.Checked = Valor Then Where &= " And " & Campo & "=" & If(Valor, "1", "0")
        ElseIf TypeOf ctr Is Windows.Forms.Control Then
            Dim v As Object = ctr.EditValue
            If v Is Nothing OrElse IsDBNull(v) OrElse v.ToString = "" Then Exit Sub
            Where &= " And " & Campo & "=" & LiteralNumericoSQL(v.ToString)
        Else
            Where &= " And " & Campo & "='" & LiteralSQL(ctr) & "'"
        End If
    End Sub

    Private Function LiteralNumericoSQL(ByVal Valor As String) As String
        Dim n As Double
        ' Parsing uses the invariant culture with Float style, so "12.5" and "-3e2" go unquoted.
        ' "12,5" and "1,000" fail to parse and are sent as quoted text.
        If Double.TryParse(Valor, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, n) Then
            ' Float style accepts surrounding white space, so the literal is trimmed before it
            ' goes into the SQL text.
            Return Valor.Trim
        End If
        Return "'" & Valor.Replace("'", "''") & "'"
    End Function
#End Region

#Region "Controles XPP"

    ''' <summary>
    ''' Obtiene el valor de un control XPP sin importar su tipo
    ''' </summary>
    ''' <param name="ctr">Control XPP</param>
    ''' <returns>Valor en texto del control</returns>
    ''' <remarks></remarks>
    Public Function ObtenerValorControl(ByVal ctr As Windows.Forms.Control) As String
        ObtenerValorControl = ""
        ' A disabled control always yields "" whatever it holds.
        If Not ctr.Enabled Then
            ObtenerValorControl = "" ''DEJAR VACIO EL CAMPO SI EL CONTROL ESTA EN MODO LECTURA.
            Exit Function
        End If

        Try
            ' Matching is on the exact runtime type name. A subclass, or an editor not listed,
            ' such as a SpinEdit passed as Control, falls to Case Else and returns "".
            Select Case ctr.GetType.Name
                Case "TextEdit"
                    Dim t As DevExpress.XtraEditors.TextEdit = ctr
                    ' A Nothing EditValue throws here, and the catch leaves the "" set at the
                    ' start.
                    Return t.EditValue.ToString
                Case "CheckEdit"
                    Dim c As DevExpress.XtraEditors.CheckEdit = ctr
                    If IsBool(c.EditValue) Then
                        Return CBool(c.EditValue)
                    Else
                        Return False
                    End If
                Case "SearchLookUpEdit"
                    Dim s As DevExpress.XtraEditors.SearchLookUpEdit = ctr
                    If IsNumeric(s.EditValue) Then
                        ' Only positive numeric keys count; 0, negative numbers and values too
                        ' large for CInt all give "".
                        If CInt(s.EditValue) > 0 Then
                            Return s.EditValue.ToString
                        Else
                            Return ""
                        End If
                    Else
                        Return ""
                    End If
                Case "DateEdit"
                    Dim d As DevExpress.XtraEditors.DateEdit = ctr
                    If IsDate(d.EditValue) Then
                        Return FormatoFechaBaseDatos(d.DateTime, True, True)
                    Else
                        Return ""
                    End If
                Case "MemoEdit"
                    Dim MeEd As DevExpress.XtraEditors.MemoEdit = ctr
                    If MeEd.EditValue Is Nothing Then
                        ' This writes "" back into the editor, so reading the value changes the
                        ' control.
                        MeEd.EditValue = ""
                    End If
                    Return MeEd.EditValue
                Case "ColorPickEdit"
                    Dim col As DevExpress.XtraEditors.ColorPickEdit = ctr
                    Dim c As Color = col.Color
                    ' The ARGB integer is returned as decimal text; opaque white gives "-1".
                    Return c.ToArgb
                Case "ComboBoxEdit"
                    Dim cb As DevExpress.XtraEditors.ComboBoxEdit = ctr
                    ' This returns the index, not the text, and gives "-1" when nothing is
                    ' selected.
                    Return CStr(cb.SelectedIndex)
                Case "LookUpEdit"
                    Dim look As DevExpress.XtraEditors.LookUpEdit = ctr
                    ' EditValue is converted to String on return. Nothing comes back as Nothing
                    ' rather than "", and a DBNull fails the conversion, so the catch leaves "".
                    Return look.EditValue
                Case Else
            End Select

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Obtiene el valor de un control XPP tipo NumericEdit sin importar su tipo
    ''' </summary>
    ''' <param name="ctr">Control XPP</param>
    ''' <param name="Decimales">Indica si el valor se regresa en formato decimal</param>
    ''' <returns>Valor en texto del control</returns>
    ''' <remarks></remarks>
    Public Function ObtenerValorControl(ByVal ctr As DevExpress.XtraEditors.SpinEdit, Optional ByVal Decimales As Boolean = True) As String
        ObtenerValorControl = ""
        Try
            Dim n As DevExpress.XtraEditors.SpinEdit
            n = ctr

            If IsNumeric(n.EditValue) Then
                Dim s As String = n.EditValue.ToString
                s = FormatoNumeroBaseDatos(s, Decimales, 2)
                Return s
            Else
                ' A non-numeric value gives "0", not the "" the other overloads return.
                Return "0"
            End If
        Catch ex As Exception

        End Try

    End Function

    Public Function ObtenerValorControl(ByVal ctr As DevExpress.XtraEditors.RadioGroup, SelectedIndex As Integer) As String
        ObtenerValorControl = ""
        Try
            Dim r As DevExpress.XtraEditors.RadioGroup
            r = ctr
            If r.SelectedIndex = SelectedIndex Then
                ' The Boolean becomes the string "True" or "False".
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try
    End Function

    Public Function ObtenerValorControl(ByVal ctr As DevExpress.XtraEditors.ComboBoxEdit, SelectedIndex As Integer) As String
        ObtenerValorControl = ""
        Try
            Dim cb As DevExpress.XtraEditors.ComboBoxEdit
            cb = ctr
            If cb.SelectedIndex = SelectedIndex Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try
    End Function

    Public Function ObtenerValorControl(ByVal ctr As DevExpress.XtraEditors.ToggleSwitch, ValorEnSwitch As Boolean) As Boolean
        ObtenerValorControl = False
        Try
            If ctr.IsOn = ValorEnSwitch Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Reports whether the text parses, not its value: "False" returns True, "1" returns False.
    ''' </summary>
    Public Function IsBool(ByVal value As String) As Boolean
        Dim b As Boolean
        Return Boolean.TryParse(value, b)
    End Function


#End Region

    Public Sub SqlToLv(ByVal lv As ListView, ByVal consulta As String, Optional ByVal vConexion As String = "")
        Try

            ' A non-empty connection string is used for this call only; VGCadenaConexion stays as it is.
            If vConexion = "" Then vConexion = VGCadenaConexion
            Dim dataAd As New SqlClient.SqlDataAdapter(consulta, vConexion)
            Dim ds As New DataSet
            dataAd.Fill(ds, "Resultado")
            Dim lvitem As New ListViewItem

            lv.FullRowSelect = True
            lv.GridLines = True
            lv.AllowColumnReorder() = True

            lv.Columns.Clear()
            lv.Scrollable = True
            lv.View = Windows.Forms.View.Details
            lv.HideSelection = False

            Dim c As Integer = 0

            For c = 0 To ds.Tables(0).Columns.Count - 1 ' crear encabezados

                lv.Columns.Add(ds.Tables(0).Columns(c).ToString, ds.Tables(0).Columns(c).ToString)
            Next

            lv.Items.Clear()
            Dim dr As DataRow
            For Each dr In ds.Tables("Resultado").Rows

                ' Column 0 becomes the item text, with image index 0. The remaining columns become
                ' subitems in order.
                lvitem = lv.Items.Add(dr.Item(0).ToString, 0)
                If ds.Tables(0).Columns.Count > 1 Then
                    For c = 1 To ds.Tables(0).Columns.Count - 1

                        lvitem.SubItems.Add(dr.Item(c).ToString)
                    Next
                End If
            Next
            ' Widths fit the header text, not the cell contents.
            For c = 0 To ds.Tables(0).Columns.Count - 1
                lv.Columns.Item(c).AutoResize( _
                    ColumnHeaderAutoResizeStyle.HeaderSize)
            Next

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToLv", "", consulta, True)
        End Try
    End Sub

#Region "DataTable"

    ''' <summary>
    ''' Formato para mostrar un DataTable apartir de un DataGridView
    ''' </summary>
    ''' <param name="grid"></param>
    ''' <param name="dt"></param>
    ''' <remarks></remarks>
    Public Sub dtToGrid(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal dt As DataTable)
        Try
            grid.GridControl.DataSource = dt
            grid.OptionsBehavior.Editable = False
            grid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
            grid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
            grid.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            grid.OptionsSelection.MultiSelect = False
            grid.OptionsView.ShowGroupPanel = False
            Dim c As Integer
            ' Grid columns are named by position from dt, so grid column c must match dt column c.
            ' An extra grid column throws after the data is already bound, and the error is
            ' logged.
            For c = 0 To grid.Columns.Count - 1
                grid.Columns(c).Name = dt.Columns(c).ColumnName
            Next
        Catch ex As Exception
            CargarError(ex, "CSistema", "dtTogrid", "", "", True)
        End Try
    End Sub

    ''' <summary>
    ''' Muesta en un DataGridView el resultado de un DataTable y activa los encabezados
    ''' </summary>
    ''' <param name="grid"></param>
    ''' <param name="dt"></param>
    ''' <remarks></remarks>
    Public Sub dtToGrid(ByVal grid As DataGridView, ByVal dt As DataTable)
        Try
            grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' vgColorDataGridAlternancia is read as an ARGB integer.
            grid.AlternatingRowsDefaultCellStyle.BackColor = Drawing.Color.FromArgb(vgColorDataGridAlternancia)
            grid.BackgroundColor = Color.White
            grid.RowHeadersVisible = False
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.StandardTab = True
            grid.MultiSelect = False
            grid.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            grid.Cursor = Cursors.Hand
            grid.DataSource = dt

            Try
                ' When the table has no ControlarExistencia column, the error is ignored.
                grid.Columns("ControlarExistencia").Visible = False
            Catch

            End Try
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            Dim c As Integer
            For c = 0 To grid.ColumnCount - 1
                grid.Columns(c).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                ' This follows the same positional rule as the GridView overload: grid column c
                ' takes the name of dt column c.
                grid.Columns(c).Name = dt.Columns(c).ColumnName
            Next

        Catch ex As Exception
            CargarError(ex, "CSistema", "dtTogrid", "", "", True)
        End Try
    End Sub

    ''' <summary>
    ''' Muestra en un grid el resultado de una consulta sql
    ''' </summary>
    ''' <param name="dg"></param>
    ''' <param name="sql">Consulta</param>
    ''' <param name="vConexion">Nombre de la cadena de conexion en settings</param>
    ''' <param name="TimeOut">Tiempo de espera antes de dar error</param>
    ''' <param name="ControlarEntidad"></param>
    ''' <remarks></remarks>
    Public Sub SqlToDataGrid(ByVal dg As DevExpress.XtraGrid.Views.Grid.GridView, ByVal sql As String, Optional ByVal vConexion As String = "", Optional ByVal TimeOut As Integer = 30, Optional ByVal ControlarEntidad As Boolean = True)
        Try
            ' Errors raised inside dtToGrid are logged there, so this catch only sees failures
            ' from the query.
            Dim dt As DataTable = ExecuteToDataTable(sql, vConexion, TimeOut, ControlarEntidad, True, True)
            dtToGrid(dg, dt)
        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToDataGrid", "", "", True)
        End Try
    End Sub

#End Region

#Region "Listview"

    ''' <summary>
    ''' Agrega los encabezados y el resultado de un datatable a un ListView
    ''' </summary>
    ''' <param name="lv"></param>
    ''' <param name="dt"></param>
    ''' <remarks></remarks>
    Public Sub dtToLv(ByVal lv As ListView, ByVal dt As DataTable)
        Try
            Dim lvitem As New ListViewItem

            lv.FullRowSelect = True
            lv.GridLines = True
            lv.AllowColumnReorder() = True

            lv.Columns.Clear()
            lv.Scrollable = True
            lv.View = Windows.Forms.View.Details
            lv.HideSelection = False

            Dim c As Integer = 0

            For c = 0 To dt.Columns.Count - 1 ' crear encabezados

                lv.Columns.Add(dt.Columns(c).ToString, dt.Columns(c).ToString)
            Next

            lv.Items.Clear()
            Dim dr As DataRow
            For Each dr In dt.Rows

                lvitem = lv.Items.Add(dr.Item(0).ToString)
                If dt.Columns.Count > 1 Then
                    For c = 1 To dt.Columns.Count - 1
                        ' Subitems are named after their column, so they can be looked up by
                        ' column name through SubItems.
                        Dim lsi As New ListViewItem.ListViewSubItem
                        lsi.Name = dt.Columns(c).ColumnName
                        lsi.Text = dr.Item(c).ToString
                        lvitem.SubItems.Add(lsi)
                    Next
                End If
            Next
            For c = 0 To dt.Columns.Count - 1
                lv.Columns.Item(c).AutoResize( _
                    ColumnHeaderAutoResizeStyle.HeaderSize)
            Next

        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToLv", "", "", True)
        End Try
    End Sub


    ''' <summary>
    ''' Muestra en un ListView el resultado de un datatable solo en las columnas proporcionadas en el array de campos
    ''' </summary>
    ''' <param name="lv">ListView</param>
    ''' <param name="dt">DataTable</param>
    ''' <param name="Campos">Array de campos a mostrar</param>
    ''' <param name="OrderBy">Campo por el cual se ordenan los datos</param>
    ''' <remarks></remarks>
    Public Sub dtToLv(ByVal lv As ListView, ByVal dt As DataTable, ByVal Campos As String(), Optional ByVal OrderBy As String = "")
        Try
            ' The caller's table is copied, so it keeps all its columns.
            Dim dt1 As DataTable = dt.Copy
            Dim i As Integer
            Dim p As Integer
            ' Columns are read from the original table while being removed from the copy, so the
            ' loop index stays valid. Name matching is case-sensitive.
            For i = 0 To dt.Columns.Count - 1
                p = Array.IndexOf(Campos, dt.Columns(i).ColumnName)
                If p < 0 Then dt1.Columns.Remove(dt.Columns(i).ColumnName)
            Next
            For i = 0 To Campos.GetLength(0) - 1
                ' Every name in Campos must exist in dt; a missing one throws, is logged, and the
                ' list view is not filled. The columns take the order of Campos, so
                ' {"Nombre","ID"} puts Nombre first.
                dt1.Columns(Campos(i)).SetOrdinal(i)
            Next
            ' An empty OrderBy leaves the rows unsorted, and sorting here is always ascending.
            OrderDataTable(dt1, OrderBy, True)  ''Ordenar el datable
            dtToLv(lv, dt1)
        Catch ex As Exception
            CargarError(ex, "CSistema", "SqlToLv", "", "", True)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Ordena las filas de un datatable tomando como base el parametro OrderBy
    ''' </summary>
    ''' <param name="dt">datatable a ordenar</param>
    ''' <param name="OrderBy">Campo por el cual se va a ordenar</param>
    ''' <param name="Asc">Orden ascendente = True</param>
    ''' <remarks></remarks>
    Public Sub OrderDataTable(ByRef dt As DataTable, ByVal OrderBy As String, Optional ByVal Asc As Boolean = True)
        ' A Nothing table or an empty OrderBy leaves dt untouched.
        If dt Is Nothing Then Exit Sub
        If OrderBy = "" Then Exit Sub
        Dim sOrder As String
        If Asc Then sOrder = " ASC " Else sOrder = " DESC "
        Dim dv As DataView = dt.DefaultView
        ' The direction is appended after the whole expression. "Nombre" becomes "Nombre ASC ",
        ' while "A, B" only sorts B in that direction. An OrderBy that already holds ASC or DESC
        ' makes Sort throw, and nothing here catches it.
        dv.Sort() = OrderBy & sOrder
        ' ByRef hands the caller a new sorted table. Other references still point to the old
        ' table, whose DefaultView keeps this Sort.
        dt = dv.ToTable.Copy
    End Sub

End Class
