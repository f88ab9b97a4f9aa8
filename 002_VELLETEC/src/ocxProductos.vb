' Shows products as a grid of tiles in flpProductos. Worker threads load the tiles from
' SpProductoListar for one of five list kinds: favourites, best sellers, or one of up to three
' nested classification levels. Each Start routine empties the panel, stops every list and raises
' its own flag before starting a fresh thread. That thread's routine runs the query, stores the
' table in dt and passes it to CargarProductos, which sorts the rows and adds one ocxProducto tile
' per row. Tile selections are relayed outward through this control's two events, and each
' classification button opens a picker whose choice decides which list starts and which deeper
' button is shown.
Imports System.Threading

Public Class ocxProductos

    Dim CSistema As New CSistema
    Dim CData As New CData
    Dim CMultihilo As New CMHilo

#Region "Eventos"

    ''' <summary>
    ''' Raised with the row and quantity a tile reports through its Seleccionado event.
    ''' </summary>
    Public Event ProductoSeleccionado(ByVal vProducto As DataRow, ByVal Cantidad As Decimal)
    ''' <summary>
    ''' Raised with the product ID, quantity and price a tile reports through its
    ''' ProductoSeleccionado event.
    ''' </summary>
    Public Event ProductoSeleccionadoPrecio(ByVal vIDProducto As Integer, ByVal vCantidad As Decimal, ByVal vPrecio As Decimal)

#End Region

#Region "Constantes"

    ''' <summary>
    ''' Tells CargarProductos which flag and thread must still be current for loading to go on.
    ''' </summary>
    Enum ENUMTipo
        Favoritos = 1
        MasVendidos = 2
        Clasificacion1 = 10
        Clasificacion2 = 11
        Clasificacion3 = 12
    End Enum

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Read by MasVendidos when its thread builds the query.
    ''' </summary>
    Public Property IDTransaccionCaja As Integer

    'Stock
    Public Property IDListaPrecio As Integer
    Public Property IDDeposito As Integer

    'Clasificaciones
    Public Property IDClasificacion1 As Integer
    ''' <summary>
    ''' Set from the level-2 picker; sent in the level-2 and level-3 queries and handed to the
    ''' level-3 picker.
    ''' </summary>
    Public Property IDClasificacion2 As Integer
    Public Property IDClasificacion3 As Integer

    ''' <summary>
    ''' Index of cbxOrden, read by CargarProductos only when a load begins, so changing it does not
    ''' re-sort tiles already shown.
    ''' </summary>
    Public Property OrderBy As Integer
    ''' <summary>
    ''' Holds the table from the most recent query, written by whichever worker thread got its
    ''' result last, including Nothing.
    ''' </summary>
    Public Property dt As DataTable

#End Region

#Region "Subrutinas y Funciones"

    Sub Inicializar()

        ' When this changes the index, cbxOrden_SelectedIndexChanged copies it to OrderBy, so
        ' loads default to sorting by DescripcionTPV.
        cbxOrden.SelectedIndex = 0

    End Sub

    Sub LiberarControles()

        If flpProductos Is Nothing = True Then
            Exit Sub
        End If

        ' Suspending layout keeps the panel from re-arranging its remaining tiles after every
        ' removal.
        Me.flpProductos.SuspendLayout()
        
        ' Walks backwards because each RemoveAt shifts later controls down, so a forward walk from
        ' 0 would skip every second tile. Removing a control does not dispose it, so each tile is
        ' disposed here.
        For i As Integer = flpProductos.Controls.Count - 1 To 0 Step -1
            Dim ctrl As Control = flpProductos.Controls(i)
            Me.flpProductos.Controls.RemoveAt(i)
            ctrl.Dispose()

        Next

        Me.flpProductos.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Stops every list kind, so only the list started next adds tiles to the panel.
    ''' </summary>
    Sub StopTodos()

        StopFavoritos()
        StopMasVendidos()
        StopClasificacion1()
        StopClasificacion2()
        StopClasificacion3()

    End Sub

    ''' <summary>
    ''' Runs on a load's worker thread. For example, OrderBy 2 with chkOrdenTipo on orders vdt by
    ''' Stock descending, and then the tiles are added in that order.
    ''' </summary>
    Sub CargarProductos(ByVal vdt As DataTable, ByVal Tipo As ENUMTipo)

        Dim Index As Integer = 0

        Dim Asc As Boolean = True
        ' chkOrdenTipo on means descending order.
        If chkOrdenTipo.IsOn = True Then
            Asc = False
        End If

        Select Case OrderBy
            Case 0 'Descripcion
                CData.OrderDataTable(vdt, "DescripcionTPV", Asc)
            Case 1 'Clasificacion1 + Descripcion
                CData.OrderDataTable(vdt, "TipoProducto, DescripcionTPV", Asc)
            Case 2 'Stock 
                CData.OrderDataTable(vdt, "Stock", Asc)
            Case 3 'Precio
                CData.OrderDataTable(vdt, "Precio", Asc)
            Case Else
                CData.OrderDataTable(vdt, "Descripcion", Asc)
        End Select

        ' Each list kind has a flag that the Stop routines clear, and only the thread its Start
        ' routine started last may load it. Both are checked before every tile, so a load that was
        ' stopped or started again quits adding tiles partway through. The panel is emptied, on the
        ' form's thread, only before the first tile, so a stopped load does not clear the tiles of
        ' the load that replaced it.
        For Each Row As DataRow In vdt.Rows

            Select Case Tipo
                Case ENUMTipo.Favoritos
                    If BFavoritos = False OrElse PFavoritos IsNot Thread.CurrentThread Then
                        Exit Sub
                    End If
                Case ENUMTipo.MasVendidos
                    If BMasVendido = False OrElse PMasVendido IsNot Thread.CurrentThread Then
                        Exit Sub
                    End If
                Case ENUMTipo.Clasificacion1
                    If BClasificacion1 = False OrElse PClasificacion1 IsNot Thread.CurrentThread Then
                        Exit Sub
                    End If
                Case ENUMTipo.Clasificacion2
                    If BClasificacion2 = False OrElse PClasificacion2 IsNot Thread.CurrentThread Then
                        Exit Sub
                    End If
                Case ENUMTipo.Clasificacion3
                    If BClasificacion3 = False OrElse PClasificacion3 IsNot Thread.CurrentThread Then
                        Exit Sub
                    End If
            End Select

            ' The panel is emptied through Invoke because controls may only be changed on their
            ' own thread. With zero rows this never runs, and the panel stays as the Start routine
            ' left it, already empty.
            If Index = 0 Then
                Me.Invoke(New MethodInvoker(AddressOf LiberarControles))
            End If

            Dim ctr As New ocxProducto
            ctr.Size = New Size(105, 120)

            ' Tiles are numbered 0, 1, 2 and so on in sorted order, using the same counter that
            ' triggers the first-tile clear.
            ctr.Index = Index
            Index = Index + 1
            ' Both tile events are wired before the tile is added, so any tap on it is relayed by
            ' ctr_Seleccionado or ctr_ProductoSeleccionado.
            AddHandler ctr.Seleccionado, AddressOf ctr_Seleccionado
            AddHandler ctr.ProductoSeleccionado, AddressOf ctr_ProductoSeleccionado

            ' Added through CMultihilo with the parent form rather than directly, as this loop
            ' runs off the form's thread.
            CMultihilo.FlowLayoutPanelAddControl(Me.ParentForm, flpProductos, ctr)

            ' The tile receives its row only after it is already in the panel.
            ctr.Producto = Row

        Next

    End Sub

#Region "Favoritos"

    ''' <summary>
    ''' CargarProductos compares this with the running thread. Clicking Favoritos twice starts
    ''' thread A and then thread B, and PFavoritos now names B. A then quits at its next row even
    ''' though BFavoritos is True again.
    ''' </summary>
    Dim PFavoritos As System.Threading.Thread = Nothing
    Dim BFavoritos As Boolean = False

    Sub StartFavoritos()
        LiberarControles()

        ' StopTodos must run before this kind's flag is set True, because it clears that flag too.
        StopTodos()

        BFavoritos = True
        PFavoritos = New Thread(AddressOf Favoritos)
        PFavoritos.Start()

    End Sub

    ''' <summary>
    ''' If no thread was ever started, the flag still holds its initial False. Only the flag is
    ''' cleared: the running thread finishes its query and stops at its next tile check.
    ''' </summary>
    Sub StopFavoritos()

        If PFavoritos Is Nothing = True Then
            Exit Sub
        End If

        BFavoritos = False

    End Sub

    ''' <summary>
    ''' Worker-thread body for favourites. A Nothing result ends the load with the panel left empty,
    ''' and any exception is caught and discarded, ending the thread without a message.
    ''' </summary>
    Sub Favoritos()

        Try

            Dim Consulta As String = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='FAVORITOS' "

            Dim vdt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
            dt = vdt

            If vdt Is Nothing = True Then
                Exit Sub
            End If

            CargarProductos(vdt, ENUMTipo.Favoritos)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnFavoritos_Click(sender As Object, e As EventArgs) Handles btnFavoritos.Click
        StartFavoritos()
    End Sub

    Private Sub ctr_Seleccionado(ByVal vProducto As System.Data.DataRow, ByVal vCantidad As Decimal)
        RaiseEvent ProductoSeleccionado(vProducto, vCantidad)
    End Sub

    Private Sub ctr_ProductoSeleccionado(ByVal vIDProducto As Integer, ByVal vCantidad As Decimal, ByVal vPrecio As Decimal)
        RaiseEvent ProductoSeleccionadoPrecio(vIDProducto, vCantidad, vPrecio)
    End Sub

#End Region

#Region "Clasificacion"

    Private Sub btnClasificacion1_Click(sender As Object, e As EventArgs) Handles btnClasificacion1.Click
        Clasificacion1()
    End Sub

    Private Sub btnClasificacion2_Click(sender As Object, e As EventArgs) Handles btnClasificacion2.Click
        Clasificacion2()
    End Sub

    Private Sub btnClasificacion3_Click(sender As Object, e As EventArgs) Handles btnClasificacion3.Click
        Clasificacion3()
    End Sub

#Region "Clasificacion 1"

    Sub Clasificacion1()

        Dim frm As New frmSeleccionarClasificacion1

        Dim Pos As New Point
        ' The picker sits at Y 0, to the right of OcxTicketDetalle1 plus this button's X: a detail
        ' width of 400 and a button X of 220 give 4 + 400 + 220 = 624.
        Pos = New Point(4 + frmTicket.OcxTicketDetalle1.Size.Width + frmTicket.OcxTicketProducto1.ocxProductos1.btnClasificacion1.Location.X, 0)
        frm.Location = Pos
        ' The picker is as wide as the button and as tall as the parent form less OcxTicketPie1:
        ' with heights of 768 and 100 it is 668.
        frm.Size = New Size(frmTicket.OcxTicketProducto1.ocxProductos1.btnClasificacion1.Size.Width, Me.ParentForm.Size.Height - frmTicket.OcxTicketPie1.Size.Height)

        ' The picker's Seleccionado, IDClasificacion and Clasificacion are read after this call;
        ' Seleccionado False leaves labels, IDs and tiles unchanged.
        FGMostrarFormulario(Me.ParentForm, frm, "", FormBorderStyle.None, FormStartPosition.Manual, True, False, False, True)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

        IDClasificacion1 = -1
        ' A new level-1 choice invalidates any level-3 choice, so its button is hidden on both
        ' branches.
        btnClasificacion3.Visible = False

        ' ID 0 means no classification, so favourites are shown. StartFavoritos runs before
        ' IDClasificacion1 is updated, which is harmless because the favourites query does not
        ' read it.
        If frm.IDClasificacion = 0 Then
            btnClasificacion1.Text = "Clasificacion1"
            btnClasificacion2.Visible = False
            StartFavoritos()
        Else
            btnClasificacion1.Text = frm.Clasificacion
            btnClasificacion2.Text = "Clasificacion2"
            btnClasificacion2.Visible = True
        End If

        IDClasificacion1 = frm.IDClasificacion

        ' The level-1 list starts only after IDClasificacion1 holds the new ID, since
        ' ListarClasificacion1 reads the property on its own thread.
        If frm.IDClasificacion <> 0 Then
            StartClasificacion1()
        End If

    End Sub

    Dim PClasificacion1 As System.Threading.Thread = Nothing
    Dim BClasificacion1 As Boolean = False

    Sub StartClasificacion1()

        LiberarControles()

        ' LiberarControles has already removed and disposed the tiles, so this Clear normally
        ' finds an empty panel.
        flpProductos.Controls.Clear()
        StopTodos()

        BClasificacion1 = True
        PClasificacion1 = New Thread(AddressOf ListarClasificacion1)
        PClasificacion1.Start()

    End Sub

    Sub StopClasificacion1()

        If PClasificacion1 Is Nothing = True Then
            Exit Sub
        End If

        BClasificacion1 = False

    End Sub

    ''' <summary>
    ''' Filters by IDClasificacion1 as it stands when the thread builds the query.
    ''' </summary>
    Sub ListarClasificacion1()

        Try

            Dim Consulta As String = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='CLASIFICACION1', @IDClasificacion1=" & IDClasificacion1 & " "

            Dim vdt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
            dt = vdt

            If vdt Is Nothing = True Then
                Exit Sub
            End If

            CargarProductos(vdt, ENUMTipo.Clasificacion1)

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Clasificacion 2"

    Sub Clasificacion2()

        Dim frm As New frmSeleccionarClasificacion2
        ' The picker gets the level-1 ID so it can offer the level-2 choices under it.
        frm.IDClasificacion1 = IDClasificacion1

        Dim Pos As New Point
        Pos = New Point(4 + frmTicket.OcxTicketDetalle1.Size.Width + frmTicket.OcxTicketProducto1.ocxProductos1.btnClasificacion2.Location.X, 0)
        frm.Location = Pos
        frm.Size = New Size(frmTicket.OcxTicketProducto1.ocxProductos1.btnClasificacion2.Size.Width, Me.ParentForm.Size.Height - frmTicket.OcxTicketPie1.Size.Height)

        FGMostrarFormulario(Me.ParentForm, frm, "", FormBorderStyle.None, FormStartPosition.Manual, True, False, False, True)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

        IDClasificacion2 = -1

        ' ID 0 hides level 3 and returns to the level-1 list. That list does not read
        ' IDClasificacion2, so starting it before the property is updated is harmless.
        If frm.IDClasificacion = 0 Then
            btnClasificacion2.Text = "Clasificacion2"
            btnClasificacion3.Visible = False
            StartClasificacion1()
        Else
            btnClasificacion2.Text = frm.Clasificacion
            btnClasificacion3.Text = "Clasificacion3"
            btnClasificacion3.Visible = True
        End If

        IDClasificacion2 = frm.IDClasificacion
        ' Any other ID loads the level-2 list only after IDClasificacion2 is stored.
        If frm.IDClasificacion <> 0 Then
            StartClasificacion2()
        End If

    End Sub

    Dim PClasificacion2 As System.Threading.Thread = Nothing
    Dim BClasificacion2 As Boolean = False

    Sub StartClasificacion2()

        LiberarControles()

        flpProductos.Controls.Clear()
        StopTodos()

        BClasificacion2 = True
        PClasificacion2 = New Thread(AddressOf ListarClasificacion2)
        PClasificacion2.Start()

    End Sub

    Sub StopClasificacion2()

        If PClasificacion2 Is Nothing = True Then
            Exit Sub
        End If

        BClasificacion2 = False

    End Sub

    Sub ListarClasificacion2()

        Try

            ' Both level IDs are read when the thread builds the query, not when the button was
            ' pressed.
            Dim Consulta As String = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='CLASIFICACION2', @IDClasificacion1=" & IDClasificacion1 & ", @IDClasificacion2=" & IDClasificacion2 & " "

            Dim vdt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
            dt = vdt

            If vdt Is Nothing = True Then
                Exit Sub
            End If

            CargarProductos(vdt, ENUMTipo.Clasificacion2)

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Clasificacion 3"

    Sub Clasificacion3()

        Dim frm As New frmSeleccionarClasificacion3
        frm.IDClasificacion1 = IDClasificacion1
        frm.IDClasificacion2 = IDClasificacion2

        Dim Pos As New Point
        Pos = New Point(4 + frmTicket.OcxTicketDetalle1.Size.Width + frmTicket.OcxTicketProducto1.ocxProductos1.btnClasificacion3.Location.X, 0)
        frm.Location = Pos
        frm.Size = New Size(frmTicket.OcxTicketProducto1.ocxProductos1.btnClasificacion3.Size.Width, Me.ParentForm.Size.Height - frmTicket.OcxTicketPie1.Size.Height)

        FGMostrarFormulario(Me.ParentForm, frm, "", FormBorderStyle.None, FormStartPosition.Manual, True, False, False, True)

        If frm.Seleccionado = False Then
            Exit Sub
        End If

        IDClasificacion3 = -1

        ' There is no deeper button at level 3, so ID 0 only resets the label and returns to the
        ' level-2 list, which does not read IDClasificacion3.
        If frm.IDClasificacion = 0 Then
            btnClasificacion3.Text = "Clasificacion3"
            StartClasificacion2()
        Else
            btnClasificacion3.Text = frm.Clasificacion
        End If

        IDClasificacion3 = frm.IDClasificacion
        If frm.IDClasificacion <> 0 Then
            StartClasificacion3()
        End If

    End Sub

    Dim PClasificacion3 As System.Threading.Thread = Nothing
    Dim BClasificacion3 As Boolean = False

    Sub StartClasificacion3()
        LiberarControles()

        flpProductos.Controls.Clear()
        StopTodos()

        BClasificacion3 = True
        PClasificacion3 = New Thread(AddressOf ListarClasificacion3)
        PClasificacion3.Start()

    End Sub

    Sub StopClasificacion3()

        If PClasificacion3 Is Nothing = True Then
            Exit Sub
        End If

        BClasificacion3 = False

    End Sub

    Sub ListarClasificacion3()

        Try

            ' Sends all three level IDs as they stand when the thread runs.
            Dim Consulta As String = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='CLASIFICACION3', @IDClasificacion1=" & IDClasificacion1 & ", @IDClasificacion2=" & IDClasificacion2 & ", @IDClasificacion3=" & IDClasificacion3 & " "

            Dim vdt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
            dt = vdt

            If vdt Is Nothing = True Then
                Exit Sub
            End If

            CargarProductos(vdt, ENUMTipo.Clasificacion3)

        Catch ex As Exception

        End Try

    End Sub

#End Region

#End Region

#Region "Mas Vendidos"

    Dim PMasVendido As System.Threading.Thread = Nothing
    Dim BMasVendido As Boolean = False

    ''' <summary>
    ''' Same start sequence as the other kinds: empty the panel, stop every list, raise BMasVendido,
    ''' then start a new thread.
    ''' </summary>
    Sub StartMasVendidos()
        LiberarControles()

        flpProductos.Controls.Clear()
        StopTodos()

        BMasVendido = True
        PMasVendido = New Thread(AddressOf MasVendidos)
        PMasVendido.Start()

    End Sub

    Sub StopMasVendidos()

        If PMasVendido Is Nothing = True Then
            Exit Sub
        End If

        BMasVendido = False

    End Sub

    Sub MasVendidos()

        Try

            ' This is the only query that sends IDTransaccionCaja.
            Dim Consulta As String = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @IDListaPrecio=" & IDListaPrecio & ", @Tipo='MAS VENDIDOS', @IDTransaccionCaja=" & IDTransaccionCaja & " "

            Dim vdt As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
            dt = vdt

            If vdt Is Nothing = True Then
                Exit Sub
            End If

            CargarProductos(vdt, ENUMTipo.MasVendidos)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnMasVendidos_Click(sender As Object, e As EventArgs) Handles btnMasVendidos.Click
        StartMasVendidos()
    End Sub

#End Region

#Region "Otras Caracteristicas"

#Region "Imagenes"

    ''' <summary>
    ''' Runs on the form's thread from btnActualizarImagenes. It first disposes and clears each
    ''' tile's image, then deletes every file in VGCarpetaImagen.
    ''' </summary>
    Sub EliminarImagenes()

        ' For Each casts every panel control to ocxProducto. A tile whose image is Nothing throws
        ' on Dispose; the Try skips that tile so the others are still cleared.
        For Each ctr As ocxProducto In flpProductos.Controls
            Try
                ctr.pbxImagen.Image.Dispose()
                ctr.pbxImagen.Image = Nothing
            Catch ex As Exception

            End Try
        Next

        For Each ar As String In System.IO.Directory.GetFiles(VGCarpetaImagen)
            ' DoEvents lets the form process its messages between deletions, so it keeps
            ' responding while a large folder is emptied.
            Application.DoEvents()
            If System.IO.File.Exists(ar) = True Then
                ' A file that cannot be deleted, for example one still in use, is skipped, and the
                ' remaining files are still tried.
                Try
                    System.IO.File.Delete(ar)
                Catch ex As Exception

                End Try
            End If
        Next

    End Sub

#End Region

#End Region

#End Region

    Private Sub ocxProductos_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    ''' <summary>
    ''' Only records the choice; tiles are re-sorted at the next list load.
    ''' </summary>
    Private Sub cbxOrden_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrden.SelectedIndexChanged
        OrderBy = cbxOrden.SelectedIndex
    End Sub

    Private Sub btnActualizarImagenes_Click(sender As Object, e As EventArgs) Handles btnActualizarImagenes.Click
        EliminarImagenes()
    End Sub
End Class
