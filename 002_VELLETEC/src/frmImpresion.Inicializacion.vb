' Sets up the print-layout form: it fills the alignment and font choices, lists the print forms of
' the current entity in cbxDocumento, and reads a chosen form's page setup, field positions and
' terminal printer. CargarInformacion binds the document list, locks the page-size, margin and
' orientation editors and selects the first entry. CargarDocumento fills the shared tables
' dtFormularioImpresion and dtDetalle. ListarCampos splits dtDetalle into the header and detail
' grids by its Detalle flag. CargarImpresora then sets CImpresion.Impresora from the printer
' stored for this terminal.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Windows.Forms.PrintPreviewControl

Partial Public Class frmImpresion
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents dgvCabecera As DevExpress.XtraGrid.Views.Grid.GridView




    ''' <summary>
    ''' Adds three fixed alignment entries, then loads fonts and documents, and makes the zoom
    ''' editor show and edit values with two decimal places.
    ''' </summary>
    Sub Inicializar()

        'Alineacion
        cbxAlineacion.Properties.Items.Add("Izquierda")
        cbxAlineacion.Properties.Items.Add("Derecha")
        cbxAlineacion.Properties.Items.Add("Centrado")

        'Fuentes
        CargarFuentes()

        'Formularios de Impresion
        CargarInformacion()

        nudZoom.Properties.DisplayFormat.FormatString = "N2"
        nudZoom.Properties.EditFormat.FormatString = "N2"

    End Sub

    ''' <summary>
    ''' Only forms of the entity in vgIDEntidad are listed, with ID as the bound value and
    ''' Descripcion as the shown text.
    ''' </summary>
    Sub CargarInformacion()

        'Formularios de impresion
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select 'ID' = IDFormularioImpresion, Descripcion From VFormularioImpresion Where IDEntidad=" & vgIDEntidad, "", 30, True, True, True)
        CSistema.SqlToComboBox(cbxDocumento, dt, "ID", "Descripcion")

        ' Page size, margins and orientation are display-only here, since CargarDocumento fills
        ' them from the stored form.
        txtTamañoPapel.Properties.ReadOnly = True
        nudTamañoPapelX.Properties.ReadOnly = True
        nudTamañoPapelY.Properties.ReadOnly = True
        nudMargenArriba.Properties.ReadOnly = True
        nudMargenAbajo.Properties.ReadOnly = True
        nudMargenDerecha.Properties.ReadOnly = True
        nudMargenIzquierda.Properties.ReadOnly = True

        rdbVertical.Properties.ReadOnly = True
        rdbHorizontal.Properties.ReadOnly = True

        cbxDocumento.ItemIndex = 0

    End Sub

    Sub NuevoDocumento()

        ' The new-document dialog is shown, and the list is reloaded only when it reports
        ' Procesado, so a cancelled dialog leaves the combo as it was.
        Dim frm As New frmImpresionNuevo
        FGMostrarFormulario(Me, frm, "Nuevo Documento", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        CargarInformacion()

    End Sub

    Sub CargarDocumento()

        ' With no document selected nothing is loaded, and the fields keep their previous values.
        If cbxDocumento.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Both queries filter by entity and the selected form ID, and dtDetalle holds the header
        ' and detail fields together for ListarCampos to split.
        dtFormularioImpresion = CSistema.ExecuteToDataTable("Select * From VFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & cbxDocumento.EditValue, "", 30, True, True, True)
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & cbxDocumento.EditValue, "", 30, True, True, True)

        ' The grids are rebuilt before the checks below, so they refresh even when no form row is
        ' found.
        ListarCampos(dgvCabecera, False)
        ListarCampos(dgvDetalle, True)


        If dtFormularioImpresion Is Nothing Then
            Exit Sub
        End If

        If dtFormularioImpresion.Rows.Count = 0 Then
            Exit Sub
        End If

        If dtFormularioImpresion.Rows.Count > 0 Then
            txtTamañoPapel.Text = dtFormularioImpresion.Rows(0)("TamañoPapel").ToString
            nudTamañoPapelX.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("TamañoPapelX").ToString)
            nudTamañoPapelY.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("TamañoPapelY").ToString)

            nudMargenIzquierda.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("MargenIzquierdo").ToString)
            nudMargenDerecha.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("MargenDerecho").ToString)
            nudMargenArriba.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("MargenArriba").ToString)
            nudMargenAbajo.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("MargenAbajo").ToString)

            ' Any Horizontal value not read as True selects the vertical orientation.
            If CSistema.RetornarValorBoolean(dtFormularioImpresion.Rows(0)("Horizontal").ToString) = True Then
                rdbHorizontal.Checked = True
            Else
                rdbVertical.Checked = True
            End If


        End If

        ' This is reached only when a row exists, because the empty and missing cases have already
        ' returned.
        chkDetalle.Checked = CSistema.RetornarValorBoolean(dtFormularioImpresion.Rows(0)("Detalle").ToString)
        nudCantidadDetalle.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("CantidadDetalle").ToString)

        nudCopia.Value = CSistema.RetornarValorInteger(dtFormularioImpresion.Rows(0)("Copias").ToString)

        'Buscar si hay impresora seleccionada
        CargarImpresora()

    End Sub

    Sub CargarImpresora()

        'Seleccionamos la impresora asignada a la terminal si existe
        Dim dtImpresora As DataTable = CSistema.ExecuteToDataTable("Select * From VFormularioImpresionTerminal Where IDEntidad=" & vgIDEntidad & " And IDTerminal=" & vgIDTerminal & " And IDFormularioImpresion=" & cbxDocumento.EditValue & " ", "", 30, True, True, True)
        ' When no printer row exists for this terminal and form, txtImpresora and
        ' CImpresion.Impresora keep their earlier values.
        If dtImpresora Is Nothing Then
            Exit Sub
        End If

        If dtImpresora.Rows.Count = 0 Then
            Exit Sub
        End If

        txtImpresora.Text = dtImpresora.Rows(0)("Impresora").ToString
        CImpresion.Impresora = txtImpresora.Text

    End Sub


    Sub ListarCampos(ByRef dgv As DevExpress.XtraGrid.Views.Grid.GridView, Detalle As Boolean)

        ' The Boolean becomes text in the filter, so the detail grid gets rows with Detalle =
        ' 'True' and the header grid gets rows with 'False'.
        Dim dt As DataTable = CData.FiltrarDataTable(dtDetalle, "Detalle = '" & Detalle & "' ")

        If Detalle = True Then
            dgvDetalle = Nothing
        Else
            dgvCabecera = Nothing
        End If

        CSistema.dtToGrid(dgv, dt)

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        'Ocultamos todas las columnas y mostramos solo Campo y las posiciones
        For i As Integer = 0 To dgv.Columns.Count - 1
            ' Every column is hidden first, so only Campo, Pos. X and Pos. Y stay visible in that
            ' order, whatever columns the table brings.
            dgv.Columns(i).Visible = False
        Next

        dgv.Columns("Campo").Visible = True

        dgv.Columns("PosicionX").Visible = True
        dgv.Columns("PosicionY").Visible = True

        CSistema.DataGridColumnasBestFill(dgv, {"Campo"})

        dgv.Columns("PosicionX").Caption = "Pos. X"
        dgv.Columns("PosicionY").Caption = "Pos. Y"

        dgv.Columns("Campo").VisibleIndex = 0

        dgv.Columns("PosicionX").VisibleIndex = 1
        dgv.Columns("PosicionY").VisibleIndex = 2

        ' The view is left editable, so the visible Campo and position cells can be changed in the
        ' grid.
        dgv.OptionsBehavior.Editable = True

    End Sub


End Class
