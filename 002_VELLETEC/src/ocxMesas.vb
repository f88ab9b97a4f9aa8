''' <summary>
''' Shows the current entity's tables as one ocxMesa control per row in a flow panel, then lays the
''' open tickets over them. ListarMesas rebuilds the controls from VMesa, and ListarTicket fills
''' each control whose Name matches an IDMesa in VTicketMesa, so it must run after ListarMesas.
''' Under a restaurant licence, Inicializar lists the tables and starts a background thread. That
''' thread marshals ListarTicket onto the UI thread every ten seconds while BMesas stays True.
''' Liberar, Unir and Cambiar act on the selected controls and then rebuild both lists, and the
''' buttons and a child's selection raise MesasCambiadas afterwards.
''' </summary>
Public Class ocxMesas

    Dim CSistema As New CSistema
    Public Event MesaSeleccionada(ByVal IDMesa As Integer, ByVal Ticket As Integer)
    Public Event MesaLiberar(ByVal IDMesa As Integer, ByVal IDTransaccionTicket As Integer)
    Public Event MesasCambiadas()
    ''' <summary>
    ''' Stays Nothing when the licence is not restaurant, because Inicializar exits before creating
    ''' it.
    ''' </summary>
    Dim PMesas As System.Threading.Thread = Nothing
    ''' <summary>
    ''' Loop flag for ProcesarTicket; once it is set to False, the loop ends after the current
    ''' sleep.
    ''' </summary>
    Public BMesas As Boolean = True


    Sub Inicializar()

        ' Under any other licence, no tables are listed and no refresh thread is started.
        If vgLicenciaTipo <> ENUMLicenciaTipo.RESTAURANT Then
            Exit Sub
        End If

        ListarMesas()

        PMesas = New System.Threading.Thread(AddressOf Me.ProcesarTicket)
        PMesas.Start()

    End Sub

    Sub ListarMesas()

        FlowLayoutPanel1.Visible = False
        ' Runs from the last index down to zero, because a disposed control leaves the Controls
        ' collection and counting upward would skip items.
        For i As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            FlowLayoutPanel1.Controls(i).Dispose()
        Next
        FlowLayoutPanel1.Controls.Clear()

        'Listar las mesas
        Dim Sql As String = "Select * From VMesa Where IDEntidad=" & vgIDEntidad & " Order By IDSalon, Numero"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Sql, "", 30, True, True, True)

        Dim ctr As ocxMesa

        For Each row As DataRow In dt.Rows

            ctr = New ocxMesa

            ctr.IDMesa = row("IDMesa")
            ' Name holds the IDMesa, and ListarTicket later builds its row filter from it, for
            ' example "IDMesa=7".
            ctr.Name = row("IDMesa")
            ctr.Numero = row("Numero")
            ctr.Sillas = row("Sillas")
            ctr.Color = row("Color")

            AddHandler ctr.MesaSeleccionada, AddressOf ctr_MesaSeleccionada

            FlowLayoutPanel1.Controls.Add(ctr)
            ctr.Inicializar()

        Next

        FlowLayoutPanel1.Visible = True

    End Sub

    Sub ProcesarTicket()

        Do While BMesas

            ' Invoke needs a window handle, so a tick that comes before the handle exists is
            ' skipped. Errors from a disposed or closing control are swallowed, and the loop keeps
            ' going.
            If Me.IsHandleCreated Then
                Try
                    Me.Invoke(New MethodInvoker(AddressOf ListarTicket))
                Catch ex As ObjectDisposedException
                Catch ex As InvalidOperationException
                End Try
            End If
            ' 10000 ms gives a ten-second refresh, which is also the longest wait before a cleared
            ' BMesas is noticed.
            System.Threading.Thread.Sleep(10000)

        Loop

    End Sub

    Sub ListarTicket()

        Try

            Dim SQL As String = "Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad
            Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

            For Each ctr As Control In FlowLayoutPanel1.Controls

                If ctr.GetType.Name = "ocxMesa" Then

                    Dim ctrm As ocxMesa = CType(ctr, ocxMesa)
                    ' Limpiar runs on every table control first, so a table with no row in dt gets
                    ' only this call.
                    ctrm.Limpiar()

                    If dt.Select("IDMesa=" & ctrm.Name).Count > 0 Then

                        Dim filas() As DataRow = dt.Select("IDMesa=" & ctrm.Name)

                        ' When a table has several rows, each row overwrites the properties and
                        ' calls Configurar. The last row returned by Select decides the final
                        ' Ticket and Total.
                        For i As Integer = 0 To filas.Length - 1

                            Dim row As DataRow = filas(i)

                            ctrm.Ticket = row("Ticket")
                            ctrm.Total = row("Total")
                            ctrm.FechaHora = row("Fecha")
                            ctrm.IDTransaccionTicket = row("IDTransaccion")
                            ctrm.Libre = False
                            ctrm.Configurar()

                        Next


                    End If

                End If

            Next

        Catch ex As Exception

        End Try

    End Sub

    Sub Liberar()

        For Each ctr As Control In FlowLayoutPanel1.Controls

            If ctr.GetType.Name = "ocxMesa" Then

                Dim ctrm As ocxMesa = CType(ctr, ocxMesa)

                If ctrm.Seleccionado Then

                    ' Raises one event per selected table and leaves the actual release to the
                    ' handler. The rebuild that follows replaces every control, which drops the
                    ' selection.
                    RaiseEvent MesaLiberar(ctrm.IDMesa, ctrm.IDTransaccionTicket)

                End If

            End If

        Next

        ListarMesas()
        ListarTicket()

    End Sub

    ''' <summary>
    ''' The tickets of the other picked tables join the ticket of the first picked table that has
    ''' one.
    ''' </summary>
    Sub Unir()

        Dim Destino As ocxMesa = Nothing

        For Each ctr As Control In FlowLayoutPanel1.Controls

            If ctr.GetType.Name = "ocxMesa" Then

                Dim ctrm As ocxMesa = CType(ctr, ocxMesa)

                If ctrm.Seleccionado And ctrm.Libre = False Then

                    ' Example: selected occupied tables 3, 5 and 8, in panel order. Table 3
                    ' becomes Destino, and the tickets of 5 and 8 go to table 3 through UNIR.
                    ' Selected free tables are ignored.
                    If Destino Is Nothing Then
                        Destino = ctrm
                    Else
                        Mover("UNIR", ctrm.IDTransaccionTicket, Destino.IDMesa)
                    End If

                End If

            End If

        Next

        ListarMesas()
        ListarTicket()

    End Sub

    ''' <summary>
    ''' The ticket of the picked table that has one moves to the picked free table.
    ''' </summary>
    Sub Cambiar()

        Dim Origen As ocxMesa = Nothing
        Dim Destino As ocxMesa = Nothing

        For Each ctr As Control In FlowLayoutPanel1.Controls

            If ctr.GetType.Name = "ocxMesa" Then

                Dim ctrm As ocxMesa = CType(ctr, ocxMesa)

                ' With several selected tables of one kind, the last one in panel order wins. Only
                ' one CAMBIAR call is made, and none if either side is missing.
                If ctrm.Seleccionado And ctrm.Libre Then
                    Destino = ctrm
                ElseIf ctrm.Seleccionado Then
                    Origen = ctrm
                End If

            End If

        Next

        If Origen IsNot Nothing And Destino IsNot Nothing Then
            Mover("CAMBIAR", Origen.IDTransaccionTicket, Destino.IDMesa)
        End If

        ListarMesas()
        ListarTicket()

    End Sub

    ''' <summary>
    ''' SpTicket's UNIR and CAMBIAR: the ticket goes into the ticket of table IDMesa, or to table IDMesa.
    ''' </summary>
    Sub Mover(ByVal Operacion As String, ByVal IDTransaccionTicket As Integer, ByVal IDMesa As Integer)

        Dim SQL As String = "Exec SpTicket "
        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(SQL, "@IDMesa", IDMesa, False)

        Dim dRow As DataRow = Nothing
        ' A False result ends the call without a message. Otherwise dRow supplies the Procesado
        ' and Mensaje columns.
        If CSistema.ExecuteToDataTable(dRow, SQL, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dRow("Procesado")) = False Then
            MessageBox.Show(dRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub ocxMesas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        ListarMesas()
        ListarTicket()
    End Sub

    ''' <summary>
    ''' The outer MesaSeleccionada is raised with the child's values before the rebuild, and
    ''' MesasCambiadas is raised after it.
    ''' </summary>
    Private Sub ctr_MesaSeleccionada(ByVal vIDMesa As Integer, ByVal vTicket As Integer)
        RaiseEvent MesaSeleccionada(vIDMesa, vTicket)
        ListarMesas()
        ListarTicket()
        RaiseEvent MesasCambiadas()
    End Sub

    Private Sub btnLiberar_Click(sender As System.Object, e As System.EventArgs) Handles btnLiberar.Click
        Liberar()
        ' MesasCambiadas is raised whether or not any table was selected or released.
        RaiseEvent MesasCambiadas()
    End Sub

    Private Sub btnUnir_Click(sender As System.Object, e As System.EventArgs) Handles btnUnir.Click
        Unir()
        RaiseEvent MesasCambiadas()
    End Sub

    Private Sub btnCambiar_Click(sender As System.Object, e As System.EventArgs) Handles btnCambiar.Click
        Cambiar()
        RaiseEvent MesasCambiadas()
    End Sub
End Class
