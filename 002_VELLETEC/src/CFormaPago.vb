''' <summary>
''' Keeps a per-tax summary table in the VDetalleImpuesto shape and saves it through
''' SpDetalleImpuesto. Inicializar must run first, since it creates dt and
''' EstablecerImpuestosDetalle clears dt without checking for Nothing. EstablecerImpuestosDetalle
''' groups a detail table by IDImpuesto, copying the first row of each tax and adding later rows'
''' amounts onto it. Guardar then inserts each group row for a transaction, with amounts sent as
''' plain text.
''' </summary>
Public Class CFormaPago


    Dim CSistema As New CSistema
    Public Property dt As DataTable
        Get
            Return dtValue
        End Get
        Set(ByVal value As DataTable)
            dtValue = value
        End Set
    End Property
    Dim dtValue As DataTable

    Sub Inicializar()

        ' Clone keeps only the columns of the empty result, giving dt a fresh table with no rows.
        dt = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleImpuesto").Clone

    End Sub
    Sub EstablecerImpuestosDetalle(ByVal dtDetalle As DataTable)

        ' Clearing makes each call rebuild the groups from scratch.
        dt.Rows.Clear()

        For Each oRow As DataRow In dtDetalle.Rows


            'Si no existe agregamos uno nuevo
            If dt.Select(" IDImpuesto=" & oRow("IDImpuesto").ToString).Length = 0 Then

                ' Only Total, TotalImpuesto and TotalDiscriminado are kept; values are copied as
                ' text and converted by the column types.
                Dim NewRow As DataRow = dt.NewRow

                NewRow("IDTransaccion") = 0
                NewRow("Impuesto") = oRow("Impuesto").ToString
                NewRow("IDImpuesto") = oRow("IDImpuesto").ToString
                NewRow("Total") = oRow("Total").ToString
                NewRow("TotalImpuesto") = oRow("TotalImpuesto").ToString
                NewRow("TotalDiscriminado") = oRow("TotalDiscriminado").ToString

                dt.Rows.Add(NewRow)
                'Si existe Acumulamos
            Else
                Dim Registros() As DataRow = dt.Select(" IDImpuesto=" & oRow("IDImpuesto").ToString)

                ' Unlike CDetalleImpuesto, the row's own tax amounts are added with no
                ' recalculation; for example, tax amounts of 100 and 50 for one tax give 150.
                For Each oRegistro As DataRow In Registros

                    Dim vTotal As Decimal
                    Dim vTotalImpuesto As Decimal
                    Dim vTotalDiscriminado As Decimal

                    ' Accumulated totals are added as they come, without rounding.
                    vTotal = CDec(oRow("Total").ToString)
                    vTotalImpuesto = oRow("TotalImpuesto").ToString
                    vTotalDiscriminado = oRow("TotalDiscriminado").ToString

                    oRegistro("Total") = CDec(oRegistro("Total")) + vTotal
                    oRegistro("TotalImpuesto") = CDec(oRegistro("TotalImpuesto")) + vTotalImpuesto
                    oRegistro("TotalDiscriminado") = CDec(oRegistro("TotalDiscriminado")) + vTotalDiscriminado

                Next

            End If

        Next

    End Sub

    ''' <summary>
    ''' Sends amounts as their text form without currency formatting; the first failed call returns
    ''' False and leaves later rows unsent, and an empty dt returns True.
    ''' </summary>
    Function Guardar(ByVal IDTransaccion As Integer) As Boolean

        Guardar = True

        For Each oRow As DataRow In dt.Rows

            Dim CParam(-1) As SqlClient.SqlParameter

            CSistema.SetSQLParameter(CParam, "@IDTransaccion", IDTransaccion)
            CSistema.SetSQLParameter(CParam, "@IDImpuesto", oRow("IDImpuesto").ToString)
            CSistema.SetSQLParameter(CParam, "@Total", oRow("Total").ToString)
            CSistema.SetSQLParameter(CParam, "@TotalImpuesto", oRow("TotalImpuesto").ToString)
            CSistema.SetSQLParameter(CParam, "@TotalDiscriminado", oRow("TotalDiscriminado").ToString)

            'Otros
            CSistema.SetSQLParameter(CParam, "@Operacion", "INS")
            CSistema.SetSQLParameter(CParam, "@Mensaje", "", ParameterDirection.Output, 200)
            CSistema.SetSQLParameter(CParam, "@Procesado", "", ParameterDirection.Output)

            Dim Mensaje As String = ""
            If CSistema.ExecuteStoreProcedure(CParam, "SpDetalleImpuesto", False, False, Mensaje) = False Then
                Return False
            End If

        Next

        Return True

    End Function

End Class
