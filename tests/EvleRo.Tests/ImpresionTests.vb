''' <summary>
''' La impresion del ticket en la impresora que se elige en frmSeleccionarImpresora (la cola PDF de
''' CUPS: cada impresion queda como un PDF en ~/PDF), en los formatos de 58 y 80 mm.
''' </summary>
Public Class ImpresionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own copy of the data
    ''' folder, a fresh INI and an empty message list.
    ''' </summary>
    Public Sub New()
        Preparar()
    End Sub

    ''' <summary>
    ''' The forms are closed before the folder they read from is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        Directory.Delete(Carpeta, True)
    End Sub

    Private Shared Sub Elegir(ByVal Formato As String)
        ' Entorno's timer hands this answer, once only, to the next modal form, which is
        ' frmSeleccionarImpresora. If several rows are named PDF, the last one gets the focus.
        Responder = Sub(f)
                        Dim frm = CType(f, frmSeleccionarImpresora)
                        For i As Integer = 0 To frm.dgv.RowCount - 1
                            If frm.dgv.GetRowCellValue(i, "Nombre") = "PDF" Then frm.dgv.FocusedRowHandle = i
                        Next
                        frm.rdbFormato.EditValue = Formato
                        frm.btnSeleccionar.PerformClick()
                    End Sub
    End Sub

    ''' <summary>Waits for the PDF printed after Desde whose text holds Texto (a format's own header), and returns its text.</summary>
    Private Shared Function Impreso(ByVal Desde As Date, ByVal Texto As String) As String
        ' This local Carpeta hides the module's data folder; it is the CUPS output folder.
        Dim Carpeta As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Sixty tries at 500 ms give the printer about 30 seconds. On timeout the result is "", so
        ' the assertions fail instead of hanging.
        For Intento As Integer = 1 To 60
            Application.DoEvents()
            Threading.Thread.Sleep(500)
            If Not Directory.Exists(Carpeta) Then Continue For
            ' Only PDFs written since Desde are read; pdftotext sends their text to standard
            ' output through "-".
            For Each Archivo In New DirectoryInfo(Carpeta).GetFiles("*.pdf").Where(Function(a) a.LastWriteTime >= Desde)
                Dim Proceso = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Archivo.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim Salida As String = Proceso.StandardOutput.ReadToEnd
                Proceso.WaitForExit()
                If Salida.Contains(Texto) Then Return Salida
            Next
        Next
        Return ""
    End Function

    <Fact>
    Public Sub ImprimeElTicketEn58Y80mmEnLaImpresoraElegida()
        Dim frm = Abrir()
        frm.txtCodigo.EditValue = "+7840001000042"
        Tecla(frm.txtCodigo, Keys.Enter)
        frm.txtPrecioUnitario.EditValue = 1234
        frm.btnAgregarProducto.PerformClick()
        ' The expected total uses the current culture's group separator, for example "1,234".
        Dim Total As String = Format(1234D, "###,###,###")

        Elegir("58")
        ' Going back one second keeps a PDF stamped in the same second as the click.
        Dim Desde As Date = Date.Now.AddSeconds(-1)
        frm.btnImprimir.PerformClick()
        Dim Texto As String = Impreso(Desde, "COD. BAR.")
        Assert.Contains("TICKET NRO: 000002", Texto)
        Assert.Matches("TOTAL:\s+" & Text.RegularExpressions.Regex.Escape(Total), Texto)

        Elegir("80")
        ' The answer is set before btnConfiguracionImpresion opens the dialog. The second print
        ' then uses the 80 mm format.
        frm.btnConfiguracionImpresion.PerformClick()
        Desde = Date.Now.AddSeconds(-1)
        frm.btnImprimir.PerformClick()
        Texto = Impreso(Desde, "Desc.")
        Assert.Contains("7840001000042", Texto)
        Assert.Matches("TOTAL:\s+" & Text.RegularExpressions.Regex.Escape(Total), Texto)
        Assert.Empty(Mensajes)
    End Sub

End Class
