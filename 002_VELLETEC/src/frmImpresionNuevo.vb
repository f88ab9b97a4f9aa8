' Lets the user pick a print document belonging to the current entity (vgIDEntidad), shows that
' document's observation, and saves a new print form entry with a description. On load,
' Inicializar calls CargarDocumento, which fills dtImpresion and the document combo. Each change
' of the combo selection looks up the selected ID in dtImpresion to show its observation. Guardar
' sends the selected ID and the description to SpFormularioImpresion as an insert and shows the
' returned Mensaje. Procesado tells the caller whether the insert succeeded.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.XtraEditors.Controls

Public Class frmImpresionNuevo

    Dim CSistema As New CSistema
    ''' <summary>
    ''' The caller reads this after the form closes: it is true only after the procedure reports
    ''' success, and false after Cancel or a rejected save.
    ''' </summary>
    Public Property Procesado As Boolean = False
    ''' <summary>
    ''' Filled by CargarDocumento; MostrarObservacion expects it to hold a row for every ID the
    ''' combo offers.
    ''' </summary>
    Public Property dtImpresion As DataTable

    Sub Inicializar()

        'Otros
        Me.KeyPreview = True
        ' A new Button that is never added to the form, so Enter fires no visible button; the
        ' KeyUp handler moves focus instead.
        Me.AcceptButton = New Button

        'Funciones
        CSistema.InicializaControles(Me)

        'Cargar
        CargarDocumento()

        'Foco
        cbxDocumento.Focus()
    End Sub

    Sub CargarDocumento()

        Dim consulta As String = "Exec SpImpresion @IDEntidad=" & vgIDEntidad
        dtImpresion = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

        If dtImpresion Is Nothing Then
            Exit Sub
        End If

        Dim dtDocumentos As DataTable = CSistema.ExecuteToDataTable("Select 'ID'=IDImpresion, Descripcion From Impresion Where IDEntidad=" & vgIDEntidad, "", 30, True, True, True)
        CSistema.SqlToComboBox(cbxDocumento, dtDocumentos, "ID", "Descripcion")
        ' Selecting the first item changes EditValue, so the observation for that item is shown at
        ' once.
        cbxDocumento.ItemIndex = 0

    End Sub

    Sub Guardar()

        'Validaciones
        If txtDescripcion.EditValue = "" Then
            MessageBox.Show("Ingrese una descripcion para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim consulta As String = "Exec SpFormularioImpresion "
        CSistema.ConcatenarParametro(consulta, "@IDImpresion", CStr(cbxDocumento.EditValue), False)
        CSistema.ConcatenarParametro(consulta, "@Descripcion", CStr(txtDescripcion.EditValue), False)
        CSistema.ConcatenarParametro(consulta, "@Operacion", CSistema.NUMOperacionesABM.INS.ToString(), False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

        ' No table and an empty table both get the same generic error, and the form stays open.
        If dt Is Nothing Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The procedure's first row carries Procesado and Mensaje. The message is shown either
        ' way, but only success closes the form.
        If dt.Rows(0)("Procesado") = True Then

            MessageBox.Show(dt.Rows(0)("Mensaje"), "Informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Procesado = True

            Me.Close()

        Else
            MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Procesado = False
        End If

    End Sub

    Sub MostrarObservacion()

        'Limpiamos
        txtObservacion.Text = Nothing

        'Buscamos la observacion de la impresion
        txtObservacion.Text = dtImpresion.Select("IDImpresion=" & cbxDocumento.EditValue)(0)("Observacion").ToString

        'Foco
        txtDescripcion.Focus()

    End Sub

    Private Sub frmImpresionNuevo_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Enter moves focus to the next control rather than submitting the form.
        If e.KeyCode = Keys.Enter Then
            CSistema.SelectNextControl(Me, e.KeyCode)
        End If
    End Sub

    Private Sub frmImpresionNuevo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Guardar()
    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Procesado = False
        Me.Close()
    End Sub

    Private Sub cbxDocumento_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbxDocumento.EditValueChanged
        MostrarObservacion()
    End Sub
End Class
