' Shows one order as a card: Cargar fills the labels from the Comanda row, sets Estado and lists
' the Detalle rows in a grouped grid. Assigning Estado repaints the button and status picture
' through CambiarEstadoComanda, and the PENDIENTE stage starts a background thread that blinks
' them until the stage changes or the control is disposed. Pressing the button sends the current
' stage to SpComandaOperacion, copies the returned times and stage back into Comanda, and raises
' EstadoCambiado. Two timers refresh the waiting and preparation clocks, each only in its own
' stages. Comanda and Detalle must be set before Cargar runs.
Imports System.Threading

Public Class ocxComanda

#Region "COMANDA"

    Dim CSistema As New CSistema
    Dim CMultiHilo As New CMHilo

#Region "PROPIEDADES"
    Public Property Comanda As DataRow
    Public Property Detalle As DataTable
    Public Property Color As Color

    Public Enum ENUMEstado
        SINESTADO = 0
        PENDIENTE = 1
        ESPERA = 2
        PROCESO = 3
        TERMINADO = 4
        ENTREGADO = 5
    End Enum
    ''' <summary>
    ''' Backing field for Estado; other code assigns through the property so the display stays in
    ''' step with the stage.
    ''' </summary>
    Dim EstadoValue As ENUMEstado
    ''' <summary>
    ''' The setter repaints even when the value is unchanged, so assigning PENDIENTE again raises
    ''' the blink flag again.
    ''' </summary>
    Public Property Estado As ENUMEstado
        Get
            Return EstadoValue
        End Get
        Set(value As ENUMEstado)
            EstadoValue = value
            CambiarEstadoComanda()
        End Set
    End Property

    Public Event Preparando(ID As Integer)
    Public Event EstadoCambiado()

#End Region

#Region "FUNCIONES"

    Public Sub Cargar()

        lblOrden.Text = Comanda("Orden").ToString
        lblMesa.Text = Comanda("Mesa").ToString
        lblFechaHora.Text = Comanda("HoraEntrada").ToString
        lblTicket.Text = Comanda("Ticket").ToString
        ' The row holds the stage as a number, converted to the enum here; going through the
        ' property paints the button and picture before the grid is filled.
        Estado = Comanda("Estado")

        ListarDetalle()

        'Tiempo de espera
        tMinutosEspera.Enabled = True

        ' On load only a PROCESO order starts the preparation clock; for other stages Operacion
        ' enables it later.
        If Estado = ENUMEstado.PROCESO Then
            'Tiempo de preparacion
            tMinutosPreparacion.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Shared by the window's thread and the blink thread: CambiarEstadoComanda, Disposed and
    ''' IniciarComportamientoPendiente write it, and the loop reads it once per second.
    ''' </summary>
    Dim vComportamientoPendiente As Boolean
    Dim Tarea As Threading.Thread = Nothing
    Public Sub CambiarEstadoComanda()

        ' SINESTADO matches no case, so the display and the blink flag stay as they were.
        Select Case Estado
            Case ENUMEstado.PENDIENTE
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.White)
                CMultiHilo.ButtonText(Me.ParentForm, btnOperacion, "ATENDER")
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Blanco)
                IniciarComportamientoPendiente()

            Case ENUMEstado.ESPERA
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.Yellow)
                CMultiHilo.ButtonText(Me.ParentForm, btnOperacion, "PROCESAR")
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Amarillo)
                vComportamientoPendiente = False

            Case ENUMEstado.PROCESO
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.Cyan)
                CMultiHilo.ButtonText(Me.ParentForm, btnOperacion, "TERMINAR")
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Azul)
                vComportamientoPendiente = False

            Case ENUMEstado.TERMINADO
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.Green)
                CMultiHilo.ButtonText(Me.ParentForm, btnOperacion, "ENTREGAR")
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Verde)
                vComportamientoPendiente = False

            Case ENUMEstado.ENTREGADO
                ' ENTREGADO hides the whole card; the calls after it still update the hidden
                ' button and picture.
                Me.Visible = False
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.Blue)
                CMultiHilo.ButtonText(Me.ParentForm, btnOperacion, "FINIQUITAR")
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Blanco)
                vComportamientoPendiente = False

        End Select

    End Sub

    Public Sub Operacion()
        Dim SQL As String = "Exec SpComandaOperacion"
        ' Each parameter is appended as text onto the Exec statement, in this order.
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", Comanda("IDTransaccion"), False)
        ' The stage goes by name, for example "ESPERA", not by its number.
        CSistema.ConcatenarParametro(SQL, "@EstadoActual", Estado.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        Dim Tabla As DataRow = Nothing
        ' If the call fails the method returns with the stage, times and timers untouched and
        ' shows nothing itself.
        If CSistema.ExecuteToDataTable(Tabla, SQL, "", 30) = False Then

            Exit Sub
        End If

        ' A rejected operation shows the server's Mensaje and leaves the stage unchanged.
        If Not CBool(Tabla("Procesado")) Then
            MessageBox.Show(Tabla("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' This tests the stage before the reply is applied, so pressing PROCESAR in ESPERA starts
        ' the preparation clock and a press in any other stage stops it.
        If Estado = ENUMEstado.ESPERA Then
            tMinutosPreparacion.Enabled = True
        Else
            tMinutosPreparacion.Enabled = False
        End If

        ' The server's times replace the local ones, so the clocks are measured from them.
        Comanda("HoraInicio") = Tabla("HoraInicio")
        Comanda("HoraEntrada") = Tabla("HoraEntrada")

        'Pendiente
        Dim NuevoEstado As ENUMEstado = ENUMEstado.PENDIENTE
        ' The new stage is collected first and assigned to Estado once, after the flags.
        ' Each flag below that is true overrides the one before it, so the last true flag wins.
        Comanda("Estado") = ENUMEstado.PENDIENTE
        'Pendiente En Espera
        If CBool(Tabla("EnEspera")) Then
            NuevoEstado = ENUMEstado.ESPERA
            Comanda("Estado") = ENUMEstado.ESPERA
        End If
        'Pendiente Preparando
        If CBool(Tabla("EnProceso")) Then
            NuevoEstado = ENUMEstado.PROCESO
            Comanda("Estado") = ENUMEstado.PROCESO
        End If
        'Pendiente Terminado
        If CBool(Tabla("Terminado")) Then
            NuevoEstado = ENUMEstado.TERMINADO
            Comanda("Estado") = ENUMEstado.TERMINADO
        End If
        'Pendiente Entregado
        If CBool(Tabla("Entregado")) Then
            NuevoEstado = ENUMEstado.ENTREGADO
            Comanda("Estado") = ENUMEstado.ENTREGADO
        End If
        ' One assignment repaints once. Example: EnEspera and EnProceso true, the rest false,
        ' gives PROCESO; all four false gives PENDIENTE, which starts blinking again.
        Estado = NuevoEstado

        'Evento
        RaiseEvent EstadoCambiado()

    End Sub

    Public Sub ListarDetalle()

        ' The settings below look up Tipo, Producto and Cantidad by name, so Detalle must carry
        ' those columns.
        CSistema.dtToGrid(dgv, Detalle)

        'CONFIGURACIONES GENERALES

        dgv.OptionsBehavior.Editable = False
        'Color de fila al seleccionarlo (Sin seleccion)
        dgv.OptionsSelection.EnableAppearanceFocusedCell = True
        dgv.Appearance.FocusedRow.BackColor = Color.Transparent
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
        'Ocultar Agrupacion
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowColumnHeaders = False
        dgv.OptionsView.ShowGroupPanel = False
        'Permiso multiselecion
        dgv.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        dgv.OptionsSelection.EnableAppearanceHideSelection = True
        'Letra mas Pequeña
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8, FontStyle.Regular)
        'GRUPOS
        dgv.RowHeight = 25
        ' Rows are grouped by Tipo, and each group becomes a heading row styled below.
        dgv.Columns("Tipo").Group()

        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Bold)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black

        dgv.Appearance.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        ' "{1}" makes the group row show only the group's value, without the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30

        'Ancho de Columnas

        'OCULTAR COLUMNAS PREDETERMINADAS
        CSistema.DataGridColumnasOculas(dgv, {"IDTransaccion", "Observacion", "Estado"})

        'ALINEAR COLUMNAS NUMERICAS A LA DERECHA
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 1)

        'ALINEAR COLUMNAS AL CENTRO
        CSistema.DataGridColumnasCentradas(dgv, {"Cantidad"})

        'Expandir todos los grupos
        dgv.ExpandAllGroups()

        Dim MargenTotal As Integer = 10
        'Quitar el Width padre para poder editar los hijos
        dgv.OptionsView.ColumnAutoWidth = False
        dgv.Columns("Cantidad").Width = 30

        ' Producto takes the width the grid has left; for a grid 300 wide it gets 300 - (10 + 30)
        ' = 260.
        dgv.Columns("Producto").Width = GridControl1.Size.Width - (MargenTotal + dgv.Columns("Cantidad").Width)

        'Editar columna
        'Columna Memo
        Dim MemoEdit As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        dgv.Columns("Producto").ColumnEdit = MemoEdit
        MemoEdit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        ' Memo editors together with automatic row height let long product text wrap onto more
        ' lines instead of being cut off.
        dgv.OptionsView.RowAutoHeight = True
        Dim MemoEditCantidad As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        MemoEditCantidad.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        dgv.Columns("Cantidad").ColumnEdit = MemoEditCantidad
        dgv.OptionsView.RowAutoHeight = True

    End Sub

    Public Sub IniciarComportamientoPendiente()
        vComportamientoPendiente = True
        ' A loop that is still running keeps blinking under the same flag, so no second thread
        ' starts, and setting the flag to False stops it.
        If Tarea IsNot Nothing AndAlso Tarea.IsAlive Then Exit Sub
        Tarea = New Threading.Thread(AddressOf ComportamientoPendiente)
        ' A background thread does not keep the application alive when the window closes.
        Tarea.IsBackground = True
        Tarea.Start()
    End Sub

    Dim vAlternado As Boolean
    Public Sub ComportamientoPendiente()

        While vComportamientoPendiente = True
            ' vAlternado starts False, so the first pass paints red; with the one-second sleep, a
            ' full red-white cycle takes two seconds.
            If vAlternado = True Then
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Blanco)
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.White)
                vAlternado = False
            Else
                CMultiHilo.XPictureEdit(Me.ParentForm, picEstado, My.Resources.Rojo)
                CMultiHilo.ButtonBackColor(Me.ParentForm, btnOperacion, Color.Red)
                vAlternado = True
            End If

            Threading.Thread.Sleep(1000)
        End While

    End Sub

    Public Sub CalcularTiempoEspera()

        Select Case Estado
            Case ENUMEstado.PENDIENTE, ENUMEstado.ESPERA

                Dim TimeInicial As TimeSpan
                TimeInicial = Comanda("Hora")
                ' Only the clock time of day is used. Example: entry 13:50:00 and now 14:15:30
                ' give a span of 25 minutes 30 seconds, shown as hours and minutes.
                Dim TimeFinal As New TimeSpan(Now.Hour, Now.Minute, Now.Second)
                Dim TimeResult As TimeSpan

                TimeResult = TimeFinal.Subtract(TimeInicial)
                ' Seconds are dropped; only hours and minutes are shown, each passed through
                ' CSistema.DosDigit.
                lblMinitoEspera.Text = CSistema.DosDigit(TimeResult.Hours) & ":" & CSistema.DosDigit(TimeResult.Minutes)

        End Select

    End Sub

    Public Sub CalcularTiempoPreparacion()

        Select Case Estado
            Case ENUMEstado.PROCESO

                Dim TimeInicial As TimeSpan
                TimeInicial = Comanda("HoraInicio")
                Dim TimeFinal As New TimeSpan(Now.Hour, Now.Minute, Now.Second)
                Dim TimeResult As TimeSpan

                TimeResult = TimeFinal.Subtract(TimeInicial)
                lblMinitoPreparacion.Text = CSistema.DosDigit(TimeResult.Hours) & ":" & CSistema.DosDigit(TimeResult.Minutes)
            ' In other stages the label keeps the last value it was given.
            Case Else
                Exit Sub
        End Select

    End Sub

#End Region

#Region "EVENTOS"

    Private Sub dgv_RowStyle(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle

    End Sub

    Private Sub btnOperacion_Click(sender As System.Object, e As System.EventArgs) Handles btnOperacion.Click
        Operacion()
    End Sub

    Private Sub tMinutosEspera_Tick(sender As System.Object, e As System.EventArgs) Handles tMinutosEspera.Tick
        CalcularTiempoEspera()
    End Sub

    Private Sub tMinutosPreparacion_Tick(sender As System.Object, e As System.EventArgs) Handles tMinutosPreparacion.Tick
        CalcularTiempoPreparacion()
    End Sub

    Private Sub ocxComanda_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' The blink loop sees the cleared flag within a second and ends its thread.
        vComportamientoPendiente = False
    End Sub

    ''' <summary>
    ''' Restarts blinking when the flag is still set but no loop thread is running.
    ''' </summary>
    Private Sub tPendiente_Tick(sender As System.Object, e As System.EventArgs) Handles tPendiente.Tick
        ' The loop runs on its own thread: run on the timer's (the window's) thread it froze the monitor.
        If vComportamientoPendiente AndAlso (Tarea Is Nothing OrElse Not Tarea.IsAlive) Then IniciarComportamientoPendiente()
    End Sub

#End Region

#End Region

End Class
