''' <summary>
''' Builds a per-tax summary table in the VDetalleImpuesto shape, with one row per IDImpuesto, and
''' writes it to the database. EstablecerImpuestosDetalle folds a detail table into dt, and
''' EstablecerImporte sets one tax row from a single amount using factors read from VImpuesto.
''' Guardar sends each dt row to SpDetalleImpuesto, while Insert returns the same rows as SQL text
''' without running it. Both format amounts with the Decimales flag, which setting IDMoneda
''' refreshes from VMoneda, so the currency should be set before saving.
''' </summary>
Public Class CDetalleImpuesto

    Dim CSistema As New CSistema
    Dim CData As New CData

    ''' <summary>
    ''' Setting this property always re-reads the currency's Decimales flag through SetIDMoneda,
    ''' even when the value is unchanged.
    ''' </summary>
    Public Property IDMoneda As Integer
        Get
            Return IDMonedaValue
        End Get
        Set(ByVal value As Integer)
            IDMonedaValue = value
            SetIDMoneda()
        End Set
    End Property
    Dim IDMonedaValue As Integer
    ''' <summary>
    ''' True when the current currency uses decimals; Guardar and Insert pass it to
    ''' FormatoMonedaBaseDatos when formatting every amount.
    ''' </summary>
    Public Property Decimales As Boolean
        Get
            Return DecimalesValue
        End Get
        Set(ByVal value As Boolean)
            DecimalesValue = value
        End Set
    End Property
    Dim DecimalesValue As Boolean
    ''' <summary>
    ''' Summary table with one row per tax, filled by the Establecer methods and read row by row by
    ''' Guardar and Insert.
    ''' </summary>
    Public Property dt As DataTable
        Get
            Return dtValue
        End Get
        Set(ByVal value As DataTable)
            dtValue = value
        End Set
    End Property
    Dim dtValue As DataTable

    Enum ENUMTipoImpuesto
        IVA10 = 1
        IVA5 = 2
        EXENTO = 3
    End Enum
    Public Property TipoImpuesto As ENUMTipoImpuesto

    Sub Inicializar()

        ' Gets an empty table with the VDetalleImpuesto columns, replacing whatever dt held
        ' before.
        dt = CData.GetStructure("VDetalleImpuesto", "Select Top(0) * From VDetalleImpuesto")

        ' An Integer compared with Nothing tests for 0, so an unset currency falls back to ID 1,
        ' and assigning through the property also loads that currency's Decimales flag.
        If IDMoneda = Nothing Then
            IDMoneda = 1
        End If

    End Sub
    Sub SetIDMoneda()

        Try

            ' Reset first so that a missing currency row, or any error during the lookup, leaves
            ' Decimales False instead of keeping the previous currency's value.
            Decimales = False
            Dim dt As DataTable = CData.GetTable("VMoneda", " ID=" & IDMoneda)

            If dt.Rows.Count = 0 Then
                Exit Sub
            End If

            Decimales = dt.Rows(0)("Decimales")

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds dt from a detail table, grouping its rows by IDImpuesto; when ConDescuento is
    ''' False, the discount columns stay 0 for every group.
    ''' </summary>
    Sub EstablecerImpuestosDetalle(ByVal dtDetalle As DataTable, Optional ByVal ConDescuento As Boolean = True)

        If dt Is Nothing Then
            Inicializar()
        End If

        ' Clearing makes each call a full rebuild, so totals never carry over from an earlier
        ' call.
        dt.Rows.Clear()

        For Each oRow As DataRow In dtDetalle.Rows

            'Si no existe agregamos uno nuevo
            If dt.Select(" IDImpuesto=" & oRow("IDImpuesto").ToString).Length = 0 Then

                ' First row seen for a tax: its amounts are copied exactly as they stand in the
                ' detail row.
                Dim NewRow As DataRow = dt.NewRow

                NewRow("IDTransaccion") = 0
                NewRow("Impuesto") = oRow("Impuesto").ToString
                NewRow("IDImpuesto") = oRow("IDImpuesto").ToString
                NewRow("Total") = oRow("Total")
                NewRow("TotalImpuesto") = oRow("TotalImpuesto")
                NewRow("TotalDiscriminado") = oRow("TotalDiscriminado")

                If ConDescuento = True Then
                    NewRow("TotalSinImpuesto") = oRow("TotalSinImpuesto")
                    NewRow("TotalSinDescuento") = oRow("TotalSinDescuento")
                    NewRow("TotalDescuento") = oRow("TotalDescuento")
                Else
                    NewRow("TotalSinImpuesto") = 0
                    NewRow("TotalSinDescuento") = 0
                    NewRow("TotalDescuento") = 0
                End If


                dt.Rows.Add(NewRow)
                'Si existe Acumulamos
            Else
                ' Later rows for the same tax are added onto the existing group row; Select finds
                ' just that one row, since a new row is only added when none exists for the
                ' IDImpuesto.
                Dim Registros() As DataRow = dt.Select(" IDImpuesto=" & oRow("IDImpuesto").ToString)

                For Each oRegistro As DataRow In Registros
                    Dim vTotal As Decimal
                    Dim vTotalImpuesto As Decimal
                    Dim vTotalDiscriminado As Decimal
                    Dim vTotalSinImpuesto As Decimal
                    Dim vTotalSinDescuento As Decimal
                    Dim vTotalDescuento As Decimal


                    vTotal = oRow("Total").ToString
                    vTotalImpuesto = 0
                    vTotalDiscriminado = 0

                    ' Unlike the first row, the tax and discriminated amounts added here come from
                    ' CSistema.CalcularIVA on the row's Total, not from its own TotalImpuesto and
                    ' TotalDiscriminado columns; TotalSinImpuesto is then Total minus that tax.
                    CSistema.CalcularIVA(oRow("IDImpuesto"), oRow("Total").ToString(), True, False, vTotalDiscriminado, vTotalImpuesto)
                    vTotalSinImpuesto = vTotal - vTotalImpuesto

                    vTotalDescuento = 0
                    vTotalSinDescuento = 0
                    ' Without discounts both discount sums stay 0, matching the zeros written on
                    ' the group's first row.
                    If ConDescuento = True Then
                        vTotalDescuento = oRow("TotalDescuento").ToString
                        vTotalSinDescuento = vTotal - vTotalDescuento
                    End If

                    ' Example: detail rows of 1100 and 550 for the same tax leave Total at 1650 on
                    ' the group row.
                    oRegistro("Total") = CDec(oRegistro("Total")) + vTotal
                    Debug.Print(oRow("ID").ToString() & " - " & oRow("IDImpuesto").ToString() & " - " & CInt(oRow("Total")).ToString() & " - " & CInt(oRegistro("Total")).ToString)


                    oRegistro("TotalImpuesto") = CDec(oRegistro("TotalImpuesto")) + vTotalImpuesto
                    oRegistro("TotalDiscriminado") = CDec(oRegistro("TotalDiscriminado")) + vTotalDiscriminado

                    oRegistro("TotalSinImpuesto") = CDec(oRegistro("TotalSinImpuesto")) + vTotalSinImpuesto
                    oRegistro("TotalSinDescuento") = CDec(oRegistro("TotalSinDescuento")) + vTotalSinDescuento
                    oRegistro("TotalDescuento") = CDec(oRegistro("TotalDescuento")) + vTotalDescuento

                Next

            End If

        Next

    End Sub


    ''' <summary>
    ''' Inserts each dt row for the given transaction through SpDetalleImpuesto, stopping at the
    ''' first failed call and returning False, so later rows are not sent; an empty dt returns True.
    ''' </summary>
    Function Guardar(ByVal IDTransaccion As Integer) As Boolean

        Guardar = True

        For Each oRow As DataRow In dt.Rows

            Dim CParam(-1) As SqlClient.SqlParameter

            CSistema.SetSQLParameter(CParam, "@IDTransaccion", IDTransaccion)
            CSistema.SetSQLParameter(CParam, "@IDImpuesto", oRow("IDImpuesto").ToString)
            ' Amounts go through FormatoMonedaBaseDatos with the currency's Decimales flag;
            ' TotalSinImpuesto and TotalSinDescuento are not sent.
            CSistema.SetSQLParameter(CParam, "@Total", CSistema.FormatoMonedaBaseDatos(oRow("Total").ToString, Decimales))
            CSistema.SetSQLParameter(CParam, "@TotalImpuesto", CSistema.FormatoMonedaBaseDatos(oRow("TotalImpuesto").ToString, Decimales))
            CSistema.SetSQLParameter(CParam, "@TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(oRow("TotalDiscriminado").ToString, Decimales))
            CSistema.SetSQLParameter(CParam, "@TotalDescuento", CSistema.FormatoMonedaBaseDatos(oRow("TotalDescuento").ToString, Decimales))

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

    ''' <summary>
    ''' Builds one statement per dt row for the DetalleImpuesto table and returns them concatenated
    ''' without running them; an empty dt gives an empty string.
    ''' </summary>
    Function Insert(ByVal IDTransaccion As Integer) As String

        Insert = ""

        For Each oRow As DataRow In dt.Rows

            Dim SQL As String
            Dim dttemp As New DataTable


            ' The column values are gathered in dttemp, which InsertSQL then turns into the
            ' statement text.
            CSistema.SetSQLParameter(dttemp, "IDTransaccion", IDTransaccion)
            CSistema.SetSQLParameter(dttemp, "IDImpuesto", oRow("IDImpuesto").ToString)
            CSistema.SetSQLParameter(dttemp, "Total", CSistema.FormatoMonedaBaseDatos(oRow("Total").ToString, Decimales))
            CSistema.SetSQLParameter(dttemp, "TotalImpuesto", CSistema.FormatoMonedaBaseDatos(oRow("TotalImpuesto").ToString, Decimales))
            CSistema.SetSQLParameter(dttemp, "TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(oRow("TotalDiscriminado").ToString, Decimales))
            CSistema.SetSQLParameter(dttemp, "TotalDescuento", CSistema.FormatoMonedaBaseDatos(oRow("TotalDescuento").ToString, Decimales))

            SQL = CSistema.InsertSQL(dttemp, "DetalleImpuesto")
            Insert = Insert & SQL

        Next

    End Function

    ''' <summary>
    ''' Sets the row for one tax type from a single gross amount, dividing it by the
    ''' FactorDiscriminado and FactorImpuesto of the matching VImpuesto row; for example, a
    ''' FactorImpuesto of 11 turns 1100 into a tax of 100.
    ''' </summary>
    Sub EstablecerImporte(ByVal Total As Decimal, ByVal vTipoImpuesto As ENUMTipoImpuesto, Optional Sumar As Boolean = False)

        Dim IDImpuesto As Integer
        Dim Impuesto As String
        Dim TotalDiscriminado As Decimal = 0
        Dim TotalImpuesto As Decimal = 0

        Impuesto = ""

        Select Case vTipoImpuesto

            Case ENUMTipoImpuesto.IVA10

                ' The same VImpuesto row is fetched again for each column that is read.
                IDImpuesto = CData.GetRow("Referencia='10%'", "VImpuesto")("ID")
                Impuesto = CData.GetRow("Referencia='10%'", "VImpuesto")("Descripcion")

                TotalDiscriminado = Total / CData.GetRow("Referencia='10%'", "VImpuesto")("FactorDiscriminado")
                TotalImpuesto = Total / CData.GetRow("Referencia='10%'", "VImpuesto")("FactorImpuesto")

            Case ENUMTipoImpuesto.IVA5

                IDImpuesto = CData.GetRow("Referencia='5%'", "VImpuesto")("ID")
                Impuesto = CData.GetRow("Referencia='5%'", "VImpuesto")("Descripcion")

                TotalDiscriminado = Total / CData.GetRow("Referencia='5%'", "VImpuesto")("FactorDiscriminado")
                TotalImpuesto = Total / CData.GetRow("Referencia='5%'", "VImpuesto")("FactorImpuesto")

            ' Exempt amounts keep TotalImpuesto and TotalDiscriminado at 0.
            Case ENUMTipoImpuesto.EXENTO

                Impuesto = CData.GetRow("Referencia='EX'", "VImpuesto")("Descripcion")
                IDImpuesto = CData.GetRow("Referencia='EX'", "VImpuesto")("ID")


        End Select

        ' dt must already exist, from Inicializar or EstablecerImpuestosDetalle; a tax with no row
        ' yet gets a new one.
        If dt.Select("IDImpuesto=" & IDImpuesto).Count = 0 Then

            Dim NewRow As DataRow = dt.NewRow

            NewRow("IDTransaccion") = 0
            NewRow("Impuesto") = Impuesto
            NewRow("IDImpuesto") = IDImpuesto
            NewRow("Total") = Total
            NewRow("TotalImpuesto") = TotalImpuesto
            NewRow("TotalDiscriminado") = TotalDiscriminado

            dt.Rows.Add(NewRow)
        Else

            ' An existing row is overwritten with this amount, not added to, so repeated calls
            ' keep only the last Total.
            For Each NewRow As DataRow In dt.Select("IDImpuesto=" & IDImpuesto)

                NewRow("IDTransaccion") = 0
                NewRow("Total") = Total
                NewRow("TotalImpuesto") = TotalImpuesto
                NewRow("TotalDiscriminado") = TotalDiscriminado

            Next

        End If

    End Sub

End Class
