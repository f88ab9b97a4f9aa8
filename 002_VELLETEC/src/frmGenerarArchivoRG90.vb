' Generates an RG90 record and file for a given year, month and purchase or sale type. The caller
' sets Compra or Venta, Año, Mes and dtDetalle before showing the form, and loading the form fills
' the header fields. The Generar button runs SpRG90 with the GENERAR operation. If that succeeds,
' the user picks a folder and dtDetalle is written there under the file name the procedure
' returns.
Imports DevExpress.XtraBars.Docking2010

Public Class frmGenerarArchivoRG90

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Public Property Compra As Boolean
    Public Property Venta As Boolean
    Public Property Año As Integer
    Public Property Mes As Integer
    Public Property dtDetalle As DataTable

    Sub Inicializar()

        ' The proposed number is the entity's highest Numero plus one, or 1 when it has none; with
        ' a maximum of 7 it shows 8.
        Dim vID As Integer = CSistema.ExecuteScalar("Select 'Numero'=IsNull((Select MAX(Numero)+1 From RG90 Where IDEntidad=" & vgIDEntidad & "), 1)", "", 10, True, True)
        txtID.Text = vID.ToString()
        txtAño.Text = Año
        txtMes.Text = Mes
        If Compra = True Then
            txtTipo.Text = "COMPRA"
        End If
        ' Checked last, so if both flags are true the type shows VENTA.
        If Venta = True Then
            txtTipo.Text = "VENTA"
        End If

    End Sub

    Sub Generar()

        Dim Consulta As String = "Exec SpRG90"

        'Parametros
        CSistema.ConcatenarParametro(Consulta, "@IDEntidad", vgIDEntidad, False)
        ' The number sent is the one Inicializar placed in txtID.
        CSistema.ConcatenarParametro(Consulta, "@Numero", txtID.EditValue.ToString(), False)
        CSistema.ConcatenarParametro(Consulta, "@Año", Año, False)
        CSistema.ConcatenarParametro(Consulta, "@Mes", Mes, False)
        CSistema.ConcatenarParametro(Consulta, "@Compra", Compra, False)
        CSistema.ConcatenarParametro(Consulta, "@Venta", Venta, False)
        CSistema.ConcatenarParametro(Consulta, "@Operacion", "GENERAR", False)


        'Ejecutar
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)

        ' A missing or empty result ends generation without any message.
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        ' Only the first returned row is read; Procesado decides between showing its Mensaje as an
        ' error or continuing.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje").ToString(), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            MessageBox.Show("Registro procesado! " + oRow("Observacion").ToString(), "RG90", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Dim directorioDestino As String = SeleccionarDirectorio()

            If Not String.IsNullOrEmpty(directorioDestino) Then

                ' Nombre del archivo TXT
                Dim nombreArchivo As String = oRow("Archivo").ToString()

                ' Ruta completa del archivo TXT
                Dim rutaArchivo As String = System.IO.Path.Combine(directorioDestino, nombreArchivo)

                ' The file's lines come from dtDetalle, not from the procedure's result; only the
                ' file name comes from the row.
                GuardarDataTableEnTxt(dtDetalle, rutaArchivo)

                ' The form closes only after the file is written; if the user cancels the folder
                ' choice, it stays open.
                Me.Close()

            Else
                MessageBox.Show("No se seleccionó un directorio.", "RG90", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    Public Sub GuardarDataTableEnTxt(dt As DataTable, rutaArchivo As String)
        ' Crear el archivo TXT y escribir los datos
        Using sw As New System.IO.StreamWriter(rutaArchivo)
            For Each row As DataRow In dt.Rows
                ' Concatenar los valores de las columnas de cada fila separados por tabulador
                Dim linea As String = String.Join(vbTab, row.ItemArray)
                sw.WriteLine(linea)
            Next
        End Using
    End Sub

    Public Function SeleccionarDirectorio() As String
        Using dialog As New FolderBrowserDialog()
            dialog.Description = "Selecciona el directorio donde guardar el archivo"
            dialog.ShowNewFolderButton = True

            If dialog.ShowDialog() = DialogResult.OK Then
                Return dialog.SelectedPath
            End If
        End Using

        ' An empty string tells Generar that no folder was chosen.
        Return String.Empty ' Si el usuario cancela o cierra el diálogo
    End Function

    Sub Cerrar()

        Me.Close()

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As ButtonEventArgs) Handles btnBotones.ButtonClick

        Dim ctrl As DevExpress.XtraEditors.ButtonPanel.IBaseButton = e.Button

        Dim name As String = ctrl.Properties.Caption

        ' Actions are picked by button caption, so renaming a caption stops its action from
        ' running.
        Select Case name
            Case "Generar"
                Generar()
            Case "Cerrar"
                Me.Close()
        End Select

    End Sub

    Private Sub frmGenerarArchivoRG90_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
End Class
