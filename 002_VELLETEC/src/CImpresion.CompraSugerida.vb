' Produces output for a suggested purchase, known here as a restock. It resolves field values for
' templated printing, pulls the newest stored report file out of the database, draws a restock
' receipt straight onto a print page, and hands a transaction to the external VELLETECTools.exe
' printer. The print handler reads each row of dtDetalle, and EstablecerValor reads dtCabecera and
' dtDetalle, so both tables must be filled before printing starts.
Imports System.Drawing.Printing
Imports System.IO
Imports System.IO.Ports

Partial Public Class CImpresion

    ''' <summary>
    ''' In test mode the row's own Valor is used, falling back to its Campo name. Otherwise
    ''' NombreCampo names a column in the first header row or in detail row Indice. A numeric field
    ''' that isn't numeric is returned at once, so it is never truncated. A fixed-width field is cut
    ''' to Largo characters: with Largo 5, "ABCDEFG" becomes "ABCDE".
    ''' </summary>
    Private Function EstablecerValor(CampoRow As DataRow, Detalle As Boolean, Optional Indice As Integer = 0) As String
        Dim valor As String = "xxxx"
        If Me.Test Then
            valor = CampoRow("Valor").ToString
            If valor = "" Then valor = CampoRow("Campo").ToString

        Else
            If Detalle = False Then
                valor = dtCabecera.Rows(0).Item(CampoRow("NombreCampo").ToString).ToString
            Else
                valor = dtDetalle.Rows(Indice).Item(CampoRow("NombreCampo").ToString).ToString
            End If
        End If

        If CampoRow("Numerico") = True Then
            If Not IsNumeric(valor) Then Return valor
            valor = CSistema.FormatoNumero(valor, False, 2)
        End If

        If CampoRow("Largo") > 0 Then
            If CampoRow("PuedeCrecer") = False Then
                If valor.Length >= CampoRow("Largo") Then
                    valor = valor.Substring(0, CInt(CampoRow("Largo")))
                End If
            End If
        End If


        Debug.Print("[Campo, valor:] " & CampoRow("Campo") & ", " & valor)

        Return valor
    End Function

    ''' <summary>
    ''' Returns the path of the written .rpt file, or an empty string when the Informe table has no
    ''' row for that name.
    ''' </summary>
    Function LoadReport(Name As String) As String

        Dim FilePath As String = ""

        Try

            Dim Data As Byte() = Nothing

            ' Doubling single quotes keeps the name inside the SQL literal, and a Nothing name is
            ' treated as empty. Sorting by version descending picks the newest stored copy.
            Data = CSistema.ExecuteScalar("SELECT TOP 1 archivo FROM Informe WHERE nombre = '" & If(Name, "").Replace("'", "''") & "' ORDER BY version DESC", "", 500, True, True)

            If Not Data Is Nothing Then
                ' FileMode.Create overwrites any earlier copy of the same report in the report
                ' folder.
                Using FileStream As New FileStream(VGCarpetaReporte & Name & ".rpt", FileMode.Create)
                    FileStream.Write(Data, 0, Data.Length)
                    FileStream.Close()
                End Using
                FilePath = VGCarpetaReporte & Name & ".rpt"
            End If

        Catch ex As Exception
            Throw

        End Try

        Return FilePath
    End Function

    ''' <summary>
    ''' Draws the whole receipt on one page, because HasMorePages is never set. Text drawn directly
    ''' advances the pixel cursor RowLinea. The ImprimirTexto3NSTAR80 and ImprimirImporte3NSTAR80
    ''' helpers are instead given the line index Linea with 17 as their last argument.
    ''' </summary>
    Private Sub printDocumentCompraSugerida_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles printDocumentCompraSugerida.PrintPage
        Dim FontConsolas10Regular As New Font("Consolas", 10, FontStyle.Regular)
        Dim FontConsolas7Regular As New Font("Consolas", 7, FontStyle.Regular)
        Dim FontConsolas10Bold As New Font("Consolas", 10, FontStyle.Bold)
        Dim FontBrush As New SolidBrush(Color.Black)
        Dim CaracterPorLinea As Integer = 37
        Dim RowLinea As Integer = 0

        Dim Fecha As String
        Dim Hora As String
        Dim Usuario As String

        Dim Linea As Integer
        Dim Importe As Decimal
        Dim CantidadTotal As Integer
        Dim ProductoTotal As Integer

        Dim CantidadMontaje As String
        Dim MedidaFormateada As String
        Dim CodigoBarra As String
        Dim ProductoAux As String

        RowLinea = 0

        ProductoTotal = 0

        CaracterPorLinea = 37


        Dim Empresa As String = MVariablesGlobales.vgLicenciaOtorgadoNombreFantasia


        '------------CABECERA de DATOS --------------
        Fecha = Now.ToShortDateString
        Hora = Now.ToShortTimeString
        Usuario = vgUsuario


        e.Graphics.DrawString(Empresa, FontConsolas10Bold, FontBrush, 5, RowLinea)
        RowLinea += 20

        e.Graphics.DrawString("REPOSICION", FontConsolas10Regular, FontBrush, 0, RowLinea)
        RowLinea += 20

        e.Graphics.DrawString("FECHA: " & Fecha & " HORA: " & Hora, FontConsolas7Regular, FontBrush, 0, RowLinea)
        RowLinea += 20

        e.Graphics.DrawString("USUARIO: " & Usuario, FontConsolas7Regular, FontBrush, 0, RowLinea)
        RowLinea += 20

        e.Graphics.DrawString(New String("-"c, CaracterPorLinea), FontConsolas10Regular, FontBrush, 0, RowLinea)
        RowLinea += 20

        e.Graphics.DrawString("CANT.", FontConsolas7Regular, FontBrush, 0, RowLinea)
        e.Graphics.DrawString("COD.", FontConsolas7Regular, FontBrush, 38, RowLinea)
        e.Graphics.DrawString("DESC.", FontConsolas7Regular, FontBrush, 80, RowLinea)
        e.Graphics.DrawString("COSTO UNI.", FontConsolas7Regular, FontBrush, 230, RowLinea)
        RowLinea += 20

        e.Graphics.DrawString(New String("-"c, CaracterPorLinea), FontConsolas10Regular, FontBrush, 0, RowLinea)
        RowLinea += 20


        CantidadTotal = 0
        ProductoTotal = 0

        RowLinea += 20
        ' Seven header lines at 20 each plus one blank step leave RowLinea at 160, so Linea starts
        ' at 8.
        Linea = RowLinea / 20

        Dim FontSizeDetalle As Integer = 7

        For Each vDetalle As DataRow In dtDetalle.Rows

            CantidadMontaje = CInt(vDetalle("Sugerido")).ToString("N0")
            CodigoBarra = vDetalle("CodigoBarra").ToString

            ' Only the last six digits are kept, with a star marking the cut: "7891234567890"
            ' prints as "*567890".
            If CodigoBarra.Length > 6 Then CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 6)

            ProductoAux = vDetalle("Producto").ToString
            ' Long descriptions become 27 characters plus a hyphen, 28 in all.
            If ProductoAux.Length > 27 Then ProductoAux = ProductoAux.Substring(0, 27) & "-"
            Dim CostoUnitario As Double = CDbl(vDetalle("Costo Uni."))
            MedidaFormateada = CostoUnitario.ToString("N0")


            ImprimirImporte3NSTAR80(e, CantidadMontaje, Linea, 20, False, "Arial", FontSizeDetalle, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, CodigoBarra, Linea, 25, False, "Arial", FontSizeDetalle, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, ProductoAux, Linea, 70, False, "Arial", FontSizeDetalle, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, MedidaFormateada, Linea, 290, False, "Arial", FontSizeDetalle, FontStyle.Regular, 17)

            ' Each detail row steps RowLinea by 17, so later DrawString calls stay in step with
            ' the helper-drawn lines.
            RowLinea += 17
            Linea += 1

            CantidadTotal += CInt(vDetalle("Sugerido"))
            ProductoTotal += 1


        Next


        e.Graphics.DrawString(New String("-"c, CaracterPorLinea), FontConsolas10Regular, FontBrush, 0, RowLinea)
        RowLinea += 20


        Linea = RowLinea / 17

        ' The grand total is recomputed from the table as Sugerido times Costo Uni., with both
        ' columns read as Decimal, and not accumulated in the loop.
        Importe = (From d In dtDetalle Select d.Field(Of Decimal)("Sugerido") * d.Field(Of Decimal)("Costo Uni.")).Sum()

        e.Graphics.DrawString("TOTAL: ", FontConsolas10Bold, FontBrush, 0, RowLinea)
        ImprimirImporte3NSTAR80(e, Importe.ToString("N0"), Linea, 290, False, "Arial", 8, FontStyle.Bold, 17)
        RowLinea += 20
        Linea += 1


        e.Graphics.DrawString("TOTAL ARTÍCULOS DIF: ", FontConsolas7Regular, FontBrush, 0, RowLinea)
        ' ProductoTotal counts detail rows, so a product listed twice counts twice.
        ImprimirImporte3NSTAR80(e, ProductoTotal.ToString, Linea, 290, False, "Arial", 8, FontStyle.Bold, 17)
        RowLinea += 20
        Linea += 1

        e.Graphics.DrawString("TOTAL CANTIDAD: ", FontConsolas7Regular, FontBrush, 0, RowLinea)
        ImprimirImporte3NSTAR80(e, CantidadTotal.ToString("N0"), Linea, 290, False, "Arial", 8, FontStyle.Bold, 17)
        RowLinea += 20
        Linea += 1

        e.Graphics.DrawString(New String("="c, CaracterPorLinea), FontConsolas10Regular, FontBrush, 0, RowLinea)
        RowLinea += 20

        FontConsolas10Regular.Dispose()
        FontConsolas7Regular.Dispose()
        FontConsolas10Bold.Dispose()
        FontBrush.Dispose()


    End Sub

    ''' <summary>
    ''' A trailing or embedded ".rpt" is removed so the tool receives the bare format name.
    ''' </summary>
    Public Sub Autoimpresor(IDTransaccion As Integer, FormatoRPT As String)

        If FormatoRPT.Contains(".rpt") = True Then
            FormatoRPT = FormatoRPT.Replace(".rpt", "")
        End If


        Dim Parametros As String = ""

        'Conexion
        Parametros = Parametros & """Data Source=" & vgNombreServidor & ";Initial Catalog=" & vgNombreBaseDatos & ";" & My.Settings.AutoImpresorLogin & ";Connection Timeout=10"""
        Parametros = Parametros & " """ & vgIDEntidad & """"

        'IDTransaccion
        Parametros = Parametros & " """ & IDTransaccion & """"

        'Formato RPT
        Parametros = Parametros & " """ & FormatoRPT.Replace("""", "") & """"

        Parametros = Parametros & " """ & SeleccionarImpresoraAutoImpresor() & """"

        ' The flag "1" or "0" tells the tool whether a print dialog is wanted.
        If MVariablesGlobales.vgCuadroDialogoAlImprimir Then
            Parametros = Parametros & " ""1"""
        Else
            Parametros = Parametros & " ""0"""
        End If

        Dim FileName As String = System.IO.Path.Combine(VGCarpetaAplicacion, "VELLETECTools.exe") & " " & Parametros

        If MVariablesGlobales.vgCuadroDialogoAlImprimir Then


            ' While the dialog runs, every open form is minimized. Shell is called with Wait True,
            ' which blocks until the tool exits, and the forms are then maximized.
            For Each vForm As Form In Application.OpenForms
                vForm.WindowState = FormWindowState.Minimized
            Next

            Shell(FileName, AppWinStyle.NormalFocus, True)

            For Each vForm As Form In Application.OpenForms
                vForm.WindowState = FormWindowState.Maximized
            Next

        Else
            ' Without a dialog the tool runs without waiting, so this method returns before
            ' printing finishes.
            Shell(FileName, AppWinStyle.NormalFocus, False)

        End If
    End Sub

End Class
