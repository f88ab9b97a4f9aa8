' Edits one barcode label setup: a description, a target printer, four label texts, counts of
' letters per line and of columns, and an active flag. When the form loads, edit mode reads one
' row from the view named "V" plus vTabla. New mode clears the fields and proposes the next ID.
' The installed printers are then listed. Saving by F9 or the Guardar button checks the fields,
' then sends every value to SpCodigoBarra with INS or UPD, chosen by vNuevo. The row it returns
' decides the message shown, so vNuevo, vTabla and IDCodigoBarra must be set before the form
' loads.
Imports DevExpress.XtraEditors

Public Class frmCodigoBarras

    Dim CSistema As New CSistema
    Dim CCodigoBarra As New CCodigoBarra
    Dim dt As DataTable

#Region "PROPIEDADES"

    ''' <summary>
    ''' Record loaded when vNuevo is False; a value of 0 leaves the form empty.
    ''' </summary>
    Public Property IDCodigoBarra As Integer

    ''' <summary>
    ''' Suffix joined to "V" to name the view read by ObtenerInformacion and Nuevo, so "CodigoBarra"
    ''' gives "VCodigoBarra".
    ''' </summary>
    Public Property vTabla As String
    ''' <summary>
    ''' True makes saves use INS and shows a proposed new ID; False loads IDCodigoBarra and saves
    ''' with UPD.
    ''' </summary>
    Public Property vNuevo As Boolean

#End Region

#Region "METODOS"

    ''' <summary>
    ''' The record loads before the printer list is rebuilt, and DesplegarImpresoras clears the
    ''' combo's items each time it runs.
    ''' </summary>
    Sub Inicializar()
        ObtenerInformacion()
        DesplegarImpresoras()
    End Sub

    Sub ObtenerInformacion()

        If vNuevo = False Then

            If IDCodigoBarra = 0 Then
                Exit Sub
            End If

            ' Also filtered by vgIDEntidad, so only a record of the current entity can load; a
            ' null or empty result leaves the controls unchanged.
            Dim Tabla As DataTable = CSistema.ExecuteToDataTable("Select Top(1) * From V" & vTabla & " Where IDEntidad=" & vgIDEntidad & " And IDCodigoBarra=" & IDCodigoBarra & "", "", 30, True, True, True)

            If Tabla Is Nothing Then
                Exit Sub
            End If

            If Tabla.Rows.Count = 0 Then
                Exit Sub
            End If

            Dim oRow As DataRow = Tabla.Rows(0)

            txtID.EditValue = oRow("IDCodigoBarra").ToString
            cbxImpresora.EditValue = oRow("Impresora")
            txtDescripcion.EditValue = oRow("Descripcion").ToString
            medEtiqueta1.EditValue = oRow("Etiqueta1").ToString
            medEtiqueta2.EditValue = oRow("Etiqueta2").ToString
            medEtiqueta3.EditValue = oRow("Etiqueta3").ToString
            medEtiqueta4.EditValue = oRow("Etiqueta4").ToString
            tsActivo.EditValue = oRow("Activo")

            ' The count is reset to 0 first, so a null or non-numeric column leaves 0 rather than
            ' the value from an earlier load.
            speCantidadLetrasPorLineas.EditValue = 0
            If IsNumeric(oRow("CantidadLetras")) = True Then
                speCantidadLetrasPorLineas.EditValue = oRow("CantidadLetras")
            End If


            speCantidadColumnas.EditValue = 0
            If IsNumeric(oRow("CantidadColumnas")) = True Then
                speCantidadColumnas.EditValue = oRow("CantidadColumnas")
            End If

        Else

            Limpiar()
            Nuevo()

        End If

    End Sub

    Sub DesplegarImpresoras()

        ' Clearing first keeps repeated calls from listing a printer twice.
        cbxImpresora.Properties.Items.Clear()

        Dim nom_impresora As String
        For Each nom_impresora In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cbxImpresora.Properties.Items.Add(nom_impresora)
        Next

    End Sub

    Function ValidarProceso(ByVal Operacion As CSistema.NUMOperacionesABM) As Boolean

        Dim Valido As Boolean = False

        ' Inserts reject a printer name made only of spaces, while updates below reject only empty
        ' text.
        If Operacion = CSistema.NUMOperacionesABM.INS Then
            If txtDescripcion.Text = "" Then
                XtraMessageBox.Show("La descripcion no es correcta!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return Valido
            End If

            If cbxImpresora.Text.Trim.Length = 0 Then
                XtraMessageBox.Show("Seleccione correctamente la impresora!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return Valido
            End If


        End If

        If Operacion = CSistema.NUMOperacionesABM.UPD Then
            If txtDescripcion.Text = "" Then
                XtraMessageBox.Show("La descripcion no es correcta!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return Valido
            End If

            If cbxImpresora.Text = "" Then
                XtraMessageBox.Show("Seleccione correctamente la impresora!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return Valido
            End If


        End If


        Return True

    End Function

    Sub Guardar(ByVal Operacion As CSistema.NUMOperacionesABM)

        If ValidarProceso(Operacion) = False Then
            Exit Sub
        End If

        Dim sql As String = "Exec SpCodigoBarra "

        sql = sql & " @IDEntidad=" & vgIDEntidad & ","

        ' CInt needs txtID to hold a number, which Nuevo or ObtenerInformacion supplies.
        sql = sql & " @IDCodigoBarra=" & CInt(txtID.Text) & ","
        ' Single quotes are doubled so the text stays inside its SQL literal, so O'Brien is sent
        ' as 'O''Brien'.
        sql = sql & " @Descripcion='" & txtDescripcion.Text.Replace("'", "''") & "',"
        sql = sql & " @Impresora='" & cbxImpresora.Text.Replace("'", "''") & "',"

        sql = sql & " @Etiqueta1='" & medEtiqueta1.Text.Replace("'", "''") & "',"
        sql = sql & " @Etiqueta2='" & medEtiqueta2.Text.Replace("'", "''") & "',"
        sql = sql & " @Etiqueta3='" & medEtiqueta3.Text.Replace("'", "''") & "',"
        sql = sql & " @Etiqueta4='" & medEtiqueta4.Text.Replace("'", "''") & "',"

        sql = sql & " @CantidadLetras='" & speCantidadLetrasPorLineas.EditValue.ToString & "',"
        sql = sql & " @CantidadColumnas='" & speCantidadColumnas.EditValue.ToString & "',"

        ' IsOn.ToString sends the text "True" or "False".
        sql = sql & " @Activo='" & tsActivo.IsOn.ToString & "',"

        ' The enum member name is sent, such as "INS" or "UPD".
        sql = sql & " @Operacion='" & Operacion.ToString & "'"

        'Ejecutamos
        Dim oRes As DataTable = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)


        If oRes Is Nothing Then
            Exit Sub
        End If

        If oRes.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = oRes.Rows(0)

        ' The procedure's first row must carry Procesado and Mensaje. On failure in edit mode the
        ' fields are reloaded from the database, which discards the user's unsaved edits.
        If CBool(oRow("Procesado")) = True Then

            FGMensajeGuardado(oRow("Mensaje"), "Actualizado")

        Else

            If CBool(oRow("Procesado")) = False Then

                XtraMessageBox.Show(oRow("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)

                If vNuevo = False Then
                    ObtenerInformacion()
                End If


            Else


            End If


        End If

    End Sub
    Sub Nuevo()
        Limpiar()


        ' Proposes the highest existing ID plus one, or 1 when the view is empty, so with IDs 3
        ' and 7 it shows 8.
        txtID.EditValue = CSistema.ExecuteScalar("Select IsNull(Max(IDCodigoBarra)+1, 1) From V" & vTabla & " ", "", 10, True, True)
        txtDescripcion.SelectAll()
        txtDescripcion.Focus()

    End Sub
    Public Sub Limpiar()

        txtDescripcion.EditValue = ""
        txtID.EditValue = ""
        ' New records start as active.
        tsActivo.IsOn = True

    End Sub
    Sub Imprimir()

        ' Printing needs a numeric ID in txtID.
        If IsNumeric(txtID.Text) = False Then
            Exit Sub
        End If

        ' Only the ID comes from the form; every other argument is passed as a fixed value.
        CCodigoBarra.ImprimirCodigo(1, "12345678", "Sistema para Inventario de Activo Fijo", "10.000", CInt(txtID.EditValue), "TODOS")

    End Sub
    ''' <summary>
    ''' F9 saves in the mode set by vNuevo, and both F10 and Escape close the form without saving.
    ''' </summary>
    Sub TeclaFuncion(e As KeyEventArgs)

        If e.KeyCode = Keys.F9 Then
            If vNuevo = True Then
                Guardar(CSistema.NUMOperacionesABM.INS)
            Else
                Guardar(CSistema.NUMOperacionesABM.UPD)
            End If
        End If

        If e.KeyCode = Keys.F10 Then
            Me.Close()
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub
#End Region

#Region "EVENTOS"

    Private Sub frmCodigoBarras_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        TeclaFuncion(e)

    End Sub

    Private Sub frmCodigoBarras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The button's Tag picks the action; a tag other than Guardar or Cancelar does nothing.
        Dim ID As String = e.Button.Properties.Tag.ToString

        If ID = "Guardar" Then
            If vNuevo = True Then
                Guardar(CSistema.NUMOperacionesABM.INS)
            Else
                Guardar(CSistema.NUMOperacionesABM.UPD)
            End If
        Else
            If ID = "Cancelar" Then
                Me.Close()
            Else

            End If
        End If


    End Sub
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

#End Region

End Class
