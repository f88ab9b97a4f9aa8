' Edits a stored print layout: the fields placed on the document chosen in cbxDocumento, each
' field's font and format settings, and the document's paper setup. Each save builds an "Exec
' Sp..." command with CSistema.ConcatenarParametro, runs it with CSistema.ExecuteToDataTable, and
' treats the first returned row's Procesado and Mensaje columns as the outcome. The font and
' format controls act as one shared editing buffer: SeleccionCampo fills them from a dtDetalle
' row, ModificarCampo sends them to the server, and ActualizarDetalle copies them back into
' dtDetalle. After a change, the code calls CargarDocumento, or CargarInformacion once a whole
' document has been deleted.
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmImpresion
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Opens the field picker for the selected document and then reloads its fields. The (0) index
    ''' below needs dtFormularioImpresion to hold a row whose IDFormularioImpresion matches the
    ''' selection.
    ''' </summary>
    Sub AgregarCampo(ByRef dgv As GridView, Detalle As Boolean)

        If cbxDocumento.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un Formulario de Impresion para continuar", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim frm As New frmImpresionAgregarCampo

        ' Detalle picks the column that gives the picker its source: VistaDetalle when True, Vista
        ' when False.
        If Detalle = True Then
            frm.Vista = dtFormularioImpresion.Select("IDFormularioImpresion=" & cbxDocumento.EditValue)(0)("VistaDetalle").ToString
        Else
            frm.Vista = dtFormularioImpresion.Select("IDFormularioImpresion=" & cbxDocumento.EditValue)(0)("Vista").ToString
        End If


        frm.Detalle = Detalle
        frm.IDFormularioImpresion = cbxDocumento.EditValue
        ' frm.Seleccionado is read as soon as this call returns, so the picker's result is taken
        ' from the form at that point.
        FGMostrarFormulario(Me, frm, "Agregar campo", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' If nothing was chosen, the grid and dtDetalle are left as they were.
        If frm.Seleccionado = False Then
            Exit Sub
        End If

        'cargamos el documento, ya que debemos cargar todos los detalles
        Dim IDFormulario As Integer = CInt(cbxDocumento.EditValue)
        ' Reloads every field row for this entity and document, not just the added one, so
        ' dtDetalle also holds whatever values the server stored for the new field. The ID is
        ' formatted with the invariant culture so the SQL text does not depend on the machine's
        ' locale.
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormulario.ToString(Globalization.CultureInfo.InvariantCulture), "", 30, True, True, True)
        ' Then the grid is listed again with the same Detalle flag.
        ListarCampos(dgv, Detalle)

    End Sub

    ''' <summary>
    ''' Sends a UPD for the focused row, or for every grid row when ModificarTodos is True. The
    ''' field name, ID and position come from the grid row. Font, size, format, alignment and the
    ''' other layout values all come from the shared editor controls, so a bulk update gives every
    ''' field the same style while each keeps its own X and Y.
    ''' </summary>
    Sub ModificarCampo(ByRef dgv As GridView, Optional ByVal ModificarTodos As Boolean = False)

        Dim IDDetalle As Integer = 0, campo As String = "", sql As String = ""

        Dim PosX As String = "", PosY As String = "", Formato As String = ""

        Dim dt As DataTable

        If ModificarTodos = True Then

            ' Runs once per grid row, and each pass starts a new command string. A missing or
            ' empty result ends the whole method, so rows already sent keep their server changes
            ' and CargarDocumento is not called. A result with Procesado False only shows the
            ' message, and the loop goes on to the next row.
            For i = 0 To dgv.RowCount - 1
                sql = "Exec SpDetalleFormularioImpresion "

                campo = dgv.GetRowCellValue(i, "NombreCampo").ToString
                IDDetalle = dgv.GetRowCellValue(i, "IDDetalleFormularioImpresion").ToString
                PosX = dgv.GetRowCellValue(i, "PosicionX").ToString
                PosY = dgv.GetRowCellValue(i, "PosicionY").ToString

                CSistema.ConcatenarParametro(sql, "@IDFormularioImpresion", cbxDocumento.EditValue, False)
                CSistema.ConcatenarParametro(sql, "@IDDetalleFormularioImpresion", IDDetalle, False)
                CSistema.ConcatenarParametro(sql, "@NombreCampo", campo, False)
                CSistema.ConcatenarParametro(sql, "@Campo", campo, False)
                CSistema.ConcatenarParametro(sql, "@PosicionX", PosX, False)
                CSistema.ConcatenarParametro(sql, "@PosicionY", PosY, False)
                CSistema.ConcatenarParametro(sql, "@TipoLetra", cbxFuente.Text, False)
                CSistema.ConcatenarParametro(sql, "@TamañoLetra", nudTamaño.Value, False)
                ' Starts at Normal, and Cursiva is tested last, so it wins if both boxes were ever
                ' checked. For example, with only rdbNegrita checked the value sent is "Negrita".
                Formato = "Normal"
                If rdbNegrita.Checked = True Then
                    Formato = "Negrita"
                End If
                If rdbCursiva.Checked = True Then
                    Formato = "Cursiva"
                End If
                CSistema.ConcatenarParametro(sql, "@Formato", Formato, False)
                ' Boolean.ToString sends the check states as the text "True" or "False".
                CSistema.ConcatenarParametro(sql, "@Numerico", chkNumerico.Checked.ToString, False)
                CSistema.ConcatenarParametro(sql, "@Alineacion", cbxAlineacion.Text, False)
                CSistema.ConcatenarParametro(sql, "@Largo", nudLargo.Value, False)
                CSistema.ConcatenarParametro(sql, "@PuedeCrecer", chkPuedeCrecer.Checked.ToString, False)
                CSistema.ConcatenarParametro(sql, "@Lineas", nudLineas.Value, False)
                CSistema.ConcatenarParametro(sql, "@MargenPrimeraLinea", nudMargenPrimeraLinea.Value, False)
                CSistema.ConcatenarParametro(sql, "@Interlineado", nudInterlineado.Value, False)
                CSistema.ConcatenarParametro(sql, "@Operacion", "UPD", False)

                ' The stored procedure's result is read as a status row with Procesado and Mensaje
                ' columns, the same pattern used by every save in this form.
                dt = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

                'si el dt es nulo salimos
                If dt Is Nothing Then
                    MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                If dt.Rows.Count = 0 Then
                    MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                'si no se proceso recolectamos el error
                If dt.Rows(0)("Procesado") = False Then
                    ' In bulk mode the server's message is shown for this row only, and its local
                    ' copy is not updated.
                    MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Updates the local copy right after each accepted row, so dtDetalle matches
                    ' what the server took even if a later row fails.
                    ActualizarDetalle(IDDetalle, PosX, PosY, Formato)
                End If

            Next

            ' CargarDocumento runs once after the loop, and Exit Sub skips the shared tail below,
            ' which serves only the single-row path.
            CargarDocumento()
            Exit Sub

        Else

            ' Only the presence of a selection is checked. The values below are read from
            ' FocusedRowHandle, so the focused row is the one that gets updated.
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un campo para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            sql = "Exec SpDetalleFormularioImpresion "

            campo = dgv.GetRowCellValue(dgv.FocusedRowHandle, "NombreCampo").ToString
            IDDetalle = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDDetalleFormularioImpresion").ToString
            PosX = dgv.GetRowCellValue(dgv.FocusedRowHandle, "PosicionX").ToString
            PosY = dgv.GetRowCellValue(dgv.FocusedRowHandle, "PosicionY").ToString

            CSistema.ConcatenarParametro(sql, "@IDFormularioImpresion", cbxDocumento.EditValue, False)
            CSistema.ConcatenarParametro(sql, "@IDDetalleFormularioImpresion", IDDetalle, False)
            CSistema.ConcatenarParametro(sql, "@NombreCampo", campo, False)
            CSistema.ConcatenarParametro(sql, "@Campo", campo, False)
            CSistema.ConcatenarParametro(sql, "@PosicionX", PosX, False)
            CSistema.ConcatenarParametro(sql, "@PosicionY", PosY, False)
            CSistema.ConcatenarParametro(sql, "@TipoLetra", cbxFuente.Text, False)
            CSistema.ConcatenarParametro(sql, "@TamañoLetra", nudTamaño.Value, False)
            Formato = "Normal"
            If rdbNegrita.Checked = True Then
                Formato = "Negrita"
            End If
            If rdbCursiva.Checked = True Then
                Formato = "Cursiva"
            End If
            CSistema.ConcatenarParametro(sql, "@Formato", Formato, False)
            CSistema.ConcatenarParametro(sql, "@Numerico", chkNumerico.Checked.ToString, False)
            CSistema.ConcatenarParametro(sql, "@Alineacion", cbxAlineacion.Text, False)
            CSistema.ConcatenarParametro(sql, "@Largo", nudLargo.Value, False)
            CSistema.ConcatenarParametro(sql, "@PuedeCrecer", chkPuedeCrecer.Checked.ToString, False)
            CSistema.ConcatenarParametro(sql, "@Lineas", nudLineas.Value, False)
            CSistema.ConcatenarParametro(sql, "@MargenPrimeraLinea", nudMargenPrimeraLinea.Value, False)
            CSistema.ConcatenarParametro(sql, "@Interlineado", nudInterlineado.Value, False)
            CSistema.ConcatenarParametro(sql, "@Operacion", "UPD", False)

            dt = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

            'si el dt es nulo salimos
            If dt Is Nothing Then
                MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If dt.Rows.Count = 0 Then
                MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'si no se proceso recolectamos el error
            If dt.Rows(0)("Procesado") = False Then
                MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exiting here skips ActualizarDetalle, so a rejected change never reaches
                ' dtDetalle.
                Exit Sub
            End If

        End If

        ' Reached only by the single-row branch after the server reports Procesado True.
        ActualizarDetalle(IDDetalle, PosX, PosY, Formato)

        CargarDocumento()

    End Sub

    ' This refreshes the in-memory copy of the edited field from the values just sent, so
    ' CargarDocumento can redraw without querying the database again.
    Sub ActualizarDetalle(ByVal IDDetalle As Integer, ByVal PosX As String, ByVal PosY As String, ByVal Formato As String)

        ' The filter can match zero rows, and then nothing changes. Here the check states are
        ' stored as Booleans and the numeric controls as Decimals, not as the strings sent to the
        ' server.
        For Each oRow As DataRow In dtDetalle.Select("IDDetalleFormularioImpresion=" & IDDetalle)

            oRow("PosicionX") = PosX
            oRow("PosicionY") = PosY
            oRow("TipoLetra") = cbxFuente.Text
            oRow("TamañoLetra") = nudTamaño.Value
            oRow("Formato") = Formato
            oRow("Alineacion") = cbxAlineacion.Text
            oRow("Numerico") = chkNumerico.Checked
            oRow("Largo") = nudLargo.Value
            oRow("PuedeCrecer") = chkPuedeCrecer.Checked
            oRow("Lineas") = nudLineas.Value
            oRow("MargenPrimeraLinea") = nudMargenPrimeraLinea.Value
            oRow("Interlineado") = nudInterlineado.Value

        Next

    End Sub

    ''' <summary>
    ''' Deletes the focused field after a confirmation, with no local edit to dtDetalle in this
    ''' method.
    ''' </summary>
    Sub EliminarCampo(dgv As GridView, Detalle As Boolean)

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un campo para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Button2 makes No the default, so pressing Enter does not delete.
        If MessageBox.Show("Desea eliminar el campo?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim sql As String = "Exec SpDetalleFormularioImpresion "
        ' The field ID comes from the focused row, and the document ID is converted implicitly
        ' from cbxDocumento.EditValue.
        Dim IDDetalle As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDDetalleFormularioImpresion").ToString
        Dim IDFormulario As Integer = cbxDocumento.EditValue

        CSistema.ConcatenarParametro(sql, "@IDFormularioImpresion", IDFormulario, False)
        CSistema.ConcatenarParametro(sql, "@IDDetalleFormularioImpresion", IDDetalle, False)
        CSistema.ConcatenarParametro(sql, "@Operacion", "DEL", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

        'si el dt es nulo salimos
        If dt Is Nothing Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'si no se proceso recolectamos el error
        If dt.Rows(0)("Procesado") = False Then
            MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Only a delete that the server reports as processed reaches this call.
        CargarDocumento()

    End Sub

    ''' <summary>
    ''' Deletes the selected print document itself through SpFormularioImpresion.
    ''' </summary>
    Sub EliminarDocumento()

        If cbxDocumento.EditValue Is Nothing Then
            MessageBox.Show("Seleccione el documento que desea eliminar", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' No default button is given, so Yes, the first button, is the default here, unlike in
        ' EliminarCampo.
        If MessageBox.Show("Esta a punto de eliminar permanentemente este documento de impresion. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim sql As String = "Exec SpFormularioImpresion "

        CSistema.ConcatenarParametro(sql, "@IDFormularioImpresion", cbxDocumento.EditValue, False)
        ' The enum's ToString gives its member name, so the operation text sent is "DEL".
        CSistema.ConcatenarParametro(sql, "@Operacion", CSistema.NUMOperacionesABM.DEL.ToString, False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

        'si el dt es nulo salimos
        If dt Is Nothing Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'si no se proceso recolectamos el error
        If dt.Rows(0)("Procesado") = True Then
            ' Success also shows the server's message, as information. CargarInformacion is called
            ' instead of CargarDocumento because the selected document no longer exists.
            MessageBox.Show(dt.Rows(0)("Mensaje"), "Informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            CargarInformacion()
        Else

            MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' Fills the editor controls from the dtDetalle row with this ID, which is the reverse of
    ''' ActualizarDetalle. Each value passes through ToString and VB's implicit conversion, so "12"
    ''' sets a size of 12 and "True" checks a box.
    ''' </summary>
    Sub SeleccionCampo(ID As Integer)
        For Each oRow As DataRow In dtDetalle.Select("IDDetalleFormularioImpresion=" & ID)

            cbxFuente.Text = oRow("TipoLetra").ToString
            nudTamaño.Value = oRow("TamañoLetra").ToString

            ' Any format text other than the three known ones falls back to Normal.
            Select Case oRow("Formato").ToString
                Case "Normal"
                    rdbNormal.Checked = True
                Case "Negrita"
                    rdbNegrita.Checked = True
                Case "Cursiva"
                    rdbCursiva.Checked = True
                Case Else
                    rdbNormal.Checked = True
            End Select

            cbxAlineacion.Text = oRow("Alineacion").ToString
            chkNumerico.Checked = oRow("Numerico").ToString
            nudLargo.Value = oRow("Largo").ToString
            chkPuedeCrecer.Checked = oRow("PuedeCrecer").ToString
            nudLineas.Value = oRow("Lineas").ToString
            nudMargenPrimeraLinea.Value = oRow("MargenPrimeraLinea").ToString
            nudInterlineado.Value = oRow("Interlineado").ToString

        Next
    End Sub

    ''' <summary>
    ''' Lists the names of the installed font families. The combo is cleared first, so calling this
    ''' again does not duplicate entries.
    ''' </summary>
    Sub CargarFuentes()
        Dim ifc As New System.Drawing.Text.InstalledFontCollection
        If cbxFuente.Properties.Items.Count > 0 Then
            cbxFuente.Properties.Items.Clear()
        End If
        For Each ff As FontFamily In ifc.Families
            cbxFuente.Properties.Items.Add(ff.Name)
        Next
    End Sub

    ''' <summary>
    ''' Configures the shared CImpresion object from the form's current controls. Impresora True
    ''' sends the job to the printer named in txtImpresora; otherwise ImprimirTest runs. Test is set
    ''' before Inicializar.
    ''' </summary>
    Sub Previsualizar(Optional Impresora As Boolean = False)

        CImpresion.IDFormularioImpresion = cbxDocumento.EditValue
        CImpresion.Test = True

        CImpresion.Inicializar()

        CImpresion.PrintPreviewControl1 = ppd
        CImpresion.Zoom = nudZoom.Value
        CImpresion.DibujarCuadricula = chkDibujarCuadricula.Checked

        CImpresion.IDFormularioImpresion = cbxDocumento.EditValue

        ' System.Drawing.Printing measures PaperSize width and height in hundredths of an inch.
        ' The Decimal control values are converted implicitly to Integer.
        CImpresion.PageSettings.PaperSize = New System.Drawing.Printing.PaperSize(txtTamañoPapel.Text, nudTamañoPapelX.Value, nudTamañoPapelY.Value)

        ' The Margins constructor takes its values in the order left, right, top, bottom, which
        ' the arguments follow.
        CImpresion.PageSettings.Margins = New System.Drawing.Printing.Margins(nudMargenIzquierda.Value, nudMargenDerecha.Value, nudMargenArriba.Value, nudMargenAbajo.Value)

        CImpresion.PageSettings.Landscape = rdbHorizontal.Checked

        CImpresion.Impresora = txtImpresora.Text

        If Impresora = True Then

            CImpresion.Imprimir()

        Else

            CImpresion.ImprimirTest()

        End If

    End Sub

    ''' <summary>
    ''' Round-trips the paper setup through PageSetupDialog: it seeds the dialog from the form,
    ''' shows it, writes the chosen values back into the controls, and then saves them with
    ''' ModificarPapel.
    ''' </summary>
    Sub EstablecerPapel()

        ' A fresh PrintDocument gives the dialog default page settings to start from, not settings
        ' left over from an earlier call.
        PageSetupDialog1.Document = New PrintDocument

        ' Any exception while seeding the dialog is ignored, and the dialog still opens with
        ' whatever settings were applied before the failure.
        Try

            ' The paper size is replaced with the form's values only when the document's paper
            ' kind is not already Custom.
            If PageSetupDialog1.PageSettings.PaperSize.Kind <> PaperKind.Custom Then
                PageSetupDialog1.PageSettings.PaperSize = New PaperSize(txtTamañoPapel.Text, Convert.ToInt32(nudTamañoPapelX.Value), Convert.ToInt32(nudTamañoPapelY.Value))
            End If

            ' Margins go through CImpresion.ConvInchToMm before the dialog sees them. The
            ' read-back below uses CImpresion.ConvToMmInch, so the two conversions pair up across
            ' the round trip.
            PageSetupDialog1.PageSettings.Margins = New Margins(Convert.ToInt32(CImpresion.ConvInchToMm(nudMargenIzquierda.Value)),
                                                                Convert.ToInt32(CImpresion.ConvInchToMm(nudMargenDerecha.Value)),
                                                                Convert.ToInt32(CImpresion.ConvInchToMm(nudMargenArriba.Value)),
                                                                Convert.ToInt32(CImpresion.ConvInchToMm(nudMargenAbajo.Value)))
            PageSetupDialog1.PageSettings.Landscape = rdbHorizontal.Checked

        Catch ex As Exception

        End Try

        ' This sits outside the Try, so the printer name is applied even if seeding failed.
        PageSetupDialog1.PrinterSettings.PrinterName = txtImpresora.Text

        ' Cancelling leaves the controls and the stored document untouched.
        If PageSetupDialog1.ShowDialog(Me) <> DialogResult.OK Then
            Exit Sub
        End If

        ' A failure while reading values back is ignored, and ModificarPapel still saves whatever
        ' the controls hold at that point.
        Try
            txtTamañoPapel.Text = PageSetupDialog1.PageSettings.PaperSize.PaperName
            nudTamañoPapelX.Value = PageSetupDialog1.PageSettings.PaperSize.Width
            nudTamañoPapelY.Value = PageSetupDialog1.PageSettings.PaperSize.Height

            nudMargenIzquierda.Value = CImpresion.ConvToMmInch(PageSetupDialog1.PageSettings.Margins.Left)
            nudMargenDerecha.Value = CImpresion.ConvToMmInch(PageSetupDialog1.PageSettings.Margins.Right)
            nudMargenArriba.Value = CImpresion.ConvToMmInch(PageSetupDialog1.PageSettings.Margins.Top)
            nudMargenAbajo.Value = CImpresion.ConvToMmInch(PageSetupDialog1.PageSettings.Margins.Bottom)

            If PageSetupDialog1.PageSettings.Landscape Then
                rdbHorizontal.Checked = True
            Else
                rdbVertical.Checked = True
            End If

        Catch ex As Exception

        End Try

        ModificarPapel()

    End Sub

    ''' <summary>
    ''' Opens the copy-coordinates editor for the selected document, with no reload afterwards.
    ''' </summary>
    Sub EstablecerCoordenadasCopias()

        Dim frm As New frmImpresionCoordenadasCopias

        frm.IDFormularioImpresion = cbxDocumento.EditValue
        FGMostrarFormulario(Me, frm, "Coordenadas de Copias", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    ''' <summary>
    ''' Saves the paper name, size, orientation and margins from the controls through the PAPEL
    ''' operation.
    ''' </summary>
    Sub ModificarPapel()

        ' In VB, an Object holding Nothing compares equal to 0, so this guard also stops when no
        ' document is selected.
        If cbxDocumento.EditValue = 0 Then
            MessageBox.Show("Seleccione correctamente un FormularioImpresion para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim sql As String = "Exec SpFormularioImpresion "

        CSistema.ConcatenarParametro(sql, "@IDFormularioImpresion", cbxDocumento.EditValue, False)
        CSistema.ConcatenarParametro(sql, "@TamañoPapel", txtTamañoPapel.Text, False)
        CSistema.ConcatenarParametro(sql, "@TamañoPapelX", nudTamañoPapelX.Value, False)
        CSistema.ConcatenarParametro(sql, "@TamañoPapelY", nudTamañoPapelY.Value, False)
        ' The orientation is passed as the Boolean state of rdbHorizontal, so True means
        ' landscape.
        CSistema.ConcatenarParametro(sql, "@Horizontal", rdbHorizontal.Checked, False)
        CSistema.ConcatenarParametro(sql, "@MargenIzquierdo", nudMargenIzquierda.Value, False)
        CSistema.ConcatenarParametro(sql, "@MargenDerecho", nudMargenDerecha.Value, False)
        CSistema.ConcatenarParametro(sql, "@MargenArriba", nudMargenArriba.Value, False)
        CSistema.ConcatenarParametro(sql, "@MargenAbajo", nudMargenAbajo.Value, False)
        CSistema.ConcatenarParametro(sql, "@Operacion", "PAPEL", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

        'si el dt es nulo salimos
        If dt Is Nothing Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'si no se proceso recolectamos el error
        If dt.Rows(0)("Procesado") = False Then
            ' On success nothing is shown; only a rejected save produces a message.
            MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
        End If

    End Sub

End Class
