''' <summary>
''' A dialog that, for the deposit whose ID the caller sets before showing it, shows that deposit's
''' name and on save runs SpControlInventarioTPV with the entered date, note and option plus the
''' session's user, branch, deposit and terminal. Load calls Inicializar to fill the deposit. The
''' button strip routes "Guardar" to Procesar and "Salir" to Cancelar. After closing, the caller
''' reads Procesado and IDTransaccion.
''' </summary>
Public Class frmImportarProductoControlInventario

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDTransaccion As Integer
    Public Property IDDeposito As Integer
    Public Property IDSucursal As Integer
    Public Property Procesado As Boolean

    'TABLAS
    Dim vdtDeposito As DataTable

    Sub Inicializar()

        Me.KeyPreview = True
        ' Enter is handled in KeyUp instead, which moves focus to the next control.
        Me.AcceptButton = New Button()

        'Funciones
        CargarInformacion()
        txtObservacion.Focus()

    End Sub

    Sub CargarInformacion()

        vdtDeposito = CSistema.ExecuteToDataTable("Select * From VDeposito Where IDEntidad=" & vgIDEntidad & " And ID=" & IDDeposito, "", 30, True, True, True)
        ' Rows(0) throws if no deposit matches, so IDDeposito and vgIDEntidad must be set before
        ' the form loads.
        txtDeposito.Text = vdtDeposito.Rows(0)("Suc-Dep").ToString

    End Sub

    Sub Procesar()

        Dim SQL As String = "Exec SpControlInventarioTPV "

        ' The form's deposit goes as @IDDepositoOperacion, while the session deposit goes
        ' separately as @IDDeposito.
        CSistema.ConcatenarParametro(SQL, "@IDDepositoOperacion", IDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@InventarioDiferencia", rdbOpciones.EditValue, False)

        'Agregamos los demas parametros
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)

        'Ejecutamos
        Dim dtRes As DataRow : dtRes = Nothing
        ' If the call fails, nothing is shown here and Procesado keeps its earlier value.
        If CSistema.ExecuteToDataTable(dtRes, SQL, "", 30) = False Then

        Else
            'Informamos si hubiese problema
            If CBool(dtRes("Procesado")) = False Then
                MessageBox.Show(dtRes("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Else
                IDTransaccion = dtRes("IDTransaccion")
                Procesado = True
            End If
        End If

        ' The form closes on every path, success or not.
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmImportarProductoControlInventario_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Enter Then
            CSistema.SelectNextControl(Me, e.KeyCode)
        End If
    End Sub

    Private Sub frmImportarProductoControlInventario_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        ' Routing matches caption text, so renaming a button breaks it.
        Select Case e.Button.Properties.Caption
            Case "Guardar"
                Call Procesar()
            Case "Salir"
                Call Cancelar()
        End Select
    End Sub
End Class
