' Loads every picture row of the current entity in one query and decodes each with Bytes2Image.
' Each picture larger than the typed size in either dimension goes through frmProducto.ResizeImage
' and is saved with SpProductoImagen. lblEstado shows the running count, and the final count
' appears in a message. Rows with a null or undecodable picture, or one that already fits, are
' skipped but still counted in the total.
Imports System.Data.SqlClient

''' <summary>
''' Shrinks the product pictures kept in the database (ProductoImagen) to at most Ancho x Alto,
''' keeping their proportions when asked, and saves them back through SpProductoImagen as
''' frmProducto does. Pictures already within the size are left as they are.
''' </summary>
Public Class xucRedimensionarImagen

    Dim CSistema As New CSistema

    Sub Procesar()

        Dim Ancho As Integer = CInt(txtAncho.EditValue)
        Dim Alto As Integer = CInt(txtAlto.EditValue)

        ' Zero or negative sizes are rejected before any query runs.
        If Ancho <= 0 Or Alto <= 0 Then
            MessageBox.Show("Ingrese correctamente el ancho y el alto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim param(-1) As SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select IDProducto, Imagen From ProductoImagen Where IDEntidad=@IDEntidad", param)

        If dt Is Nothing Then
            Exit Sub
        End If

        Dim Procesados As Integer = 0

        For Each oRow As DataRow In dt.Rows

            If IsDBNull(oRow("Imagen")) Then
                Continue For
            End If

            Dim Imagen As Image = CSistema.Bytes2Image(oRow("Imagen"))

            ' Both sides must fit for a picture to be skipped. With a limit of 800 x 800, a 1200 x
            ' 600 picture is resized and a 600 x 800 one is left alone.
            If Imagen Is Nothing OrElse (Imagen.Width <= Ancho And Imagen.Height <= Alto) Then
                Continue For
            End If

            Dim Nueva As Image = frmProducto.ResizeImage(Imagen, New Size(Ancho, Alto), chkMantenerProporcion.Checked)

            Dim paramImagen(-1) As SqlParameter
            CSistema.SetSQLParameter(paramImagen, "@IDProducto", oRow("IDProducto").ToString, ParameterDirection.Input)
            CSistema.SetSQLParameter(paramImagen, "@Imagen", CSistema.Image2Bytes(Nueva), ParameterDirection.Input, , SqlDbType.Image)
            CSistema.SetSQLParameter(paramImagen, "@Mensaje", "", ParameterDirection.Output, 200)
            CSistema.SetSQLParameter(paramImagen, "@Procesado", "", ParameterDirection.Output, 10)

            ' Only a save that returns True is counted. A failed save does not stop the loop.
            If CSistema.ExecuteStoreProcedure(paramImagen, "SpProductoImagen", False, True, "", "", False, "") = True Then
                Procesados = Procesados + 1
            End If

            ' The denominator is every row read, including the skipped ones. So ten rows with
            ' three oversized pictures end at "3 de 10".
            lblEstado.Text = "Procesadas: " & Procesados & " de " & dt.Rows.Count
            ' DoEvents lets the label repaint while the loop is still running on the UI thread.
            Application.DoEvents()

        Next

        lblEstado.Text = "Imagenes redimensionadas: " & Procesados & " de " & dt.Rows.Count
        MessageBox.Show(lblEstado.Text, "Redimensionar Imagen", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        Procesar()
    End Sub

End Class
