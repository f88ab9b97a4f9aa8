' Renders a configured print form onto a page. EstablecerTablas must run before printing: it loads
' the form layout, its field definitions, its copy offsets and one transaction's header and
' optional detail rows. On each PrintPage, header fields are drawn once and detail fields once per
' detail row, each row moved down by a running offset. ImprimirCampo gets each field's text from
' EstablecerValor and its font from EstablecerFormato. It draws the text as one string or wraps it
' over several lines, and reports the line count back so the page handler can space the next row.
Imports System.Drawing.Printing

Partial Public Class CImpresion2

    ''' <summary>
    ''' Establece las tablas para el llenado de datos para la impresion
    ''' </summary>
    Private Sub EstablecerTablas()

        ' With no form selected nothing is loaded, so the tables keep whatever they held before.
        If IDFormularioImpresion = 0 Then
            Exit Sub
        End If

        'Copia del Formulario
        dtFormularioImpresion = CSistema.ExecuteToDataTable("Select * From VFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion, "", 30, True, True, True)

        dtDetalleFormularioImpresion = CSistema.ExecuteToDataTable("Select * From VDetalleFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion, "", 30, True, True, True)

        ' Each row here is an X/Y offset at which Imprimir redraws every string, so one page can
        ' carry several copies of the form.
        dtFormularioImpresionCopia = CSistema.ExecuteToDataTable("Select * From FormularioImpresionCopia Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion, "", 30, True, True, True)

        'Datos Cabecera
        If Test Then
            ' In test mode only the layout is loaded, and EstablecerValor shows sample values
            ' instead of transaction data.
            Exit Sub
        End If

        ' The view name comes from the first form row, so a form ID matching no row fails here.
        Dim Vista As String = dtFormularioImpresion.Rows(0).Item("Vista").ToString
        dtCabecera = CSistema.ExecuteToDataTable("Select Top(1) * From " & Vista & " Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " ", "", 30, True, True, True)

        'verificamos si la cabecera tiene detalle
        If CSistema.RetornarValorBoolean(dtFormularioImpresion.Rows(0).Item("Detalle").ToString) = True Then
            Dim VistaDetalle As String = dtFormularioImpresion.Rows(0).Item("VistaDetalle").ToString
            Dim consulta As String = ""
            If OrdenadoDetalle <> "" Then
                consulta = " Order By " & Me.OrdenadoDetalle
            End If
            ' OrdenadoDetalle is appended verbatim after Order By, and this row order is the
            ' printed line order, because PrintPage uses each row's position as the field index.
            dtDetalle = CSistema.ExecuteToDataTable("Select  * From " & VistaDetalle & " Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " " & consulta, "", 30, True, True, True)
        End If

    End Sub

    Private Sub PrintDocument_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument.PrintPage

        'Dibujamos la cuadricula
        If DibujarCuadricula Then Cuadricula(e)
        Dim dRowCampoRow As DataRow
        Dim RowCampoRow As DataRow


        Dim Fila As Integer
        Dim LineasImpresas As Integer
        Dim Interlineado As Integer

        'Los campos que no son del detalle
        For Each RowCampoRow In dtDetalleFormularioImpresion.Select(" Detalle = 'False' ")
            ImprimirCampo(e, RowCampoRow, False)
        Next

        ' Without detail data the detail fields are still drawn once, at their designed positions
        ' with index 0 and no offset.
        If dtDetalle Is Nothing Then
            'Los campos que son del detalle solo llenado los cabecera
            For Each RowCampoRow In dtDetalleFormularioImpresion.Select(" Detalle = 'True' ")
                ImprimirCampo(e, RowCampoRow, True, , )
            Next
        Else


            'Ahora los campos del detalle
            Fila = 0
            Interlineado = 0
            LineasImpresas = 0
            Dim NroLinea As Integer = 0
            For Each filadettemp As Data.DataRow In dtDetalle.Rows
                Interlineado = 0
                Debug.Print("")
                'Por cada Campo del Detalle
                For Each dRowCampoRow In dtDetalleFormularioImpresion.Select(" Detalle = 'True' ")
                    ' Arguments map by position: LineasImpresas is this row's vertical offset,
                    ' Fila is the detail row index, and NroLinea receives by reference the number
                    ' of wrapped lines printed. Non-growing fields leave NroLinea at 0.
                    ImprimirCampo(e, dRowCampoRow, True, LineasImpresas, Fila, NroLinea)
                    Debug.Print("[Coord X, Y]: " & dRowCampoRow("PosicionX").ToString() & ", " & dRowCampoRow("PosicionY").ToString())
                    Debug.Print("[Interlineado Origen]: " & LineasImpresas)
                    Debug.Print("[Interlineado]: " & Interlineado)
                    If NroLinea > 1 Then ' Si se trata de una linea de continuación, agregamos su interlineado correspondiente.
                        ' The field in the row with the most lines sets the extra
                        ' spacing, and the row advance assumes 15 units per line, not the field's
                        ' own Interlineado column. For example, a field that printed 3 lines gives
                        ' 30, so the next row starts 45 lower.
                        Interlineado = Math.Max(Interlineado, 15 * (NroLinea - 1))
                    End If
                    ' Reset so the next field counts only its own lines.
                    NroLinea = 0
                Next
                ' Each row advances by a base of 15 plus the extra spacing of its tallest wrapped
                ' field, so rows with no wrapping sit 15 apart.
                LineasImpresas += Interlineado + 15
                Fila += 1

            Next

        End If


    End Sub

    Private Sub ImprimirCampo(ByVal e As PrintPageEventArgs, ByVal Camporow As DataRow, ByVal Detalle As Boolean, Optional ByRef Interlineado As Integer = 0, Optional ByVal Indice As Integer = 0, Optional ByRef LineasImpresas As Integer = 0)

        'Establecemos el Alineamiento
        Dim mStringFormat As New StringFormat

        ' Any other value keeps the StringFormat default, near alignment.
        Select Case Camporow("Alineacion").ToString()
            Case "Izquierda"
                mStringFormat.Alignment = StringAlignment.Near
            Case "Derecha"
                mStringFormat.Alignment = StringAlignment.Far
            Case "Centrada"
                mStringFormat.Alignment = StringAlignment.Center
        End Select

        'Establecemos las coordenadas del campo
        Dim PosicionX As Integer = Camporow("PosicionX")
        Dim PosicionY As Integer = Camporow("PosicionY")

        'Si esta indicado en el formulario
        If Detalle = True Then
            'Siguiente fila del detalle
            If Indice > 0 Then
                PosicionY += Interlineado
            End If
        End If

        ' The Using block disposes the font built for this field once it has been drawn.
        Using FuenteCampo As Drawing.Font = EstablecerFormato(Camporow)
        If Camporow("PuedeCrecer") = False Then
            Imprimir(e, Me.EstablecerValor(Camporow, Detalle, Indice), FuenteCampo, Brushes.Black, PosicionX, PosicionY, mStringFormat, Camporow)

        Else
            ' caso especial
            Dim Linea() As String = Me.EstablecerValor(Camporow, Detalle, Indice).Split(" ")
            ' Lineas only sets the starting size of the line array, and ReDim Preserve below grows
            ' it whenever the words need more lines.
            Dim CantidadLineas As Integer = CInt(Camporow("Lineas").ToString)
            Dim list(CantidadLineas - 1) As String
            Dim filaLista As Integer = 0
            For i = 0 To list.Length - 1
                list(i) = ""
            Next
            For i = 0 To Linea.Length - 1
                If ((Linea(i).Length) + (list(filaLista).Length) + 1) < Camporow("Largo") Then
                    list(filaLista) += " " & Linea(i)
                Else
                    filaLista += 1
                    ReDim Preserve list(filaLista)
                    list(filaLista) = Linea(i)
                End If
            Next

            For i = 0 To list.Length - 1
                If list(i).Length > 0 Then
                    ' Only entry 0 gets the MargenPrimeraLinea indent, so if that entry is empty
                    ' no line is indented.
                    If i = 0 And Camporow("MargenPrimeraLinea") > 0 Then
                        Imprimir(e, list(i), FuenteCampo, Brushes.Black, PosicionX + Camporow("MargenPrimeraLinea"), PosicionY, mStringFormat, Camporow)
                    Else
                        Imprimir(e, list(i), FuenteCampo, Brushes.Black, PosicionX, PosicionY, mStringFormat, Camporow)
                    End If
                    ' Lines within a field use the field's own Interlineado column, while
                    ' PrintPage spaces rows at 15 per counted line, so the two agree only when
                    ' Interlineado is 15.
                    PosicionY = PosicionY + Camporow("Interlineado")
                    ' This by-reference count is the caller's NroLinea.
                    LineasImpresas += 1
                End If
            Next

        End If
        End Using


    End Sub

    Private Sub Imprimir(ByVal e As PrintPageEventArgs, ByVal valor As String, ByVal Estilo As Drawing.Font, ByVal Tipo As Brush, ByVal PosicionX As Integer, ByVal PosicionY As Integer, ByVal Formato As StringFormat, ByVal CampoRow As DataRow)

        e.Graphics.DrawString(valor, Estilo, Tipo, PosicionX, PosicionY, Formato)
        Debug.Print("[Campo, valor:] " & CampoRow("Campo") & ", " & valor)
        ''Impresion de copia
        If dtFormularioImpresionCopia Is Nothing Then
            Exit Sub
        End If

        Dim PosicionXAux As Integer = PosicionX
        Dim PosicionYAux As Integer = PosicionY
        For Each row As DataRow In dtFormularioImpresionCopia.Rows
            ' Offsets are added to the field's own position, not to the previous copy's.
            PosicionX = PosicionXAux + row.Item("PosicionX")
            PosicionY = PosicionYAux + row.Item("PosicionY")
            e.Graphics.DrawString(valor, Estilo, Tipo, PosicionX, PosicionY, Formato)

        Next

    End Sub

    Private Function EstablecerFormato(ByVal CampoRow As DataRow) As Drawing.Font


        'Tipo de letra y tamaño
        Dim Fuente As New Drawing.Font("Arial", 8, FontStyle.Regular)
        ' Any failure building the configured font, such as a missing column or a non-numeric
        ' size, falls back to Arial 8 regular.
        Try
            Dim FuenteEstilo As FontStyle

            FuenteEstilo = FontStyle.Regular
            Select Case CampoRow("Formato").ToString
                Case "Normal"
                    FuenteEstilo = FontStyle.Regular
                Case "Negrita"
                    FuenteEstilo = FontStyle.Bold
                Case "Cursiva"
                    FuenteEstilo = FontStyle.Italic
            End Select


            Dim FuenteNew As New Drawing.Font(CampoRow("TipoLetra").ToString, CampoRow("TamañoLetra"), FuenteEstilo)

            ' The default font is disposed only after the replacement exists, so exactly one font
            ' reaches the caller, which owns it.
            Fuente.Dispose()
            Fuente = FuenteNew

        Catch ex As Exception

        End Try


        Return Fuente

    End Function


    Private Function EstablecerValor(ByVal CampoRow As DataRow, ByVal Detalle As Boolean, Optional ByVal Indice As Integer = 0) As String

        Dim valor As String = "xxxx"

        ' In test mode the field's sample Valor is used, or its Campo name when that is empty.
        If Test = True Then
            valor = CampoRow("Valor").ToString
            If valor = "" Then
                valor = CampoRow("Campo").ToString
            End If
        Else
            If Detalle = False Then
                ' NombreCampo names the column to read. Header fields read row 0, and detail
                ' fields read row Indice, the detail row position passed from PrintPage.
                valor = dtCabecera.Rows(0).Item(CampoRow("NombreCampo").ToString).ToString
            Else
                valor = dtDetalle.Rows(Indice).Item(CampoRow("NombreCampo").ToString).ToString
            End If
        End If

        If CampoRow("Numerico") = True Then
            If Not IsNumeric(valor) Then
                ' A numeric field whose value is not numeric, such as an empty string, is returned
                ' raw and skips the truncation below.
                Return valor
            End If
            valor = CSistema.FormatoNumero(valor, False, 2)
        End If

        If CampoRow("Largo") > 0 Then
            'Si no puede crecer es para acortar
            If CampoRow("PuedeCrecer") = False Then
                ' Only non-growing fields are cut to Largo characters, so Largo 5 turns 'Asuncion'
                ' into 'Asunc'. Growing fields keep their full text for wrapping.
                If valor.Length >= CampoRow("Largo") Then
                    valor = valor.Substring(0, CampoRow("Largo"))
                End If
            End If
        End If

        Debug.Print("[Campo, valor:] " & CampoRow("Campo") & ", " & valor)
        Return valor
    End Function

End Class
