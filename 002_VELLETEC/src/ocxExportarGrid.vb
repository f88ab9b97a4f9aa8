' Exports a DevExpress grid's rows to PDF, Excel, HTML, text or RTF files, using one shared save
' dialog. CargarControles hooks this control's context menu onto each GridControl inside a layout.
' Clicking a menu entry raises OpcionSeleccionada with the chosen format, which a handler can pass
' with the layout to the first Exportar. The second Exportar takes a GridView and asks for the
' format through a frmExportarGrid instance. Both overloads call the export methods late-bound on
' an Object variable and confirm with a message unless the user cancels the dialog.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.Grid

Public Class ocxExportarGrid
    Public Enum ENUMOpcion
        PDF
        XLS
        TXT
        HTML
        RTF
    End Enum
    Public Delegate Sub OpcionSeleccionadaEventHandler(ByVal opcion As ENUMOpcion)
    ''' <summary>
    ''' Only carries the chosen format out to the host; raising it exports nothing here.
    ''' </summary>
    Event OpcionSeleccionada As OpcionSeleccionadaEventHandler
    ''' <summary>
    ''' Exports the grid under the context menu, or else the focused control, in the given format.
    ''' </summary>
    Sub Exportar(ByVal LayoutControl As LayoutControl, ByVal opcion As ENUMOpcion)
        Dim ctrDataGrid As Object
        ' The source is the grid the menu was opened on when it lies inside the layout; otherwise
        ' it is whichever control has focus inside the layout.
        ctrDataGrid = ContextMenuStrip1.SourceControl
        ' Control.Contains is true for descendants at any depth. A menu opened elsewhere, or a
        ' null SourceControl, makes the layout's ActiveControl the source instead.
        If Not LayoutControl.Contains(ContextMenuStrip1.SourceControl) Then ctrDataGrid = LayoutControl.ActiveControl
        ' The runtime type name must be exactly GridControl. Null, a derived grid type or a
        ' focused container makes the call return without any message.
        If ctrDataGrid Is Nothing OrElse ctrDataGrid.GetType.Name <> "GridControl" Then
        Else
            Select Case opcion
                Case ENUMOpcion.PDF
                    ' The dialog is shared by every branch, so its filter is reset on each export.
                    SaveFileDialog1.Filter = "Archivos PDF|*.pdf"
                    If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    Else
                        ' Resolved at run time because ctrDataGrid is typed Object.
                        ctrDataGrid.ExportToPdf(SaveFileDialog1.FileName)
                    End If
                Case ENUMOpcion.XLS
                    SaveFileDialog1.Filter = "Archivos Excel|*.xls"
                    If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    Else
                        ctrDataGrid.ExportToXls(SaveFileDialog1.FileName)
                    End If
                Case ENUMOpcion.HTML
                    SaveFileDialog1.Filter = "Archivos HTML|*.html"
                    If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    Else
                        ctrDataGrid.ExportToHtml(SaveFileDialog1.FileName)
                    End If
                Case ENUMOpcion.TXT
                    SaveFileDialog1.Filter = "Archivos de Texto|*.txt"
                    If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    Else
                        ctrDataGrid.ExportToText(SaveFileDialog1.FileName)
                    End If
            End Select
            ' Reached once a branch finishes without the user cancelling.
            MessageBox.Show("Listado Exportado!")
        End If
    End Sub
    ''' <summary>
    ''' Exports one GridView after the user picks a format on a chooser form.
    ''' </summary>
    Sub Exportar(ByVal dgv As GridView)
        ' Set before the type check and the dialogs, so it stays changed even if nothing is
        ' exported.
        dgv.OptionsPrint.AutoWidth = False
        Dim ctrDataGrid As Object
        ctrDataGrid = dgv
        If ctrDataGrid.GetType.Name <> "GridView" Then
        Else
            Dim modelo As New frmExportarGrid
            ' Seleccionado and Opcion are read as soon as this call returns, so the chooser must
            ' have been closed by then.
            FGMostrarFormulario(frmReporte, modelo, "Exportar", Windows.Forms.FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
            ' False means the chooser was left without a choice, so no dialog or message appears.
            If modelo.Seleccionado = False Then
                Exit Sub
            Else
                Select Case modelo.Opcion
                    Case ENUMOpcion.PDF
                        SaveFileDialog1.Filter = "Archivos PDF|*.pdf"
                        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                            Exit Sub
                        Else
                            ctrDataGrid.ExportToPdf(SaveFileDialog1.FileName)
                        End If
                    Case ENUMOpcion.XLS
                        SaveFileDialog1.Filter = "Archivos Excel|*.xls"
                        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                            Exit Sub
                        Else
                            ctrDataGrid.ExportToXls(SaveFileDialog1.FileName)
                        End If
                    Case ENUMOpcion.HTML
                        SaveFileDialog1.Filter = "Archivos HTML|*.html"
                        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                            Exit Sub
                        Else
                            ctrDataGrid.ExportToHtml(SaveFileDialog1.FileName)
                        End If
                    Case ENUMOpcion.TXT
                        SaveFileDialog1.Filter = "Archivos de Texto|*.txt"
                        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                            Exit Sub
                        Else
                            ctrDataGrid.ExportToText(SaveFileDialog1.FileName)
                        End If
                    ' Only this overload has an RTF branch.
                    Case ENUMOpcion.RTF
                        SaveFileDialog1.Filter = "Archivos Word|*.rtf"
                        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                            Exit Sub
                        Else
                            ctrDataGrid.ExportToRtf(SaveFileDialog1.FileName)
                        End If
                End Select
                MessageBox.Show("Listado Exportado!")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Walks the control tree below the layout, or below vctr on recursive calls, and gives every
    ''' GridControl found ContextMenuStrip1.
    ''' </summary>
    Sub CargarControles(ByVal LayoutControl As LayoutControl, Optional ByVal vctr As Windows.Forms.Control = Nothing)
        Dim ctrPadre As Windows.Forms.Control
        If vctr Is Nothing Then
            ctrPadre = LayoutControl
        Else
            ctrPadre = vctr
        End If
        ' Layout, then Panel, then GridControl: the Panel has children, so the method recurses
        ' with vctr set to the Panel and the grid gets the menu. A grid's own children are never
        ' searched.
        For Each ctr As Windows.Forms.Control In ctrPadre.Controls
            If ctr.GetType.Name = "GridControl" Then
                ctr.ContextMenuStrip = ContextMenuStrip1
            Else
                If ctr.Controls.Count > 0 Then CargarControles(LayoutControl, ctr)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each menu entry only raises the event with its format; the host decides what to do with it.
    ''' </summary>
    Private Sub ExportarAPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarAPDFToolStripMenuItem.Click
        RaiseEvent OpcionSeleccionada(ENUMOpcion.PDF)
    End Sub

    Private Sub ExportarAXLSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarAXLSToolStripMenuItem.Click
        RaiseEvent OpcionSeleccionada(ENUMOpcion.XLS)
    End Sub

    Private Sub ExportarAHTMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarAHTMLToolStripMenuItem.Click
        RaiseEvent OpcionSeleccionada(ENUMOpcion.HTML)
    End Sub

    Private Sub ExportarATextoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarATextoToolStripMenuItem.Click
        RaiseEvent OpcionSeleccionada(ENUMOpcion.TXT)
    End Sub
End Class
