''' <summary>
''' A tools menu form whose tiles open other forms. Clicks on TileControl1 are routed through
''' Seleccion by each tile's visible text. The barcode and print-setup tiles open their forms
''' directly. Every form is opened through FGMostrarFormulario, borderless and centered on screen.
''' The two printer-choice handlers copy the chosen printer into shared globals and save it to the
''' INI file under the IMPRESORAS section, but only when the selection form reports Procesado as
''' True.
''' </summary>
Public Class frmHerramientas


    ''' <summary>
    ''' The match is on the exact caption text, so renaming a tile breaks its routing. Text that
    ''' matches no case does nothing.
    ''' </summary>
    Sub Seleccion(ByVal Item As String)
        Select Case Item
            Case "Importar Productos"
                ImportarProducto()
            Case "Configuraciones"
                Configuraciones()
        End Select
    End Sub

    Sub Configuraciones()
        Dim oFrm As New frmConfiguracion
        FGMostrarFormulario(Me, oFrm, "Configuracion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)
    End Sub

    Sub ImportarProducto()
        Dim oFrm As New frmImportarProducto
        FGMostrarFormulario(Me, oFrm, "Importar", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub TileControl1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl1.ItemClick
        ' The tile's displayed text is the only key passed on, not the tile object itself.
        Seleccion(e.Item.Text)
    End Sub

    Private Sub btnConfiguracionCodigoBarras_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnConfiguracionCodigoBarras.ItemClick
        Dim oFrm As New frmCodigoBarraGrid
        FGMostrarFormulario(Me, oFrm, "Configuración de Códigos de Barras", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)
    End Sub

    Private Sub btnImprimirCodigoBarras_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnImprimirCodigoBarras.ItemClick
        Dim oFrm As New frmCodigoBarrasImpresionMultiple
        FGMostrarFormulario(Me, oFrm, "Impresión de Códigos de Barras", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)
    End Sub

    Private Sub btnConfigurarImpresion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles btnConfigurarImpresion.ItemClick
        Dim oFrm As New frmImpresion
        FGMostrarFormulario(Me, oFrm, "Configuracion de Impresion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, False)
    End Sub

    ''' <summary>
    ''' A new CArchivoInicio is created on each call only to write the INI entry after a confirmed
    ''' choice.
    ''' </summary>
    Private Sub btnImpresoraTicket_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs)
        Dim archivoInicio As New CArchivoInicio
        Dim oImpresoraTicket As New frmSeleccionarImpresoras
        FGMostrarFormulario(Me, oImpresoraTicket, "SeleccionarImpresora", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' If the selection was not completed, neither vgImpresoraTicket nor the INI file changes,
        ' so the previous printer stays in effect.
        If oImpresoraTicket.Procesado = False Then
            Exit Sub
        End If

        'Asignamos la impresora de ticket elegida para utilizarla en el resto del programa
        vgImpresoraTicket = oImpresoraTicket.Impresora

        'Escribimos en el archivo de configuracion la impresora de ticket que eligio el usuario
        archivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", oImpresoraTicket.Impresora)

    End Sub

    Private Sub btnImpresoraFactura_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs)
        Dim archivoInicio As New CArchivoInicio
        Dim oFormularioImpresionSeleccionar As New frmFormularioImpresionSeleccionar
        FGMostrarFormulario(Me, oFormularioImpresionSeleccionar, "SeleccionarImpresora", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' As with the ticket printer, a cancelled selection leaves both globals and the INI file
        ' untouched.
        If oFormularioImpresionSeleccionar.Procesado = False Then
            Exit Sub
        End If

        'Asignamos la impresora de factura elegida para utilizarla en el resto del programa
        vgImpresoraFactura = oFormularioImpresionSeleccionar.Impresora
        ' The chosen print form ID is kept only in memory. The write below saves just the printer
        ' name under the FACTURA key, so the ID is not in the INI file for later runs.
        vgIDFormularioImpresionFacura = oFormularioImpresionSeleccionar.IDFormulario

        'Escribimos en el archivo de configuracion la impresora de factura que eligio el usuario
        archivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "FACTURA", oFormularioImpresionSeleccionar.Impresora)

    End Sub

End Class
