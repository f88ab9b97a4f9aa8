' Registers a new company account in the licensing database from a DevExpress form. Load calls
' Inicializar, which fills the rubro and city lists, generates the company code and shows the
' hardware terminal code. The accept button starts disabled and is switched on through the terms
' checkbox. Leaving the RUC box adds or checks its verifier digit and then fetches the business
' name from the RUC database. Procesar calls SPRegistrarCuenta, builds an encrypted licence from
' the new company's Empresa and Conexion rows, stores it on the Empresa row and, on success, fills
' the public properties before closing.
Imports DevExpress.XtraEditors
Imports System.Text.RegularExpressions
Public Class frmRegistro

    'CLASES
    Dim CSistema As New CSistema
    Dim CInfoHardware As New CInfoHardware


    Public Sub Inicializar()

        ' Starts disabled so that the terms checkbox must be toggled once before Procesar can run.
        btnAceptar.Enabled = False

        CargarInformacion()

    End Sub

    Sub CargarInformacion()

        'Rubro
        CSistema.SqlToComboBox(cbxRubro, "Select 'ID'=IDRubro, Descripcion From Rubro Order By 1", VGCadenaConexionLicencia, True)


        'Ciudad
        CSistema.SqlToComboBox(cbxCiudad, "Select 'ID'=IDCiudad, Descripcion From Ciudad Order By 2", VGCadenaConexionLicencia, True)

        ' The code is generated once per form load, and the same text is sent as @Codigo and later
        ' shown to the user to keep.
        txtCodigo.Text = GenerarCadena(5)

        txtTerminal.EditValue = CInfoHardware.CODIGO

    End Sub


    Sub Procesar()

        ' Every form field goes into the procedure call as a named parameter, and the terminal
        ' code is read from CInfoHardware rather than from txtTerminal.
        Dim SQL As String = "exec SPRegistrarCuenta"
        CSistema.ConcatenarParametro(SQL, "@RUC", CSistema.ObtenerValorControl(txtRUC), False)
        CSistema.ConcatenarParametro(SQL, "@RazonSocial", CSistema.ObtenerValorControl(txtRazonSocial), False)
        CSistema.ConcatenarParametro(SQL, "@NombreFantasia", CSistema.ObtenerValorControl(txtNombreFantasia), False)
        CSistema.ConcatenarParametro(SQL, "@Correo", CSistema.ObtenerValorControl(txtCorreo), False)
        CSistema.ConcatenarParametro(SQL, "@Direccion", CSistema.ObtenerValorControl(txtDireccion), False)
        CSistema.ConcatenarParametro(SQL, "@Codigo", CSistema.ObtenerValorControl(txtCodigo), False)
        CSistema.ConcatenarParametro(SQL, "@IDRubro", CSistema.ObtenerValorControl(cbxRubro), False)
        CSistema.ConcatenarParametro(SQL, "@IDCiudad", CSistema.ObtenerValorControl(cbxCiudad), False)
        CSistema.ConcatenarParametro(SQL, "@Contacto", CSistema.ObtenerValorControl(txtContacto), False)
        CSistema.ConcatenarParametro(SQL, "@Telefono", CSistema.ObtenerValorControl(txtCelular), False)
        CSistema.ConcatenarParametro(SQL, "@CodigoTerminal", CInfoHardware.CODIGO, False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, VGCadenaConexionLicencia, 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim row As DataRow = dt.Rows(0)

        ' The procedure reports the outcome in its first row: Procesado decides the branch,
        ' Mensaje carries the rejection text, and IDEmpresa identifies the new company.
        If row("Procesado") = False Then
            MessageBox.Show(row("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim IDEmpresa As Integer = row("IDEmpresa")

            Dim dtEmpresa As DataTable = CSistema.ExecuteToDataTable("Select * From Empresa Where ID=" & IDEmpresa, VGCadenaConexionLicencia, 30, False, True, True)
            Dim dtConexion As DataTable = CSistema.ExecuteToDataTable("Select * From Conexion Where IDEmpresa=" & IDEmpresa, VGCadenaConexionLicencia, 30, False, True, True)

            Dim auxAux = "TPV"
            ' The licence text is "TPV^" followed by the Empresa table and the Conexion table,
            ' each flattened by dt2string, and the three parts are separated by "^" before
            ' encryption with vgKey.
            Dim aux As String = auxAux + "^" + dt2string(dtEmpresa) + "^" + dt2string(dtConexion)
            aux = CEn.Encrypt(aux, vgKey)

            ' Apostrophes in the encrypted text are doubled so the value stays inside the SQL
            ' string literal.
            SQL = "Update Empresa Set Licencia='" & aux.Replace("'", "''") & "' Where ID=" & IDEmpresa

            Dim Res As Integer = CSistema.ExecuteNonQuery(SQL, VGCadenaConexionLicencia, 10, True)

            ' A result of 0 means no Empresa row was updated: the account exists, but it has no
            ' licence stored.
            If Res = 0 Then
                MessageBox.Show("Su cuenta ha sido generada, pero se produjo un error al activar su cuenta. Favor si contacta a soporte para solucionar el inconveniente", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' These properties are filled only on success, so a caller that reads Seleccionado
                ' after the form closes can tell whether registration finished.
                Seleccionado = True

                Usuario = CSistema.ObtenerValorControl(txtRUC)
                Codigo = CSistema.ObtenerValorControl(txtCodigo)
                Ciudad = cbxCiudad.Text
                FGCrearArchivoCredenciales(Usuario, Codigo)

                MessageBox.Show("Su cuenta fue registrada! Por favor guarde su codigo de empresa en algun lugar, se le pedira en el futuro. Codigo: " & txtCodigo.EditValue, "Registro", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Flattens a table into "[col=val&amp;col=val|col=val...]", with "&amp;" between columns and
    ''' "|" between rows. For example, rows (1,A) and (2,B) with columns ID and Nombre give
    ''' "[ID=1&amp;Nombre=A|ID=2&amp;Nombre=B]", and a table with no rows gives "[]".
    ''' </summary>
    Public Function dt2string(ByVal dt As DataTable) As String

        Dim cadena As String = "["

        For i As Integer = 0 To dt.Rows.Count - 1
            For j As Integer = 0 To dt.Columns.Count - 1
                If i = 0 Then
                    If j = 0 Then
                        cadena &= dt.Columns(j).ColumnName & "=" & dt.Rows(i)(j)
                    Else
                        cadena &= "&" & dt.Columns(j).ColumnName & "=" & dt.Rows(i)(j)
                    End If
                Else
                    If j = 0 Then
                        cadena &= "|" & dt.Columns(j).ColumnName & "=" & dt.Rows(i)(j)
                    Else
                        cadena &= "&" & dt.Columns(j).ColumnName & "=" & dt.Rows(i)(j)
                    End If
                End If
            Next
        Next

        cadena &= "]"

        Return cadena

    End Function


    Public Event ClienteSeleccionado(ByVal vIDCliente As Integer)
    Public Event ClienteLimpiar()

    Public Property Usuario As String = ""
    Public Property Codigo As String = ""
    Public Property Ciudad As String = ""
    Public Property Seleccionado As Boolean


    ''' <summary>
    ''' Only the RUC path runs when vIDCliente is 0; any other value leaves the method without doing
    ''' anything.
    ''' </summary>
    Public Sub Seleccionar(Optional ByVal vIDCliente As Integer = 0)

        Dim mensaje As String = ""

        'Por RUC
        If vIDCliente = 0 Then

            If IsNothing(txtRUC.EditValue) = True Then
                Exit Sub
            End If

            'Si no mando nada, no realizamos nada
            If txtRUC.EditValue.ToString = "" Then
                Exit Sub
            End If

            'Verificar ruc
            mensaje = txtRUC.EditValue.ToString.Trim
            If mensaje.Contains("-") = False Then
                ' A RUC typed without a hyphen gets "-" plus the computed verifier digit appended,
                ' and the box is rewritten. A RUC with a hyphen is only checked.
                mensaje = mensaje & "-" & CSistema.RetornarDigitoVerificador(mensaje).ToString
                txtRUC.Text = mensaje
            Else
                If Not CSistema.ValidarDigitoVerificador(mensaje, True, True) Then
                    Exit Sub
                End If
            End If

        End If

    End Sub


    Private Function GenerarCadena(ByVal numeroCaracteres As Integer) As String
        ' The pool holds 35 entries: the letters A to Z (character codes 65 to 90) followed by the
        ' digits 1 to 9, with zero left out.
        Dim caracteres(0) As String
        Dim indice As Integer = 0

        For i As Integer = 65 To 90
            ReDim Preserve caracteres(indice)
            caracteres(indice) = Chr(i)
            indice = indice + 1
        Next

        For x As Integer = 1 To 9
            ReDim Preserve caracteres(indice)
            caracteres(indice) = (x)
            indice = indice + 1
        Next

        Dim cadena As String = String.Empty

        Dim generador As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim bytes(3) As Byte
        Dim numero As Integer

        ' The loop runs from 0 through numeroCaracteres inclusive, so GenerarCadena(5) yields six
        ' characters.
        For i As Integer = 0 To numeroCaracteres
            generador.GetBytes(bytes)
            ' Four random bytes form an unsigned 32-bit value, and taking it mod 35 picks an index
            ' from 0 to 34 in the pool.
            numero = CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(caracteres.Length))
            cadena += caracteres(numero)
        Next
        Return cadena
    End Function


    Function ValidarCorreo(ByVal correo As String) As Boolean

        Dim pattern As String = "^[a-zA-Z0-9._%+-]+@[a-zA-Z0-9.-]+\.[a-zA-Z]{2,}$"
        Dim rgx As Regex = New Regex(pattern)

        If rgx.IsMatch(correo) Then
            Return True
        Else
            Return False
        End If

    End Function

    Function ValidarCelular(ByVal numero As String) As Boolean

        ' Accepts ten digits starting with "09" or nine digits starting with "9", such as
        ' "0981123456" or "981123456".
        Dim pattern As String = "^(09\d{8}|9\d{8})$"
        Dim rgx As Regex = New Regex(pattern)

        If rgx.IsMatch(numero) Then
            Return True
        Else
            Return False
        End If

    End Function


    Sub Limpiar()

        txtRUC.ResetText()
        txtRazonSocial.ResetText()

        ' Listeners are told that the client data was cleared.
        RaiseEvent ClienteLimpiar()

    End Sub

    Sub ListarSugerencias()

        Dim SQL As String = ""

        If txtRUC.EditValue = "" Then
            MessageBox.Show("Ingrese un numero de ruc válido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            ' Runs after Seleccionar, so the RUC looked up already carries any verifier digit that
            ' was appended. Apostrophes are doubled for the SQL literal.
            SQL = "Select Ruc, RazonSocial From Cliente Where Ruc ='" & txtRUC.EditValue.ToString.Replace("'", "''") & "'"
            Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, VGCadenaConexionRUC, 30, False, True, True)

            If dt Is Nothing Then
                Exit Sub
            End If

            If dt.Rows.Count > 0 Then
                txtRazonSocial.EditValue = dt.Rows(0).Item("RazonSocial").ToString
            Else
                MessageBox.Show("Ingrese un numero de ruc válido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' An unknown RUC clears both the RUC and the business name.
                Limpiar()
                Exit Sub
            End If

        End If

    End Sub

    Private Sub frmRegistro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtRUC_LostFocus(sender As Object, e As EventArgs) Handles txtRUC.LostFocus
        ' An empty RUC skips both the verifier-digit step and the lookup.
        If txtRUC.EditValue = "" Then Exit Sub
        Seleccionar()
        ListarSugerencias()
    End Sub

    Private Sub txtRUC_TextChanged(sender As Object, e As EventArgs) Handles txtRUC.TextChanged
        ' Programmatic changes, such as Seleccionar rewriting the RUC during LostFocus, happen
        ' without focus and so do not clear the business name.
        If txtRUC.Focused = False Then
            Exit Sub
        End If

        'Cuando se cambia el contenido, se pierde la informacion del cliente por lo tanto debemos limpiar objetos
        txtRazonSocial.ResetText()
        RaiseEvent ClienteLimpiar()

    End Sub

    Private Sub txtRUC_KeyUp(sender As Object, e As KeyEventArgs) Handles txtRUC.KeyUp, txtRazonSocial.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Seleccionar()
        End Select
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Procesar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub txtCorreo_LostFocus(sender As Object, e As EventArgs) Handles txtCorreo.LostFocus
        ' A valid address or an empty box is accepted; any other text is rejected and cleared.
        If ValidarCorreo(txtCorreo.Text) = True Then Exit Sub
        If txtCorreo.Text = "" Then Exit Sub
        MessageBox.Show("Correo electrónico no válido: debe de ingresar con el siguiente formato xxxx@xxx.com")
        txtCorreo.ResetText()
    End Sub

    Private Sub txtCelular_LostFocus(sender As Object, e As EventArgs) Handles txtCelular.LostFocus
        If ValidarCelular(txtCelular.Text) = True Then Exit Sub
        If txtCelular.Text = "" Then Exit Sub
        MessageBox.Show("Nro de celular no válido")
        txtCelular.ResetText()
    End Sub

    Private Sub chkTerminos_CheckedChanged(sender As Object, e As EventArgs) Handles chkTerminos.CheckedChanged
        ' Each change flips the button's state without reading the checkbox, so the first change
        ' after Inicializar enables it.
        If btnAceptar.Enabled = False Then
            btnAceptar.Enabled = True
            Exit Sub
        End If
        If btnAceptar.Enabled = True Then
            btnAceptar.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim frm As New frmContactoSoporte
        FGMostrarFormulario(Me, frm, "Soporte", FormBorderStyle.SizableToolWindow, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

End Class
