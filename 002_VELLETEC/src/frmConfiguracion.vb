' Declares one part of a partial form class derived from the DevExpress XtraForm, holding the
' editor controls the form shows. These are text boxes for a base URL, a token, a user name, a
' password, a phone, an email and an economic-activity value, plus toggle switches for on/off
' options and a spin editor. There are also a logo picture editor with open and remove buttons, a
' currency image combo, a checked combo for buttons and a KDS tab page. Each control is a Friend
' WithEvents field, and one private integer, zero until assigned, holds a user identifier.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Because the field is WithEvents, assigning another control to it moves every handler
    ''' declared with a Handles clause on this field from the old instance to the new one.
    ''' </summary>
    Friend WithEvents txtDEURLBase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDEToken As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblContraseña As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtContraseña As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTelefono As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTelefonoApp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A ToggleSwitch reports its state through the Boolean IsOn property, not a Checked property
    ''' as a check box does.
    ''' </summary>
    Friend WithEvents chkVentaPorMitadPrecioMaximo As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtActividadEconomica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLogo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnEliminarLogo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbrirLogo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkHabilitarNotificacionCliente As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A SpinEdit keeps its number in Value as a Decimal, so code comparing it with integer ratings
    ''' has to convert it.
    ''' </summary>
    Friend WithEvents txtNotificarCalificacionesMenoresA As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAgruparProductoIgual As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents chkBocaCobranza As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lblBocaCobranza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTecladoPOS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lblTecladoPOS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lklPLataformaCobranza As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents chkBloquearTicketImpreso As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lblBloquearTicketImpreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCuadroDialogoAlImprimir As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HyperLinkEdit2 As DevExpress.XtraEditors.HyperLinkEdit
    ''' <summary>
    ''' Each ImageComboBoxEdit item pairs a stored value with a caption and an image, and EditValue
    ''' returns the stored value of the selected item.
    ''' </summary>
    Friend WithEvents cbxMonedaSistema As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents tpKDS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents chkKDSActivado As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Several items can be checked at once, and EditValue returns the checked values as one string
    ''' joined by the control's separator character, which is a comma by default.
    ''' </summary>
    Friend WithEvents cbxHabilitarBotones As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl

    'Clases

    'VARIABLES
    Dim IDUsuarioApp As Integer

End Class
