Imports Newtonsoft.Json.Linq

''' <summary>
''' Flattens a JSON object into a DataSet in which every column holds text.
''' </summary>
Public Class CJsonToDataSetConverter

    ''' <summary>
    ''' Never throws. If the text is not a JSON object, or the tables cannot be built, the result
    ''' gets an "Error" table. Any tables added before the failure stay in it.
    ''' </summary>
    Public Shared Function ConvertJsonToDataSet(ByVal jsonString As String) As DataSet
        Dim dataSet As New DataSet()

        Try
            ' Parse el JSON en un objeto JObject
            Dim jsonObject As JObject = JObject.Parse(jsonString)

            ' Crea una tabla recursivamente
            CreateTableRecursive(dataSet, jsonObject, "Resultado")

        Catch ex As Exception
            ' Maneja cualquier excepción como corresponda
            Dim errorTable As New DataTable("Error")
            errorTable.Columns.Add("ErrorMessage", GetType(String))
            Dim errorRow As DataRow = errorTable.NewRow()
            errorRow("ErrorMessage") = ex.Message
            errorTable.Rows.Add(errorRow)
            dataSet.Tables.Add(errorTable)
        End Try

        Return dataSet
    End Function

    Private Shared Sub CreateTableRecursive(ByVal dataSet As DataSet, ByVal jsonObject As JObject, ByVal tableName As String)
        ' A nested object whose name matches an existing table, e.g. the same property under two
        ' parents, adds its columns and its row to that table.
        Dim table As DataTable = dataSet.Tables(tableName)
        If table Is Nothing Then
            table = New DataTable(tableName)
            dataSet.Tables.Add(table)
        End If

        ' Agrega columnas a la tabla para cada propiedad del objeto JSON
        For Each [property] As JProperty In jsonObject.Properties()
            Dim columnName As String = [property].Name
            Dim columnType As Type = GetType(String)
            ' Column lookup here ignores case, so "Id" and "ID" share one column, and the later
            ' value overwrites the earlier one.
            If Not table.Columns.Contains(columnName) Then
                table.Columns.Add(columnName, columnType)
            End If
        Next

        ' Agrega una fila a la tabla para los datos actuales
        Dim dataRow As DataRow = table.NewRow()
        For Each [property] As JProperty In jsonObject.Properties()
            Dim columnName As String = [property].Name
            Dim value As JToken = [property].Value
            ' Nested objects and arrays are also kept here as their JSON text.
            dataRow(columnName) = value.ToString()
        Next
        table.Rows.Add(dataRow)

        ' Recorre recursivamente objetos anidados
        For Each subItem As JProperty In jsonObject.Properties()
            Dim subProperty As JToken = subItem.Value
            If subProperty.Type = JTokenType.Object Then
                CreateTableRecursive(dataSet, DirectCast(subProperty, JObject), subItem.Name)
            ElseIf subProperty.Type = JTokenType.Array Then
                CreateTableFromArray(dataSet, DirectCast(subProperty, JArray), subItem.Name)
            End If
        Next
    End Sub

    Private Shared Sub CreateTableFromArray(ByVal dataSet As DataSet, ByVal jsonArray As JArray, ByVal tableName As String)
        ' An array whose name matches an existing table adds its values to that table.
        Dim table As DataTable = dataSet.Tables(tableName)
        If table Is Nothing Then
            table = New DataTable(tableName)
            dataSet.Tables.Add(table)
        End If

        ' Agrega una columna a la tabla para cada valor en el arreglo
        If Not table.Columns.Contains("Value") Then
            table.Columns.Add("Value", GetType(String))
        End If
        ' Items are not expanded, so an object inside an array stays as JSON text. An empty array
        ' gives a table with no rows.
        For Each item As JToken In jsonArray
            Dim dataRow As DataRow = table.NewRow()
            dataRow("Value") = item.ToString()
            table.Rows.Add(dataRow)
        Next
    End Sub

End Class
