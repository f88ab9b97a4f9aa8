' Part of CSistema that drives record-editing forms. ControlBotonesRegistro has one overload for
' WinForms buttons and one for DevExpress buttons. Each moves a form's toolbar into a state:
' Inicial, NUEVO, CONSULTA, LISTADO, ModificacionSorteoEmitido or CONSULTANUEVO. It then makes the
' listed editors editable or locked to match. The remaining helpers work on the same control sets:
' they clear editors to empty defaults, give editors a focus colour, build or grow Control arrays,
' and load DataRow values into controls. Controls are told apart by their runtime type name and
' mostly reached through late binding.
Imports VELLETEC.CSistemaBase
Imports VELLETEC.CUsuarios

Imports System.Net.Mail
Imports VELLETEC.SincronizarAcces
Imports System.Drawing.Printing
Imports VELLETEC.CCompras.CDetRecepcion
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Drawing

Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Partial Public Class CSistema
    Inherits CError

#Region " Declaraciones "

    ''' <summary>
    ''' Enabled buttons get bold text and disabled ones regular, keeping family and size; call it
    ''' after changing Enabled so the font matches.
    ''' </summary>
    Private Sub FormatoBoton(ByVal btn As System.Windows.Forms.Button)
        If Not btn.Enabled Then
            btn.Font = New System.Drawing.Font(btn.Font.FontFamily, btn.Font.Size, FontStyle.Regular)
        Else
            btn.Font = New System.Drawing.Font(btn.Font.FontFamily, btn.Font.Size, FontStyle.Bold)
        End If
    End Sub


    ''' <summary>
    ''' Sets the Enabled state of the seven toolbar buttons (and optionally Modificar/Eliminar) for
    ''' the given process, then locks or unlocks every control in ctrl. Only NUEVO unlocks editing;
    ''' every other state leaves ctrl read-only or disabled.
    ''' </summary>
    Sub ControlBotonesRegistro(ByVal Proceso As NUMHabilitacionBotonesRegistros, _
                                          ByVal btnNuevo As Button, ByVal btnGuardar As Button, _
                                          ByVal btnCancelar As Button, ByVal btnAnular As Button, _
                                           ByVal btnImprimir As Button, ByVal btnBuscar As Button, ByVal btnAsiento As Button, _
                                           ByRef ctrl() As Object, _
                                                Optional ByVal btnModificar As Button = Nothing, _
                                                Optional ByVal btnEliminar As Button = Nothing, _
                                                Optional ByVal ControlarFuncionNuevo As Boolean = True)
        ' Early exit: with ControlarFuncionNuevo left True, a NUEVO request while btnNuevo exists
        ' but is hidden returns without touching any button or control. Every other case jumps to
        ' Inicio.
        Try
            If ControlarFuncionNuevo = False Then GoTo Inicio
            If Proceso <> NUMHabilitacionBotonesRegistros.NUEVO Then GoTo Inicio
            If btnNuevo Is Nothing Then GoTo Inicio
            If btnNuevo.Visible Then GoTo Inicio

        Catch ex As Exception
            ' If evaluating the guard throws, the method still applies the new state instead of
            ' quitting.
            GoTo Inicio
        End Try
        Exit Sub

Inicio:

        ' Drives the editors: they become editable only where it ends up True. Any Proceso value
        ' not handled below leaves the buttons as they were but still locks the controls.
        Dim Modificacion As Boolean = False

        ' Missing optional buttons are replaced by throwaway unparented buttons, so the Select
        ' Case can set them without null checks.
        If btnModificar Is Nothing Then btnModificar = New System.Windows.Forms.Button
        If btnEliminar Is Nothing Then btnEliminar = New System.Windows.Forms.Button

        Dim pro As NUMHabilitacionBotonesRegistros
        Try
            Select Case Proceso
                Case NUMHabilitacionBotonesRegistros.Inicial
                    btnAnular.Enabled = False
                    btnImprimir.Enabled = False
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = False

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = False
                    btnEliminar.Enabled = False

                Case NUMHabilitacionBotonesRegistros.NUEVO
                    btnAnular.Enabled = False
                    btnImprimir.Enabled = False
                    btnBuscar.Enabled = False
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = False
                    btnGuardar.Enabled = True
                    btnCancelar.Enabled = True
                    ' Only this state opens the editors. For example, NUEVO gives TextBox.ReadOnly
                    ' = False and ComboBox.Enabled = True.
                    Modificacion = True

                    btnModificar.Enabled = False
                    btnEliminar.Enabled = False

                Case NUMHabilitacionBotonesRegistros.CONSULTA
                    btnAnular.Enabled = True
                    btnImprimir.Enabled = True
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = True
                    btnEliminar.Enabled = True

                Case NUMHabilitacionBotonesRegistros.LISTADO
                    btnAnular.Enabled = True
                    btnImprimir.Enabled = True
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = False

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = True
                    btnEliminar.Enabled = True

                Case NUMHabilitacionBotonesRegistros.ModificacionSorteoEmitido
                    btnAnular.Enabled = True
                    btnImprimir.Enabled = True
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = True
                    btnEliminar.Enabled = True
                ' Same button layout as NUEVO, but the editors stay locked.
                Case NUMHabilitacionBotonesRegistros.CONSULTANUEVO
                    btnAnular.Enabled = False
                    btnImprimir.Enabled = False
                    btnBuscar.Enabled = False
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = False
                    btnGuardar.Enabled = True
                    btnCancelar.Enabled = True

                    btnModificar.Enabled = False
                    Modificacion = False
                    btnEliminar.Enabled = False
            End Select

            Dim x As Integer = 0
            ' Matching is on the exact runtime type name, so a subclass with another name falls to
            ' Case Else and is only enabled or disabled. The outer Try means an exception from one
            ' control ends the loop there and leaves later controls as they were. A Nothing ctrl
            ' array throws here, after the buttons are already set.
            For x = 0 To ctrl.GetLength(0) - 1
                Select Case ctrl(x).GetType.Name
                    ' Plain and custom text editors are toggled through their read-only property
                    ' (ReadOnly or SoloLectura), so they stay readable and selectable rather than
                    ' greyed out.
                    Case Is = "TextBox"
                        ctrl(x).readonly = Not Modificacion
                    Case Is = "ocxTXTString"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxTXTNumeric"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxTXTDate"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ComboBox"
                        ctrl(x).enabled = Modificacion

                    Case Is = "ocxCBX"
                        ctrl(x).SoloLectura = Not Modificacion
                    ' ListView and TreeView stay usable; only their check boxes appear in an
                    ' editable state and disappear otherwise.
                    Case Is = "ListView"
                        ctrl(x).CheckBoxes = Modificacion
                    Case Is = "ocxTXTProveedor"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxTXTCliente"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxTXTProducto"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxFormaPago"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxFormaPagoLote"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxDesgloseBilletes"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxCargaCheque"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxCHK"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "ocxCotizacion"
                        ctrl(x).SoloLectura = Not Modificacion
                    Case Is = "TreeView"
                        ctrl(x).CheckBoxes = Modificacion
                    Case Else
                        ctrl(x).Enabled = Modificacion
                End Select
            Next

        Catch ex As Exception

        End Try
    End Sub


#End Region

#Region "Devexpress"

    ''' <summary>
    ''' DevExpress counterpart of the overload above, with the same early exit, button table and
    ''' Modificacion rule, applied to SimpleButton toolbars and XtraEditors.
    ''' </summary>
    Sub ControlBotonesRegistro(ByVal Proceso As NUMHabilitacionBotonesRegistros, _
                                           ByVal btnNuevo As DevExpress.XtraEditors.SimpleButton, ByVal btnGuardar As DevExpress.XtraEditors.SimpleButton, _
                                           ByVal btnCancelar As DevExpress.XtraEditors.SimpleButton, ByVal btnAnular As DevExpress.XtraEditors.SimpleButton, _
                                            ByVal btnImprimir As DevExpress.XtraEditors.SimpleButton, ByVal btnBuscar As DevExpress.XtraEditors.SimpleButton, ByVal btnAsiento As DevExpress.XtraEditors.SimpleButton, _
                                            ByVal ctrl() As Object, _
                                                 Optional ByVal btnModificar As DevExpress.XtraEditors.SimpleButton = Nothing, _
                                                 Optional ByVal btnEliminar As DevExpress.XtraEditors.SimpleButton = Nothing, _
                                                 Optional ByVal ControlarFuncionNuevo As Boolean = True)
        Try
            If ControlarFuncionNuevo = False Then GoTo Inicio
            If Proceso <> NUMHabilitacionBotonesRegistros.NUEVO Then GoTo Inicio
            If btnNuevo Is Nothing Then GoTo Inicio
            If btnNuevo.Visible Then GoTo Inicio

        Catch ex As Exception
            GoTo Inicio
        End Try
        Exit Sub

Inicio:

        Dim Modificacion As Boolean = False

        ' As above, absent optional buttons become detached SimpleButtons so the state table can
        ' set them unconditionally.
        If btnModificar Is Nothing Then btnModificar = New DevExpress.XtraEditors.SimpleButton
        If btnEliminar Is Nothing Then btnEliminar = New DevExpress.XtraEditors.SimpleButton

        Dim pro As NUMHabilitacionBotonesRegistros
        Try
            Select Case Proceso
                Case NUMHabilitacionBotonesRegistros.Inicial
                    btnAnular.Enabled = False
                    btnImprimir.Enabled = False
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = False

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = False
                    btnEliminar.Enabled = False


                Case NUMHabilitacionBotonesRegistros.NUEVO
                    btnAnular.Enabled = False
                    btnImprimir.Enabled = False
                    btnBuscar.Enabled = False
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = False
                    btnGuardar.Enabled = True
                    btnCancelar.Enabled = True
                    Modificacion = True

                    btnModificar.Enabled = False
                    btnEliminar.Enabled = False

                Case NUMHabilitacionBotonesRegistros.CONSULTA
                    btnAnular.Enabled = True
                    btnImprimir.Enabled = True
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = True
                    btnEliminar.Enabled = True

                Case NUMHabilitacionBotonesRegistros.LISTADO
                    btnAnular.Enabled = True
                    btnImprimir.Enabled = True
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = False

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = True
                    btnEliminar.Enabled = True

                Case NUMHabilitacionBotonesRegistros.ModificacionSorteoEmitido
                    btnAnular.Enabled = True
                    btnImprimir.Enabled = True
                    btnBuscar.Enabled = True
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = True
                    btnGuardar.Enabled = False
                    btnCancelar.Enabled = False

                    btnModificar.Enabled = True
                    btnEliminar.Enabled = True
                Case NUMHabilitacionBotonesRegistros.CONSULTANUEVO
                    btnAnular.Enabled = False
                    btnImprimir.Enabled = False
                    btnBuscar.Enabled = False
                    btnAsiento.Enabled = True

                    btnNuevo.Enabled = False
                    btnGuardar.Enabled = True
                    btnCancelar.Enabled = True

                    btnModificar.Enabled = False
                    Modificacion = False
                    btnEliminar.Enabled = False

            End Select

            Dim x As Integer = 0
            ' Unlike the WinForms loop, each control has its own Try. Only the four listed editor
            ' types are made read-only through their Properties; any other object has its Enabled
            ' switched.
            For x = 0 To ctrl.GetLength(0) - 1
                ' A control that fails is skipped, so the rest still get the new state.
                Try
                    Select Case ctrl(x).GetType.Name
                        Case Is = "TextEdit"
                            CType(ctrl(x), DevExpress.XtraEditors.TextEdit).Properties.ReadOnly = Not Modificacion
                        Case Is = "SpinEdit"
                            CType(ctrl(x), DevExpress.XtraEditors.SpinEdit).Properties.ReadOnly = Not Modificacion
                        Case Is = "DateEdit"
                            CType(ctrl(x), DevExpress.XtraEditors.DateEdit).Properties.ReadOnly = Not Modificacion
                        Case Is = "LookUpEdit"
                            CType(ctrl(x), DevExpress.XtraEditors.LookUpEdit).Properties.ReadOnly = Not Modificacion
                        Case Else
                            ctrl(x).Enabled = Modificacion
                    End Select
                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " Funciones "

    ''' <summary>
    ''' Resets only the direct children of Control; controls nested inside panels or group boxes are
    ''' not visited. Each type gets its own empty value: text is blanked, ListView items removed,
    ''' numeric editors set to "0", and date editors set to VGFechaHoraSistema as a short date
    ''' string.
    ''' </summary>
    Public Sub InicializaControles(ByVal Control As Control)
        Dim Contador As Object
        For Each Contador In Control.Controls
            If Contador.GetType.Name = "TextBox" Then
                Contador.Text = ""
            End If
            If Contador.GetType.Name = "ComboBox" Then
                Contador.Text = ""
            End If

            If Contador.GetType.Name = "ListView" Then
                Contador.ITEMS.CLEAR()
            End If
            'PARA EL CONTROL OCXTXTSTRING
            If Contador.GetType.Name = "ocxTXTString" Then
                Contador.texto = ""
            End If
            'PARA EL CONTROL OCXTXTNUMERIC
            If Contador.GetType.Name = "ocxTXTNumeric" Then
                Contador.texto = "0"
            End If
            'PARA EL CONTROL OCXTXTDATE
            If Contador.GetType.Name = "ocxTXTDate" Then
                Contador.setvalue(VGFechaHoraSistema.ToShortDateString)
            End If
            'PARA EL CONTROL OCXCBX
            If Contador.GetType.Name = "ocxCBX" Then
                Contador.texto = ""
            End If
            'PARA EL CONTROL OCXTXTCUENTACONTABLE
            If Contador.GetType.Name = "ocxTXTCuentaContable" Then
                ' The accounting-account control is reset through its own clear method rather than
                ' a text property.
                Contador.clear()
            End If
            'PARA EL statusbar
            If Contador.GetType.Name = "StatusStrip" Then
                Contador.text = ""
            End If

        Next
    End Sub

    ''' <summary>
    ''' Array overload for a chosen set of controls, WinForms or DevExpress. Types not listed are
    ''' left untouched, and a ToggleSwitch is reset to On, not Off.
    ''' </summary>
    Public Sub InicializaControles(ByVal ctrls() As Control)
        For Each fila As Object In ctrls
            Select Case fila.GetType.Name
                Case Is = "TextBox"
                    Dim c As TextBox
                    c = fila
                    c.Text = ""
                Case Is = "ComboBox"
                    Dim c As System.Windows.Forms.ComboBox
                    c = fila
                    c.Text = ""
                Case Is = "ListView"
                    Dim c As ListView
                    c = fila
                    c.Items.Clear()
                Case Is = "TextEdit"
                    Dim c As DevExpress.XtraEditors.TextEdit
                    c = fila
                    ' ResetText restores the editor's default text instead of assigning an empty
                    ' string.
                    c.ResetText()
                Case Is = "ToggleSwitch"
                    Dim c As DevExpress.XtraEditors.ToggleSwitch
                    c = fila
                    c.IsOn = True
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Gives ctr a font of the same family with the given size and style.
    ''' </summary>
    Public Sub CambiarFuenteControl(ByVal ctr As Control, ByVal Tamaño As Single, ByVal Estilo As FontStyle)
        ctr.Font = New Font(ctr.Font.FontFamily, Tamaño, Estilo)
    End Sub

    ''' <summary>
    ''' The behaviour the editors share: the one with the focus is painted in the focus colour
    ''' (vgColorFocus) and gets its own colour back when the focus leaves it.
    ''' </summary>
    Public Sub EstablecerComprotamientoControles(ByVal ctrls() As Control)
        ' The colour is captured per control when this runs, so Leave restores that value and
        ' undoes any BackColor set later. Each call adds another pair of handlers.
        For Each ctr As Control In ctrls
            Dim Fondo As Color = ctr.BackColor
            ' vgColorFocus is read as an ARGB integer at every Enter, so changing it affects
            ' controls already wired.
            AddHandler ctr.Enter, Sub(sender As Object, e As EventArgs) CType(sender, Control).BackColor = Color.FromArgb(CInt(vgColorFocus))
            AddHandler ctr.Leave, Sub(sender As Object, e As EventArgs) CType(sender, Control).BackColor = Fondo
        Next
    End Sub

    ''' <summary>
    ''' Copies the direct children of control into a new array, growing it one slot per child: three
    ''' children give indexes 0 to 2. With no children the result is a one-element array holding
    ''' Nothing, not an empty one.
    ''' </summary>
    Public Function CargaControles(ByVal control As Control) As Control()
        Dim l As Integer = 0
        Dim c(l) As Control
        For Each ctrl As Object In control.Controls
            ReDim Preserve c(l)
            c(l) = ctrl
            l += 1
        Next
        Return c
    End Function

    ''' <summary>
    ''' Appends ctr as a new last element. For an array of length 2, ReDim Preserve gives upper
    ''' bound 2 and ctr lands at index 2. ByRef is needed so the caller receives the enlarged array.
    ''' </summary>
    Public Sub CargaControl(ByRef ctrls() As Control, ByVal ctr As Control)
        Dim l As Integer = ctrls.GetLength(0)

        ReDim Preserve ctrls(l)
        ctrls(l) = ctr

    End Sub

    ''' <summary>
    ''' Loads the column named by index into ctr through CargarValorEnControl.
    ''' </summary>
    Sub CargarRowEnControl(ByVal oRow As DataRow, ByVal index As String, ByRef ctr As Object, Optional ByVal ocxCBXSelectedValue As Boolean = False)
        Try
            CargarValorEnControl(oRow(index), ctr)
        Catch ex As Exception
            ' If the column lookup or the load throws (for example, a missing column), the control
            ' is loaded with Nothing instead.
            CargarValorEnControl(Nothing, ctr)
        End Try
    End Sub

    ''' <summary>
    ''' Selects SelectIndex only when the column is non-null and true. A false or DBNull value
    ''' leaves the group's current selection unchanged rather than clearing it.
    ''' </summary>
    Sub CargarRowEnControl(ByVal oRow As DataRow, ByVal index As String, ByRef ctr As DevExpress.XtraEditors.RadioGroup, ByVal SelectIndex As Integer)
        If Not IsDBNull(oRow(index)) AndAlso oRow(index) = True Then
            ctr.SelectedIndex = SelectIndex
        End If
    End Sub

#End Region

End Class
