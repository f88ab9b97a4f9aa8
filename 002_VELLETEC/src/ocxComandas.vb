' Shows one card per order that SpViewComandaMonitor returns for the current entity, and gives
' each card the detail rows whose IDTransaccion matches its header row. Listar and Cargar rebuild
' all the cards at once on the calling thread; Listar also hides the panel while it works and
' raises Cargando, Terminado and ListadoCambiado. Iniciar runs Listar2 on a separate thread, which
' every five seconds updates the Estado of the cards already shown and adds cards for new orders,
' until Parar clears Bandera. Every card's EstadoCambiado is passed on as ListadoCambiado, and the
' polling thread also overwrites DetalleComanda.
Imports System.Threading

Public Class ocxComandas
    Dim CSistema As New CSistema
    Dim CMultihilo As New CMHilo
    Dim CData As New CData
    ''' <summary>
    ''' Loop flag for Listar2: Iniciar sets it and Parar clears it, and the polling thread reads it
    ''' once per pass.
    ''' </summary>
    Dim Bandera As Boolean = False
    Dim Lista() As Control
    ''' <summary>
    ''' The polling thread. Iniciar keeps it while it is alive, so only one Listar2 loop runs from
    ''' this control at a time.
    ''' </summary>
    Dim Tarea As Thread = Nothing

    Private UltimaActualizacionValue As DateTime
    Public Property UltimaActualizacion As DateTime
        Get
            Return UltimaActualizacionValue
        End Get
        Set(value As DateTime)
            UltimaActualizacionValue = value
        End Set
    End Property

    Public Property Comanda As DataTable
    Public Property DetalleComanda As DataTable

    Public Event ListadoCambiado()
    Public Event Cargando()
    Public Event Terminado()

    Sub Inicializar()
        flpComandas.AutoScroll = True
        flpComandas.VerticalScroll.Enabled = True
        Control.CheckForIllegalCrossThreadCalls = False

    End Sub

    Sub CargarComandas()

        Listar()

    End Sub

    ''' <summary>
    ''' Full rebuild. The header and detail tables are both read before any card is removed, so a
    ''' failed read leaves the old cards in place.
    ''' </summary>
    Sub Listar()

        Try

            RaiseEvent Cargando()

            flpComandas.Visible = False

            Comanda = CSistema.ExecuteToDataTable("Exec SpViewComandaMonitor @IDEntidad=" & vgIDEntidad & ", @Tipo='CABECERA' ", "", 30, True, True, True)

            DetalleComanda = CSistema.ExecuteToDataTable("Exec SpViewComandaMonitor @IDEntidad=" & vgIDEntidad & ", @Tipo='DETALLE' ", "", 30, True, True, True)

            ' A failed query has already shown its error: the cards listed before stay, and the
            ' completion events are not raised.
            If Comanda Is Nothing OrElse DetalleComanda Is Nothing Then
                flpComandas.Visible = True
                Exit Sub
            End If

            ' Set only after both reads succeeded.
            UltimaActualizacion = Now


            'Limpiar
            For i As Integer = flpComandas.Controls.Count - 1 To 0 Step -1
                ' Disposing a control removes it from its parent's collection, so the loop runs
                ' from the end to keep the remaining indices valid.
                flpComandas.Controls(i).Dispose()
            Next

            flpComandas.Controls.Clear()

            For Each oRow As DataRow In Comanda.Rows

                Dim oItem As New ocxComanda
                oItem.Size = New Size(270, 280)
                ' Each card gets only its own detail rows. For a header whose IDTransaccion is 57,
                ' the filter expression is IDTransaccion=57.
                oItem.Detalle = CData.FiltrarDataTable(DetalleComanda, "IDTransaccion=" & oRow("IDTransaccion"))
                oItem.Comanda = oRow
                oItem.Cargar()

                ' A card's state change reaches the host as ListadoCambiado through
                ' EstadoCambiado.
                AddHandler oItem.EstadoCambiado, AddressOf EstadoCambiado
                flpComandas.Controls.Add(oItem)

            Next

        Catch ex As Exception
            ' A card that fails to load shows its error; the panel is shown with the cards loaded
            ' so far, and the completion events are not raised.
            CSistema.CargarError(ex, "ocxComandas", "Listar")
            flpComandas.Visible = True
            Exit Sub
        End Try

        ' Reached only when the listing succeeded.
        flpComandas.Visible = True

        ' Terminado is raised before ListadoCambiado, and both are raised only after the panel is
        ' visible again.
        RaiseEvent Terminado()

        RaiseEvent ListadoCambiado()

    End Sub

    Public Sub EstadoCambiado()

        RaiseEvent ListadoCambiado()

    End Sub

    ''' <summary>
    ''' Does the same rebuild as Listar, but without hiding the panel, calling Clear or raising any
    ''' event.
    ''' </summary>
    Sub Cargar()

        Comanda = CSistema.ExecuteToDataTable("Exec SpViewComandaMonitor @IDEntidad=" & vgIDEntidad & ", @Tipo='CABECERA' ", "", 30, True, True, True)

        DetalleComanda = CSistema.ExecuteToDataTable("Exec SpViewComandaMonitor @IDEntidad=" & vgIDEntidad & ", @Tipo='DETALLE' ", "", 30, True, True, True)

        ' A failed query has already shown its error: the cards listed before stay.
        If Comanda Is Nothing OrElse DetalleComanda Is Nothing Then
            Exit Sub
        End If

        'Limpiar
        For i As Integer = flpComandas.Controls.Count - 1 To 0 Step -1
            flpComandas.Controls(i).Dispose()
        Next

        For Each oRow As DataRow In Comanda.Rows

            Dim oItem As New ocxComanda
            oItem.Size = New Size(270, 280)
            oItem.Detalle = CData.FiltrarDataTable(DetalleComanda, "IDTransaccion=" & oRow("IDTransaccion"))
            oItem.Comanda = oRow
            oItem.Cargar()

            AddHandler oItem.EstadoCambiado, AddressOf EstadoCambiado
            flpComandas.Controls.Add(oItem)

        Next

    End Sub

    'Backup
    Sub Listar2()


        ' Each pass reads only the headers. It checks Bandera only here, so a Parar takes effect
        ' after the current pass and its five-second wait.
        While Bandera

            'Comanda
            Dim dt As DataTable = CSistema.ExecuteToDataTable("Exec SpViewComandaMonitor @IDEntidad=" & vgIDEntidad & ", @Tipo='CABECERA' ", "", 30, True, True, True)

            Dim Encontrado As Boolean = False

            ' A failed query has already shown its error: this pass changes no card, and the next
            ' one reads again.
            If dt Is Nothing Then
                dt = New DataTable
            End If

            For Each oRow As DataRow In dt.Rows

                'Si es el ultimo da de alta
                Encontrado = False

                ' The search over the cards runs on the control's UI thread. If Invoke throws
                ' InvalidOperationException, Encontrado stays False and the row is treated as a
                ' new order.
                Try
                    Me.Invoke(New MethodInvoker(Sub()
                                                    For Each eItem As Control In flpComandas.Controls

                                                        ' This cast holds because the listing methods add
                                                        ' only ocxComanda cards to the panel.
                                                        Dim oItem As ocxComanda = eItem

                                                        ' A match only refreshes Estado. The card's detail
                                                        ' and other header values stay as they were loaded.
                                                        If oRow("IDTransaccion") = oItem.Comanda("IDTransaccion") Then
                                                            Debug.Print("Encontrado")
                                                            oItem.Estado = oRow("Estado")
                                                            Encontrado = True
                                                        End If
                                                    Next
                                                End Sub))
                Catch ex As InvalidOperationException
                End Try


                ' A header with no card yet gets a new card.
                If Encontrado = False Then
                    Dim oItem As New ocxComanda
                    oItem.Size = New Size(270, 280)
                    ' The whole detail table is read again for each new order found in a pass.
                    DetalleComanda = CSistema.ExecuteToDataTable("Exec SpViewComandaMonitor @IDEntidad=" & vgIDEntidad & ", @Tipo='DETALLE' ", "", 30, True, True, True)
                    ' Without its detail the order is left for the next pass.
                    If DetalleComanda Is Nothing Then
                        oItem.Dispose()
                        Continue For
                    End If
                    oItem.Detalle = CData.FiltrarDataTable(DetalleComanda, "IDTransaccion=" & oRow("IDTransaccion"))
                    oItem.Comanda = oRow
                    oItem.Cargar()

                    AddHandler oItem.EstadoCambiado, AddressOf EstadoCambiado
                    ' The card is added through CMultihilo together with the parent form, not
                    ' directly to the panel.
                    CMultihilo.FlowLayoutPanelAddControl(Me.ParentForm, flpComandas, oItem)
                End If

            Next

            ' Sets the polling interval at five seconds between passes.
            Thread.Sleep(5000)
        End While

    End Sub

    ''' <summary>
    ''' Starts the polling thread, or keeps the one still running; it shares Bandera.
    ''' </summary>
    Sub Iniciar()
        Bandera = True

        If Tarea IsNot Nothing AndAlso Tarea.IsAlive Then
            Exit Sub
        End If

        Tarea = New Thread(AddressOf Listar2)
        Tarea.Start()

    End Sub
    ''' <summary>
    ''' Does nothing if no thread was ever started. Otherwise it only clears the flag and does not
    ''' wait for the thread to end.
    ''' </summary>
    Sub Parar()

        If Tarea Is Nothing Then
            Exit Sub
        End If

        Bandera = False

    End Sub

End Class
