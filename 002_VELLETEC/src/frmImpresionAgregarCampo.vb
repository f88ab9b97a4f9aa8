''' <summary>
''' Dialog that lists the columns of the database view named by Vista and adds the chosen one as a
''' field of a print form. Loading fills the grid from sys.columns, minus IDEntidad and
''' IDTransaccion. Accept sends the focused column, the sample text and the Detalle flag to
''' SpDetalleFormularioImpresion with operation INS. Callers set Vista, IDFormularioImpresion and
''' Detalle before showing it, then read Seleccionado.
''' </summary>
Public Class frmImpresionAgregarCampo

    'CLASES
    Dim Sistema As New CSistema
    Property Seleccionado As Boolean = False
    Property Vista As String = ""
    Property IDFormularioImpresion As Integer = 0
    Property Detalle As Boolean = False

    Sub Inicializar()

        ' A new Button that is never added to the form becomes the accept button, so Enter does
        ' not run btnAceptar.
        Me.AcceptButton = New Button
        Me.KeyPreview = True

        'LISTAR
        Listar()

        'CONTROLES
        Sistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)
        lblCamposDisponibles.TabIndex = 0
        dgv.Focus()

    End Sub
    Sub Listar()

        ' Single quotes in Vista are doubled so the name stays inside the OBJECT_ID literal; an
        ' unknown view gives no rows and an empty grid.
        Dim sql As String = "SELECT name FROM sys.columns WHERE object_id = OBJECT_ID('dbo." & Replace(Vista, "'", "''") & "') "
        Dim dt As DataTable = Sistema.ExecuteToDataTable(sql, "", 30, False, True, True)

        dt = Sistema.FiltrarDataTable(dt, "name<>'IDEntidad' And name<>'IDTransaccion' ")

        Sistema.dtToGrid(dgv, dt)

    End Sub
    Sub Procesar()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un campo para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim Mensaje As String

        'Ejecutar el SP
        Dim sql As String = "Exec SpDetalleFormularioImpresion "

        'Otros Parametros
        Dim Campo As String
        ' Only the focused row is used, even if more rows are selected; its column name goes into
        ' both @NombreCampo and @Campo.
        Campo = dgv.GetFocusedRowCellDisplayText("name")

        'Parametros
        Sistema.ConcatenarParametro(sql, "@IDFormularioImpresion", IDFormularioImpresion, False)
        Sistema.ConcatenarParametro(sql, "@NombreCampo", Campo, False)
        Sistema.ConcatenarParametro(sql, "@Campo", Campo, False)
        Sistema.ConcatenarParametro(sql, "@Valor", txtEjemplo.Text.Trim, False)
        Sistema.ConcatenarParametro(sql, "@Detalle", Detalle.ToString, False)

        'Operacion
        Sistema.ConcatenarParametro(sql, "@Operacion", "INS", False)

        'Verificar el valor de retorno
        Dim dt As DataTable = Sistema.ExecuteToDataTable(sql, "", 30, True, True, True)

        ' A missing table or one with no rows means the procedure returned no status, so nothing
        ' counts as added.
        If dt Is Nothing Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'obtener el valor de retorno
        If dt.Rows(0)("Procesado") = True Then

            Mensaje = dt.Rows(0)("Mensaje")
            MessageBox.Show(Mensaje, "Informe", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Only this path sets Seleccionado to True and closes; on failure the dialog stays
            ' open for another try.
            Seleccionado = True
            Me.Close()

        Else

            Mensaje = dt.Rows(0)("Mensaje")
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Seleccionado = False

        End If

    End Sub
    Sub Cancelar()

        Me.Close()

    End Sub

    Private Sub frmImpresionAgregarCampo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click

        Procesar()

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click

        Cancelar()

    End Sub
End Class
