' Prints barcode labels by filling templates stored in the CodigoBarra table with a barcode, a
' price and a product description wrapped over three lines. The text is sent as a raw job to the
' Windows spooler through winspool.drv. The single-label ImprimirCodigo reads one configuration
' row, repeats the filled template Cantidad times into one string and hands it to Print, which
' calls SendToPrinter. The DataTable overload calls it once per row. ArmarCadena builds a
' comma-separated command from dtDetalle rows.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Text

Public Class CCodigoBarra

    ''' <summary>
    ''' CSistema runs the configuration query; CINIFile supplies the configuration ID when the
    ''' caller passes 0.
    ''' </summary>
    Private CSistema As New CSistema
    Private CINIFile As New CArchivoInicio

#Region "Declaraciones API para imprimir"

    'LIBRERIAS DLL PARA IMPRIMIR - BASADO EN LAS LIBRERIAS PARA ENVIAR COMANDOS A UNA IMPRESORA DE RECIBOS.

    <DllImport("winspool.drv", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function OpenPrinter(ByVal pPrinterName As String, ByRef phPrinter As IntPtr, ByVal pDefault As Int32) As Int64
    End Function

    <DllImport("winspool.drv", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, ByVal level As Int32, ByRef pDocInfo As Docinfo) As Int64
    End Function

    <DllImport("winspool.drv", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall, ExactSpelling:=True)> _
    Private Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Int64
    End Function

    <DllImport("winspool.drv", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall, ExactSpelling:=True)> _
    Private Shared Function WritePrinter(ByVal hPrinter As IntPtr, ByVal data As String, ByVal buf As Int32, ByRef pcWritten As Int32) As Int64
    End Function

    <DllImport("winspool.drv", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall, ExactSpelling:=True)> _
    Private Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Int64
    End Function

    <DllImport("winspool.drv", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall, ExactSpelling:=True)> _
    Private Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Int64
    End Function

    <DllImport("winspool.drv", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall, ExactSpelling:=True)> _
    Private Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Int64
    End Function

    ''' <summary>
    ''' Sequential layout with wide-string fields, in this order, matches the level 1 document info
    ''' structure the Unicode StartDocPrinter expects.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure Docinfo
        <MarshalAs(UnmanagedType.LPWStr)> Public DocumentName As String
        <MarshalAs(UnmanagedType.LPWStr)> Public OutputFile As String
        <MarshalAs(UnmanagedType.LPWStr)> Public DataType As String
    End Structure

    Private Sub SendToPrinter(ByVal printerJobName As String, ByVal rawStringToSendToThePrinter As String, ByVal printerNameAsDescribedByPrintManager As String)

        Dim hPrinter As New IntPtr
        Dim pDocInfo As New Docinfo
        Dim dwBytesWritten As Integer = 0

        pDocInfo.DocumentName = printerJobName
        ' Leaving DataType and OutputFile null lets the spooler use the printer's default data
        ' type and send output to the device rather than a file.
        pDocInfo.DataType = Nothing
        pDocInfo.OutputFile = Nothing

        'envia al spool
        OpenPrinter(printerNameAsDescribedByPrintManager, hPrinter, 0)
        ' StartDocPrinter and the later calls use the handle OpenPrinter filled in, and the page
        ' and document are closed in the reverse order they were opened.
        StartDocPrinter(hPrinter, 1, pDocInfo)
        StartPagePrinter(hPrinter)
        ' WritePrinter is declared with ANSI marshalling, so the string goes out in the ANSI code
        ' page and its character count is passed as the byte count.
        WritePrinter(hPrinter, rawStringToSendToThePrinter, rawStringToSendToThePrinter.Length, dwBytesWritten)
        EndPagePrinter(hPrinter)
        EndDocPrinter(hPrinter)
        ClosePrinter(hPrinter)

    End Sub

#End Region

    Public Sub Print(ByVal codes As StringBuilder, ByVal printer As String)
        SendToPrinter("Printing zebras", codes.ToString, printer)
    End Sub

    ''' <summary>
    ''' dtDetalle feeds ArmarCadena and stays null until a caller assigns it.
    ''' </summary>
    Public Property dtDetalle As DataTable
    Public Property dtImpresion As DataTable

    Public Sub ImprimirCodigo(ByVal Cantidad As Integer,
                              Optional ByVal CodigoBarra As String = "00000000",
                              Optional ByVal Descripcion As String = "S/N",
                              Optional ByVal Precio As String = "",
                              Optional ByVal ID As Integer = 1,
                              Optional ByVal Columnas As String = "TODOS")

        Dim SQL As String = " "
        Dim ZPL As String = ""

        Dim CodigoBarras As New CCodigoBarra
        Dim Codigos As New StringBuilder

        Dim Columna As String = "Etiqueta1"

        Select Case Columnas
            Case "COLUMNA 1"
                Columna = "Etiqueta1"
            Case "COLUMNA 2"
                Columna = "Etiqueta2"
            Case "COLUMNA 3"
                Columna = "Etiqueta3"
            Case "COLUMNA 4"
                Columna = "Etiqueta4"
        End Select

        ' With ID 0 the configuration ID comes from the INI file; an empty or non-numeric entry
        ' leaves IDCodigoBarras at 0.
        If ID = 0 Then
            vgIDCodigoBarras = CINIFile.IniGet(VGArchivoINI, "CODIGO DE BARRA", "ID", "")
            Dim IDCodigoBarras As Integer = 0
            Integer.TryParse(vgIDCodigoBarras, IDCodigoBarras)
            SQL = SQL & " Select Top(1) * From CodigoBarra Where IDEntidad=" & vgIDEntidad & " And IDCodigoBarra=" & IDCodigoBarras
        Else
            SQL = SQL & " Select Top(1) * From CodigoBarra Where IDEntidad=" & vgIDEntidad & " And IDCodigoBarra=" & ID
        End If

        Dim dtConfiguracion As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        ' When the query returns no result or no matching configuration row, the method ends
        ' without printing.
        If dtConfiguracion Is Nothing Then
            Exit Sub
        End If

        If dtConfiguracion.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dtConfiguracion.Rows(0)

        ' Each pass appends a whole label, from N to P1, so Cantidad labels go to the printer as
        ' one job; with a Cantidad below 1 the loop is skipped and an empty job is sent.
        For cantcod As Integer = 1 To Cantidad

            ZPL = ZPL & "N" & vbCrLf

            If Columnas = "TODOS" Then
                ZPL = ZPL & oRow("Etiqueta1").ToString & vbCrLf
                ZPL = ZPL & oRow("Etiqueta2").ToString & vbCrLf
                ZPL = ZPL & oRow("Etiqueta3").ToString & vbCrLf
                ZPL = ZPL & oRow("Etiqueta4").ToString & vbCrLf
            Else
                ZPL = ZPL & oRow(Columna).ToString & vbCrLf
            End If

            ' Replacements run over the whole accumulated text, but earlier labels already had
            ' these placeholders replaced with the same values, so only the newly appended label
            ' changes.
            ZPL = ZPL.Replace("[PRECIO]", Precio)
            ZPL = ZPL.Replace("[CODIGOBARRA]", CodigoBarra)

            Dim LineaProducto1 As String = ""
            Dim LineaProducto2 As String = ""
            Dim LineaProducto3 As String = ""

            Dim LargoLinea As Integer = oRow("CantidadLetras")

            Dim CadenaLinea As String = ""

            Dim Palabras() As String
            Palabras = Descripcion.Split(CChar(" "))

            Dim I As Integer

            For I = 0 To Palabras.GetLength(0) - 1

                CadenaLinea = CadenaLinea & " " & Palabras(I)

                If CadenaLinea.Length < LargoLinea Then
                    LineaProducto1 = LineaProducto1 & " " & Palabras(I)
                Else
                    If CadenaLinea.Length < LargoLinea * 2 Then
                        LineaProducto2 = LineaProducto2 & " " & Palabras(I)
                    Else
                        LineaProducto3 = LineaProducto3 & " " & Palabras(I)
                    End If
                End If

            Next

            ' Trim removes the leading space that each appended word brings.
            LineaProducto1 = LineaProducto1.Trim
            LineaProducto2 = LineaProducto2.Trim
            LineaProducto3 = LineaProducto3.Trim

            ZPL = ZPL.Replace("[PRODUCTO1]", LineaProducto1)
            ZPL = ZPL.Replace("[PRODUCTO2]", LineaProducto2)
            ZPL = ZPL.Replace("[PRODUCTO3]", LineaProducto3)

            ZPL = ZPL & vbCrLf & "P1" & vbCrLf

            Debug.Print(ZPL)

        Next

        Codigos.Append(ZPL)

        ' A separate CCodigoBarra instance sends the job to the printer named in the configuration
        ' row's Impresora column.
        CodigoBarras.Print(Codigos, oRow("Impresora").ToString)


    End Sub

    ''' <summary>
    ''' dtDatos must have a Cantidad column, read by that name; the other columns are named by the
    ''' parameters. An IDConfiguracion of 0 falls back to the INI file.
    ''' </summary>
    Public Sub ImprimirCodigo(ByVal dtDatos As DataTable,
                              ByVal ColumCodigoBarra As String,
                              Optional ByVal ColumProducto As String = "",
                              Optional ByVal ColumPrecio As String = "",
                              Optional ByVal IDConfiguracion As Integer = 0)

        ' Each row runs its own configuration query and its own print job, always using all four
        ' template columns.
        For Each row As DataRow In dtDatos.Rows

            Dim CodigoBarra As String = row(ColumCodigoBarra).ToString
            Dim Producto As String = ""
            Dim Precio As String = ""

            If ColumProducto <> "" Then
                Producto = row(ColumProducto).ToString
            End If

            If ColumPrecio <> "" Then
                Precio = row(ColumPrecio).ToString
            End If

            ' Cantidad is converted to Integer implicitly, so a null or non-numeric value fails at
            ' this call.
            ImprimirCodigo(row("Cantidad"), CodigoBarra, Producto, Precio, IDConfiguracion, "TODOS")

        Next

    End Sub

    Private Function ArmarCadena(ByVal Tipo As String, ByVal Valor As String, ByVal Columna As Integer) As String

        Dim Procedimiento As String = ""
        Dim Token As String = """"

        If dtDetalle Is Nothing Then
            Return ""
        Else

            ' Only rows whose CBIDTipo equals Tipo are used, in the order Select returns them;
            ' when none match, the result is an empty string.
            Dim F As DataRow() = dtDetalle.Select("CBIDTipo='" & Tipo & "'")
            Dim I As Integer

            For I = 0 To F.Length - 1

                Dim fila As DataRow = F(I)

                If Procedimiento = "" Then

                    If Columna > 0 Then
                        ' The addition happens before the concatenation, so Codigo "A" with Valor
                        ' 10 and Columna 5 gives "A15".
                        Procedimiento = fila("Codigo").ToString & CInt(fila("Valor")) + Columna
                    Else
                        Procedimiento = fila("Codigo").ToString & CInt(fila("Valor"))
                    End If


                Else
                    ' After the first row, a Valor of [DATA] in any letter case inserts the Valor
                    ' argument in double quotes; any other value must convert to Integer.
                    If fila("Valor").ToString.ToUpper = "[DATA]" Then
                        Procedimiento = Procedimiento & "," & Token & Valor & Token
                    Else
                        Procedimiento = Procedimiento & "," & CInt(fila("Valor"))
                    End If

                End If

            Next

        End If

        Return Procedimiento

    End Function

End Class
