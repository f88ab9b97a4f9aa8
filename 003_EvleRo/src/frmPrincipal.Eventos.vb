Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SinEstado is 0, so an unassigned ticket state defaults to it.
    ''' </summary>
    Enum ENUMEstadoTicket
        SinEstado = 0
        Pendiente = 1
        Cobrado = 2
        Anulado = 3
    End Enum

    ''' <summary>
    ''' No member is 0, so an unassigned direction matches none of these.
    ''' </summary>
    Enum ENUMDireccion
        Anterior = 1
        Siguiente = 2
        Ultimo = 3
        Especifico = 4
        Actual = 5
        Buscar = 6
    End Enum

    Private Sub gcProducto_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles gcProducto.KeyUp
        Select Case e.KeyCode

            Case Keys.Enter
                SeleccionarEnLista(False)

                ' devolvemos el foco al panel de busqueda y seleccionamos su contenido
                ' para que a la próxima busqueda ya esté listo
                Me.ActiveControl = txtBusqueda
                txtBusqueda.SelectAll()
                txtBusqueda.Focus()
            Case Keys.Add
                ' True selects the product the alternate way; Enter passes False.
                SeleccionarEnLista(True)
                ' devolvemos el foco al panel de busqueda y seleccionamos su contenido
                ' para que a la próxima busqueda ya esté listo
                Me.ActiveControl = txtBusqueda
                txtBusqueda.SelectAll()
                txtBusqueda.Focus()
        End Select

        ' This applies to every key released in the grid, not only Enter and Plus.
        e.SuppressKeyPress = True
    End Sub

End Class
