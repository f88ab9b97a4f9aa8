' Command-line tool that prints one transaction's document with Crystal Reports. Main copies its
' arguments into the module properties: connection string, entity and transaction ids, report
' name, printer and an optional dialog flag. It then calls Autoimpresor, which loads header and
' detail rows from two views into one DataSet. LoadReport fetches the newest stored template
' through ExecuteScalar and writes it to a .rpt file, and the report prints either through a print
' dialog or straight to the named printer. Every method reads the shared properties, so Main must
' set them before Autoimpresor runs.
Imports System.IO
Imports System.Windows.Forms

Module Module1
    Public Property CadenaConexion As String
    Public Property IDEntidad As Int32
    Public Property IDTransaccion As Int32
    Public Property Impresora As String
    Public Property CarpetaReporte As String
    Public Property FormatoRPT As String
    Public Property CuadroDialogo As String


    Sub Autoimpresor()
        Dim SQLConexion As New SqlClient.SqlConnection(CadenaConexion)
        Dim DataSet As New DataSet
        Dim SQLAdaptador As New SqlClient.SqlDataAdapter("Select * From VAutoImpresor Where IDEntidad=" & IDEntidad & " And IDTransaccion=" & IDTransaccion, SQLConexion)
        Dim SQLAdaptadorDetalle As New SqlClient.SqlDataAdapter("Select * From VAutoImpresorDetalle Where IDEntidad=" & IDEntidad & " And IDTransaccion=" & IDTransaccion, SQLConexion)
        Try
            ' Both tables are created under the view names before Fill, so each adapter fills its
            ' own named table and the report is bound to the whole DataSet.
            DataSet.Tables.Add("VAutoImpresor")
            DataSet.Tables.Add("VAutoImpresorDetalle")
            SQLConexion.Open()
            SQLAdaptador.Fill(DataSet.Tables("VAutoImpresor"))
            SQLAdaptadorDetalle.Fill(DataSet.Tables("VAutoImpresorDetalle"))
            SQLConexion.Close()
            ' Without a header row there is nothing to print, so the method returns to Main, which
            ' then finishes.
            If DataSet.Tables("VAutoImpresor").Rows.Count = 0 Then
                Exit Sub
            End If

            Dim Rp As New CrystalDecisions.CrystalReports.Engine.ReportClass

            ' FileName is the path LoadReport just wrote, or an empty string when it found no
            ' stored template.
            Rp.FileName = LoadReport(FormatoRPT)

            Rp.SetDataSource(DataSet)
            ' Only "1" shows the dialog, and cancelling it prints nothing. Main turns a missing or
            ' empty flag into "0", so any other value prints directly.
            If CuadroDialogo = "1" Then
                Dim MyPrintDialog As New PrintDialog
                MyPrintDialog.AllowSomePages = True
                MyPrintDialog.AllowSelection = False
                MyPrintDialog.UseEXDialog = True
                Dim MyPrinterSettings As New System.Drawing.Printing.PrinterSettings
                MyPrintDialog.PrinterSettings = MyPrinterSettings
                If MyPrintDialog.ShowDialog = DialogResult.OK Then
                    Rp.PrintOptions.PrinterName = MyPrintDialog.PrinterSettings.PrinterName
                    Dim MyPageSettings As New System.Drawing.Printing.PageSettings
                    MyPageSettings.PrinterSettings = MyPrintDialog.PrinterSettings
                    MyPageSettings.Landscape = False
                    Rp.PrintToPrinter(MyPrintDialog.PrinterSettings, MyPageSettings, False)
                End If
            Else
                Rp.PrintOptions.PrinterName = Impresora

                Dim MyPrinterSettings As New System.Drawing.Printing.PrinterSettings
                MyPrinterSettings.PrinterName = Impresora
                MyPrinterSettings.Copies = 1
                ' SomePages with FromPage and ToPage both 1 limits direct printing to the first
                ' page, one copy.
                MyPrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages
                MyPrinterSettings.FromPage = 1
                MyPrinterSettings.ToPage = 1

                Dim MyPageSettings As New System.Drawing.Printing.PageSettings
                MyPageSettings.Landscape = False

                Rp.PrintToPrinter(MyPrinterSettings, MyPageSettings, False)

            End If

            SQLAdaptador.Dispose()
            SQLAdaptadorDetalle.Dispose()
        Catch ex As Exception
            ' Any failure while loading data, fetching the template or printing ends up here as a
            ' message box.
            MsgBox("Mensaje : " & ex.Message)
        End Try
        End
    End Sub

    Public Function LoadReport(Name As String) As String
        Dim tmp_Ruta As String = ""

        Try
            Dim data As Byte() = Nothing

            ' Doubling quotes keeps Name inside the SQL literal, so O'Brien becomes 'O''Brien'.
            ' TOP(1) with Fecha descending picks the latest upload for that description.
            data = ExecuteScalar("Select TOP(1) Archivo From Informe Where Descripcion = '" & Replace(Name, "'", "''") & "' Order By Fecha Desc")

            If data Is Nothing = False Then
                ' FileMode.Create overwrites an earlier copy. The path is plain concatenation, so
                ' CarpetaReporte "C:\Rep\" with Name "Factura" gives C:\Rep\Factura.rpt.
                Using filestream As FileStream = New FileStream(CarpetaReporte & Name & ".rpt", FileMode.Create)
                    filestream.Write(data, 0, data.Length)
                    filestream.Close()
                End Using

                tmp_Ruta = CarpetaReporte & Name & ".rpt"

            End If

            If data Is Nothing Then
                MsgBox("No se encontro el archivo RTP para descargar. Formato: " & Name, MsgBoxStyle.Critical, "Atencion")
            End If

            Return tmp_Ruta

        Catch ex As Exception
            ' Rethrowing keeps the original stack, and Autoimpresor's handler shows the message.
            Throw
        End Try
    End Function

    Public Function ExecuteScalar(Consulta As String)
        ' Este metodo nos retornara el primer valor
        ' de la primera columna de la consulta que le
        ' pasemos en el argumento
        Dim SQLComando As SqlClient.SqlCommand
        Dim SQLConexion As SqlClient.SqlConnection
        Dim Valor As Object = Nothing

        ' A new connection is built on every call, so IniEstado is Closed and the Finally block
        ' always closes it.
        SQLConexion = New SqlClient.SqlConnection(CadenaConexion)

        'Armamos el objeto de comando con la consulta
        'y la conexion
        SQLComando = New SqlClient.SqlCommand(Consulta, SQLConexion)

        ' Conservamos el estado original de nuestra conexion, si la
        ' encontramos cerrada, la tenemos que cerrar al terminar
        ' el proceso. Si por el contrario ya estaba abierta, la
        ' dejamos asi.
        Dim IniEstado As System.Data.ConnectionState
        IniEstado = SQLConexion.State

        Try
            ' La abrimos para poder utilizarla
            If SQLConexion.State = ConnectionState.Closed Then
                SQLConexion.Open()
            End If

            ' Ejecuta la consulta SQL
            Valor = SQLComando.ExecuteScalar()
            Return Valor

        Catch ex As Exception
        Finally
            If IniEstado = ConnectionState.Closed Then
                SQLConexion.Close()
            End If
        End Try

        Return Valor
    End Function

    Sub Main(ByVal args As String())
        ' With fewer than five arguments nothing is printed. CInt runs outside any Try, so a
        ' non-numeric id ends the program with an exception.
        If args.Length >= 5 Then
            CadenaConexion = args(0)
            IDEntidad = CInt(args(1))
            IDTransaccion = CInt(args(2))
            FormatoRPT = args(3)
            Impresora = args(4)
            ' The sixth argument is optional.
            CuadroDialogo = If(args.Length > 5, args(5), "")
            If CuadroDialogo = "" Then
                CuadroDialogo = "0"
            End If
            Autoimpresor()
        Else
            Console.WriteLine("No se recibieron argumentos.")
        End If
    End Sub

End Module
