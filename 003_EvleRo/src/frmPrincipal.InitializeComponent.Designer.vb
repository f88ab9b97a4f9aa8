Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.btnLiberar = New DevExpress.XtraEditors.SimpleButton
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton
        Me.txtID = New DevExpress.XtraEditors.TextEdit
        Me.txtProductoSeleccionado = New DevExpress.XtraEditors.TextEdit
        Me.txtEstado = New DevExpress.XtraEditors.TextEdit
        Me.txtFechaHora = New DevExpress.XtraEditors.TextEdit
        Me.btnDetalleCantidad = New DevExpress.XtraEditors.SimpleButton
        Me.btnDetalleObservacion = New DevExpress.XtraEditors.SimpleButton
        Me.btnDetalleMenos = New DevExpress.XtraEditors.SimpleButton
        Me.btnDetalleMas = New DevExpress.XtraEditors.SimpleButton
        Me.btnDetalleEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.btnCobrar = New DevExpress.XtraEditors.SimpleButton
        Me.btnTicketNuevo = New DevExpress.XtraEditors.SimpleButton
        Me.btnTicketUltimo = New DevExpress.XtraEditors.SimpleButton
        Me.btnTicketSiguiente = New DevExpress.XtraEditors.SimpleButton
        Me.btnTicketAnterior = New DevExpress.XtraEditors.SimpleButton
        Me.txtTicket = New DevExpress.XtraEditors.TextEdit
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblInformacionSistema = New DevExpress.XtraEditors.LabelControl
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
        Me.btnMinimizar = New DevExpress.XtraEditors.SimpleButton
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton
        Me.btnConfiguracionImpresion = New DevExpress.XtraEditors.SimpleButton
        Me.btnCargarXML = New DevExpress.XtraEditors.SimpleButton
        Me.btnAgregarProducto = New DevExpress.XtraEditors.SimpleButton
        Me.txtPrecioUnitario = New DevExpress.XtraEditors.SpinEdit
        Me.txtBusqueda = New DevExpress.XtraEditors.TextEdit
        Me.gcProducto = New DevExpress.XtraGrid.GridControl
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip
        Me.CantidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CambiarPrecioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.txtCantidad = New DevExpress.XtraEditors.SpinEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductoSeleccionado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaHora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.txtPrecioUnitario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnLiberar)
        Me.LayoutControl1.Controls.Add(Me.btnAnular)
        Me.LayoutControl1.Controls.Add(Me.txtID)
        Me.LayoutControl1.Controls.Add(Me.txtProductoSeleccionado)
        Me.LayoutControl1.Controls.Add(Me.txtEstado)
        Me.LayoutControl1.Controls.Add(Me.txtFechaHora)
        Me.LayoutControl1.Controls.Add(Me.btnDetalleCantidad)
        Me.LayoutControl1.Controls.Add(Me.btnDetalleObservacion)
        Me.LayoutControl1.Controls.Add(Me.btnDetalleMenos)
        Me.LayoutControl1.Controls.Add(Me.btnDetalleMas)
        Me.LayoutControl1.Controls.Add(Me.btnDetalleEliminar)
        Me.LayoutControl1.Controls.Add(Me.txtTotal)
        Me.LayoutControl1.Controls.Add(Me.GridControl2)
        Me.LayoutControl1.Controls.Add(Me.btnImprimir)
        Me.LayoutControl1.Controls.Add(Me.btnCobrar)
        Me.LayoutControl1.Controls.Add(Me.btnTicketNuevo)
        Me.LayoutControl1.Controls.Add(Me.btnTicketUltimo)
        Me.LayoutControl1.Controls.Add(Me.btnTicketSiguiente)
        Me.LayoutControl1.Controls.Add(Me.btnTicketAnterior)
        Me.LayoutControl1.Controls.Add(Me.txtTicket)
        Me.LayoutControl1.Controls.Add(Me.TableLayoutPanel1)
        Me.LayoutControl1.Controls.Add(Me.btnAgregarProducto)
        Me.LayoutControl1.Controls.Add(Me.txtPrecioUnitario)
        Me.LayoutControl1.Controls.Add(Me.txtBusqueda)
        Me.LayoutControl1.Controls.Add(Me.gcProducto)
        Me.LayoutControl1.Controls.Add(Me.txtCantidad)
        Me.LayoutControl1.Controls.Add(Me.txtCodigo)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(158, 237, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1208, 695)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnLiberar
        '
        Me.btnLiberar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLiberar.Appearance.Options.UseFont = True
        Me.btnLiberar.Image = CType(resources.GetObject("btnLiberar.Image"), System.Drawing.Image)
        Me.btnLiberar.Location = New System.Drawing.Point(131, 655)
        Me.btnLiberar.Name = "btnLiberar"
        Me.btnLiberar.Size = New System.Drawing.Size(126, 38)
        Me.btnLiberar.StyleController = Me.LayoutControl1
        Me.btnLiberar.TabIndex = 44
        Me.btnLiberar.Text = "LIBERAR"
        '
        'btnAnular
        '
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Image = CType(resources.GetObject("btnAnular.Image"), System.Drawing.Image)
        Me.btnAnular.Location = New System.Drawing.Point(2, 655)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(125, 38)
        Me.btnAnular.StyleController = Me.LayoutControl1
        Me.btnAnular.TabIndex = 43
        Me.btnAnular.Text = "ANULAR"
        '
        'txtID
        '
        Me.txtID.EditValue = ""
        Me.txtID.Location = New System.Drawing.Point(1156, 82)
        Me.txtID.Margin = New System.Windows.Forms.Padding(0)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 17.0!)
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtID.Properties.Appearance.Options.UseBackColor = True
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Properties.Appearance.Options.UseTextOptions = True
        Me.txtID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtID.Size = New System.Drawing.Size(50, 34)
        Me.txtID.StyleController = Me.LayoutControl1
        Me.txtID.TabIndex = 42
        '
        'txtProductoSeleccionado
        '
        Me.txtProductoSeleccionado.EditValue = "7856123698123 - Galletitas Bagley 200Gr - Cod: 3650 - 3.500"
        Me.txtProductoSeleccionado.Location = New System.Drawing.Point(521, 661)
        Me.txtProductoSeleccionado.Name = "txtProductoSeleccionado"
        Me.txtProductoSeleccionado.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProductoSeleccionado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtProductoSeleccionado.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.txtProductoSeleccionado.Properties.Appearance.Options.UseBackColor = True
        Me.txtProductoSeleccionado.Properties.Appearance.Options.UseFont = True
        Me.txtProductoSeleccionado.Properties.Appearance.Options.UseForeColor = True
        Me.txtProductoSeleccionado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProductoSeleccionado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtProductoSeleccionado.Properties.ReadOnly = True
        Me.txtProductoSeleccionado.Size = New System.Drawing.Size(685, 32)
        Me.txtProductoSeleccionado.StyleController = Me.LayoutControl1
        Me.txtProductoSeleccionado.TabIndex = 41
        '
        'txtEstado
        '
        Me.txtEstado.EditValue = ""
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(382, 60)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Properties.Appearance.BackColor = System.Drawing.Color.Teal
        Me.txtEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtEstado.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtEstado.Properties.Appearance.Options.UseBackColor = True
        Me.txtEstado.Properties.Appearance.Options.UseFont = True
        Me.txtEstado.Properties.Appearance.Options.UseForeColor = True
        Me.txtEstado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEstado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtEstado.Size = New System.Drawing.Size(135, 18)
        Me.txtEstado.StyleController = Me.LayoutControl1
        Me.txtEstado.TabIndex = 40
        '
        'txtFechaHora
        '
        Me.txtFechaHora.EditValue = "12:58:06"
        Me.txtFechaHora.Enabled = False
        Me.txtFechaHora.Location = New System.Drawing.Point(382, 38)
        Me.txtFechaHora.Name = "txtFechaHora"
        Me.txtFechaHora.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtFechaHora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtFechaHora.Properties.Appearance.ForeColor = System.Drawing.Color.GreenYellow
        Me.txtFechaHora.Properties.Appearance.Options.UseBackColor = True
        Me.txtFechaHora.Properties.Appearance.Options.UseFont = True
        Me.txtFechaHora.Properties.Appearance.Options.UseForeColor = True
        Me.txtFechaHora.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFechaHora.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFechaHora.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Black
        Me.txtFechaHora.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.GreenYellow
        Me.txtFechaHora.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFechaHora.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFechaHora.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFechaHora.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFechaHora.Size = New System.Drawing.Size(135, 18)
        Me.txtFechaHora.StyleController = Me.LayoutControl1
        Me.txtFechaHora.TabIndex = 6
        '
        'btnDetalleCantidad
        '
        Me.btnDetalleCantidad.Image = CType(resources.GetObject("btnDetalleCantidad.Image"), System.Drawing.Image)
        Me.btnDetalleCantidad.Location = New System.Drawing.Point(186, 517)
        Me.btnDetalleCantidad.Name = "btnDetalleCantidad"
        Me.btnDetalleCantidad.Size = New System.Drawing.Size(42, 46)
        Me.btnDetalleCantidad.StyleController = Me.LayoutControl1
        Me.btnDetalleCantidad.TabIndex = 19
        '
        'btnDetalleObservacion
        '
        Me.btnDetalleObservacion.Image = CType(resources.GetObject("btnDetalleObservacion.Image"), System.Drawing.Image)
        Me.btnDetalleObservacion.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDetalleObservacion.Location = New System.Drawing.Point(140, 517)
        Me.btnDetalleObservacion.Name = "btnDetalleObservacion"
        Me.btnDetalleObservacion.Size = New System.Drawing.Size(42, 46)
        Me.btnDetalleObservacion.StyleController = Me.LayoutControl1
        Me.btnDetalleObservacion.TabIndex = 18
        '
        'btnDetalleMenos
        '
        Me.btnDetalleMenos.Image = CType(resources.GetObject("btnDetalleMenos.Image"), System.Drawing.Image)
        Me.btnDetalleMenos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDetalleMenos.Location = New System.Drawing.Point(94, 517)
        Me.btnDetalleMenos.Name = "btnDetalleMenos"
        Me.btnDetalleMenos.Size = New System.Drawing.Size(42, 46)
        Me.btnDetalleMenos.StyleController = Me.LayoutControl1
        Me.btnDetalleMenos.TabIndex = 17
        '
        'btnDetalleMas
        '
        Me.btnDetalleMas.Image = CType(resources.GetObject("btnDetalleMas.Image"), System.Drawing.Image)
        Me.btnDetalleMas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDetalleMas.Location = New System.Drawing.Point(48, 517)
        Me.btnDetalleMas.Name = "btnDetalleMas"
        Me.btnDetalleMas.Size = New System.Drawing.Size(42, 46)
        Me.btnDetalleMas.StyleController = Me.LayoutControl1
        Me.btnDetalleMas.TabIndex = 16
        '
        'btnDetalleEliminar
        '
        Me.btnDetalleEliminar.Image = CType(resources.GetObject("btnDetalleEliminar.Image"), System.Drawing.Image)
        Me.btnDetalleEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDetalleEliminar.Location = New System.Drawing.Point(2, 517)
        Me.btnDetalleEliminar.Name = "btnDetalleEliminar"
        Me.btnDetalleEliminar.Size = New System.Drawing.Size(42, 46)
        Me.btnDetalleEliminar.StyleController = Me.LayoutControl1
        Me.btnDetalleEliminar.TabIndex = 15
        '
        'txtTotal
        '
        Me.txtTotal.EditValue = "0.00"
        Me.txtTotal.Location = New System.Drawing.Point(331, 517)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.txtTotal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(186, 46)
        Me.txtTotal.StyleController = Me.LayoutControl1
        Me.txtTotal.TabIndex = 20
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(2, 82)
        Me.GridControl2.MainView = Me.dgvDetalle
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(515, 431)
        Me.GridControl2.TabIndex = 13
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        '
        'dgvDetalle
        '
        Me.dgvDetalle.GridControl = Me.GridControl2
        Me.dgvDetalle.Name = "dgvDetalle"
        '
        'btnImprimir
        '
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.Location = New System.Drawing.Point(2, 567)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(255, 84)
        Me.btnImprimir.StyleController = Me.LayoutControl1
        Me.btnImprimir.TabIndex = 21
        Me.btnImprimir.Text = "IMPRIMIR"
        '
        'btnCobrar
        '
        Me.btnCobrar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCobrar.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCobrar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCobrar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCobrar.Appearance.Options.UseBackColor = True
        Me.btnCobrar.Appearance.Options.UseBorderColor = True
        Me.btnCobrar.Appearance.Options.UseFont = True
        Me.btnCobrar.Appearance.Options.UseForeColor = True
        Me.btnCobrar.Image = CType(resources.GetObject("btnCobrar.Image"), System.Drawing.Image)
        Me.btnCobrar.Location = New System.Drawing.Point(261, 567)
        Me.btnCobrar.Name = "btnCobrar"
        Me.btnCobrar.Size = New System.Drawing.Size(256, 126)
        Me.btnCobrar.StyleController = Me.LayoutControl1
        Me.btnCobrar.TabIndex = 22
        Me.btnCobrar.Text = "COBRAR"
        '
        'btnTicketNuevo
        '
        Me.btnTicketNuevo.Image = CType(resources.GetObject("btnTicketNuevo.Image"), System.Drawing.Image)
        Me.btnTicketNuevo.Location = New System.Drawing.Point(336, 38)
        Me.btnTicketNuevo.Name = "btnTicketNuevo"
        Me.btnTicketNuevo.Size = New System.Drawing.Size(42, 40)
        Me.btnTicketNuevo.StyleController = Me.LayoutControl1
        Me.btnTicketNuevo.TabIndex = 5
        '
        'btnTicketUltimo
        '
        Me.btnTicketUltimo.Image = CType(resources.GetObject("btnTicketUltimo.Image"), System.Drawing.Image)
        Me.btnTicketUltimo.Location = New System.Drawing.Point(290, 38)
        Me.btnTicketUltimo.Name = "btnTicketUltimo"
        Me.btnTicketUltimo.Size = New System.Drawing.Size(42, 40)
        Me.btnTicketUltimo.StyleController = Me.LayoutControl1
        Me.btnTicketUltimo.TabIndex = 4
        '
        'btnTicketSiguiente
        '
        Me.btnTicketSiguiente.Image = CType(resources.GetObject("btnTicketSiguiente.Image"), System.Drawing.Image)
        Me.btnTicketSiguiente.Location = New System.Drawing.Point(244, 38)
        Me.btnTicketSiguiente.Name = "btnTicketSiguiente"
        Me.btnTicketSiguiente.Size = New System.Drawing.Size(42, 40)
        Me.btnTicketSiguiente.StyleController = Me.LayoutControl1
        Me.btnTicketSiguiente.TabIndex = 3
        '
        'btnTicketAnterior
        '
        Me.btnTicketAnterior.Image = CType(resources.GetObject("btnTicketAnterior.Image"), System.Drawing.Image)
        Me.btnTicketAnterior.Location = New System.Drawing.Point(198, 38)
        Me.btnTicketAnterior.Name = "btnTicketAnterior"
        Me.btnTicketAnterior.Size = New System.Drawing.Size(42, 40)
        Me.btnTicketAnterior.StyleController = Me.LayoutControl1
        Me.btnTicketAnterior.TabIndex = 2
        '
        'txtTicket
        '
        Me.txtTicket.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTicket.Location = New System.Drawing.Point(101, 38)
        Me.txtTicket.Name = "txtTicket"
        Me.txtTicket.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 19.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicket.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTicket.Properties.Appearance.Options.UseBackColor = True
        Me.txtTicket.Properties.Appearance.Options.UseFont = True
        Me.txtTicket.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicket.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTicket.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTicket.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtTicket.Properties.Mask.EditMask = "N0"
        Me.txtTicket.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTicket.Size = New System.Drawing.Size(93, 38)
        Me.txtTicket.StyleController = Me.LayoutControl1
        Me.txtTicket.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 229.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 226.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1204, 32)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblInformacionSistema)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(229, 32)
        Me.FlowLayoutPanel1.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblInformacionSistema
        '
        Me.lblInformacionSistema.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblInformacionSistema.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacionSistema.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblInformacionSistema.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblInformacionSistema.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInformacionSistema.Location = New System.Drawing.Point(37, 0)
        Me.lblInformacionSistema.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblInformacionSistema.Name = "lblInformacionSistema"
        Me.lblInformacionSistema.Size = New System.Drawing.Size(177, 32)
        Me.lblInformacionSistema.TabIndex = 11
        Me.lblInformacionSistema.Text = "TPV OFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consulta de Precios fuera de linea" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.SimpleButton6)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnMinimizar)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnActualizar)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnConfiguracionImpresion)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnCargarXML)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(978, 0)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(226, 32)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'SimpleButton6
        '
        Me.SimpleButton6.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.SimpleButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SimpleButton6.Appearance.BorderColor = System.Drawing.Color.White
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton6.Appearance.Options.UseBackColor = True
        Me.SimpleButton6.Appearance.Options.UseBorderColor = True
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = CType(resources.GetObject("SimpleButton6.Image"), System.Drawing.Image)
        Me.SimpleButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.Location = New System.Drawing.Point(199, 5)
        Me.SimpleButton6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(5)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(22, 22)
        Me.SimpleButton6.TabIndex = 2
        Me.SimpleButton6.ToolTip = "Cerrar"
        '
        'btnMinimizar
        '
        Me.btnMinimizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnMinimizar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnMinimizar.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnMinimizar.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinimizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMinimizar.Appearance.Options.UseBackColor = True
        Me.btnMinimizar.Appearance.Options.UseBorderColor = True
        Me.btnMinimizar.Appearance.Options.UseFont = True
        Me.btnMinimizar.Appearance.Options.UseForeColor = True
        Me.btnMinimizar.Image = CType(resources.GetObject("btnMinimizar.Image"), System.Drawing.Image)
        Me.btnMinimizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMinimizar.Location = New System.Drawing.Point(167, 5)
        Me.btnMinimizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnMinimizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMinimizar.Margin = New System.Windows.Forms.Padding(5)
        Me.btnMinimizar.Name = "btnMinimizar"
        Me.btnMinimizar.Size = New System.Drawing.Size(22, 22)
        Me.btnMinimizar.TabIndex = 1
        Me.btnMinimizar.ToolTip = "Minimizar"
        '
        'btnActualizar
        '
        Me.btnActualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnActualizar.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseBorderColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnActualizar.Location = New System.Drawing.Point(108, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(34, 32)
        Me.btnActualizar.TabIndex = 8
        Me.btnActualizar.ToolTip = "Actualizar listado"
        '
        'btnConfiguracionImpresion
        '
        Me.btnConfiguracionImpresion.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnConfiguracionImpresion.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnConfiguracionImpresion.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnConfiguracionImpresion.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfiguracionImpresion.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnConfiguracionImpresion.Appearance.Options.UseBackColor = True
        Me.btnConfiguracionImpresion.Appearance.Options.UseBorderColor = True
        Me.btnConfiguracionImpresion.Appearance.Options.UseFont = True
        Me.btnConfiguracionImpresion.Appearance.Options.UseForeColor = True
        Me.btnConfiguracionImpresion.Image = CType(resources.GetObject("btnConfiguracionImpresion.Image"), System.Drawing.Image)
        Me.btnConfiguracionImpresion.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnConfiguracionImpresion.Location = New System.Drawing.Point(64, 0)
        Me.btnConfiguracionImpresion.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnConfiguracionImpresion.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnConfiguracionImpresion.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.btnConfiguracionImpresion.Name = "btnConfiguracionImpresion"
        Me.btnConfiguracionImpresion.Size = New System.Drawing.Size(34, 32)
        Me.btnConfiguracionImpresion.TabIndex = 8
        Me.btnConfiguracionImpresion.Text = "+"
        Me.btnConfiguracionImpresion.ToolTip = "Configuracion de Impresion"
        '
        'btnCargarXML
        '
        Me.btnCargarXML.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnCargarXML.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCargarXML.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnCargarXML.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCargarXML.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCargarXML.Appearance.Options.UseBackColor = True
        Me.btnCargarXML.Appearance.Options.UseBorderColor = True
        Me.btnCargarXML.Appearance.Options.UseFont = True
        Me.btnCargarXML.Appearance.Options.UseForeColor = True
        Me.btnCargarXML.Image = CType(resources.GetObject("btnCargarXML.Image"), System.Drawing.Image)
        Me.btnCargarXML.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCargarXML.Location = New System.Drawing.Point(20, 0)
        Me.btnCargarXML.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCargarXML.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCargarXML.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.btnCargarXML.Name = "btnCargarXML"
        Me.btnCargarXML.Size = New System.Drawing.Size(34, 32)
        Me.btnCargarXML.TabIndex = 0
        Me.btnCargarXML.ToolTip = "Seleccionar el archivo XML"
        '
        'btnAgregarProducto
        '
        Me.btnAgregarProducto.Image = CType(resources.GetObject("btnAgregarProducto.Image"), System.Drawing.Image)
        Me.btnAgregarProducto.Location = New System.Drawing.Point(1163, 38)
        Me.btnAgregarProducto.Name = "btnAgregarProducto"
        Me.btnAgregarProducto.Size = New System.Drawing.Size(43, 40)
        Me.btnAgregarProducto.StyleController = Me.LayoutControl1
        Me.btnAgregarProducto.TabIndex = 10
        '
        'txtPrecioUnitario
        '
        Me.txtPrecioUnitario.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioUnitario.Location = New System.Drawing.Point(1024, 38)
        Me.txtPrecioUnitario.Name = "txtPrecioUnitario"
        Me.txtPrecioUnitario.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.txtPrecioUnitario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 17.0!)
        Me.txtPrecioUnitario.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPrecioUnitario.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioUnitario.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioUnitario.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioUnitario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.txtPrecioUnitario.Properties.Mask.BeepOnError = True
        Me.txtPrecioUnitario.Properties.Mask.EditMask = "n"
        Me.txtPrecioUnitario.Size = New System.Drawing.Size(135, 34)
        Me.txtPrecioUnitario.StyleController = Me.LayoutControl1
        Me.txtPrecioUnitario.TabIndex = 9
        '
        'txtBusqueda
        '
        Me.txtBusqueda.Location = New System.Drawing.Point(521, 82)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtBusqueda.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtBusqueda.Properties.Appearance.Options.UseFont = True
        Me.txtBusqueda.Properties.Appearance.Options.UseForeColor = True
        Me.txtBusqueda.Size = New System.Drawing.Size(631, 30)
        Me.txtBusqueda.StyleController = Me.LayoutControl1
        Me.txtBusqueda.TabIndex = 12
        Me.txtBusqueda.ToolTip = "Busqueda por Descripcion"
        '
        'gcProducto
        '
        Me.gcProducto.ContextMenuStrip = Me.ContextMenuStrip1
        Me.gcProducto.Location = New System.Drawing.Point(521, 120)
        Me.gcProducto.MainView = Me.dgvProducto
        Me.gcProducto.Name = "gcProducto"
        Me.gcProducto.Size = New System.Drawing.Size(685, 537)
        Me.gcProducto.TabIndex = 14
        Me.gcProducto.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CantidadToolStripMenuItem, Me.CambiarPrecioToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(156, 70)
        '
        'CantidadToolStripMenuItem
        '
        Me.CantidadToolStripMenuItem.Image = CType(resources.GetObject("CantidadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CantidadToolStripMenuItem.Name = "CantidadToolStripMenuItem"
        Me.CantidadToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CantidadToolStripMenuItem.Text = "Cantidad"
        '
        'CambiarPrecioToolStripMenuItem
        '
        Me.CambiarPrecioToolStripMenuItem.Image = CType(resources.GetObject("CambiarPrecioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CambiarPrecioToolStripMenuItem.Name = "CambiarPrecioToolStripMenuItem"
        Me.CambiarPrecioToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CambiarPrecioToolStripMenuItem.Text = "Cambiar Precio"
        '
        'dgvProducto
        '
        Me.dgvProducto.GridControl = Me.gcProducto
        Me.dgvProducto.Name = "dgvProducto"
        '
        'txtCantidad
        '
        Me.txtCantidad.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCantidad.Location = New System.Drawing.Point(831, 38)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 17.0!)
        Me.txtCantidad.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtCantidad.Properties.Appearance.Options.UseBackColor = True
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseForeColor = True
        Me.txtCantidad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Size = New System.Drawing.Size(98, 34)
        Me.txtCantidad.StyleController = Me.LayoutControl1
        Me.txtCantidad.TabIndex = 8
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Location = New System.Drawing.Point(622, 38)
        Me.txtCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.txtCodigo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 17.0!)
        Me.txtCodigo.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtCodigo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCodigo.Properties.Appearance.Options.UseFont = True
        Me.txtCodigo.Properties.Appearance.Options.UseForeColor = True
        Me.txtCodigo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCodigo.Size = New System.Drawing.Size(135, 34)
        Me.txtCodigo.StyleController = Me.LayoutControl1
        Me.txtCodigo.TabIndex = 7
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem11, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem15, Me.LayoutControlItem14, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.LayoutControlItem27})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1208, 695)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.txtCodigo
        Me.LayoutControlItem1.CustomizationFormText = "CODIGO:"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(519, 36)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(155, 38)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(240, 44)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "CODIGO:"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 25)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.txtCantidad
        Me.LayoutControlItem2.CustomizationFormText = "CANT.:"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(759, 36)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(124, 38)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(172, 44)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "CANT.:"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(65, 25)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.gcProducto
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(519, 118)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(689, 541)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtBusqueda
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(519, 80)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(635, 38)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.txtPrecioUnitario
        Me.LayoutControlItem5.CustomizationFormText = "P. UNIT.:"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(931, 36)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(145, 38)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(230, 44)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "P. UNIT.:"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(86, 25)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnAgregarProducto
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(1161, 36)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(46, 42)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(47, 44)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.TableLayoutPanel1
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.MaxSize = New System.Drawing.Size(0, 36)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(104, 36)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(1208, 36)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.txtTicket
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 36)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(196, 0)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(196, 42)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(196, 44)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = " TICKET"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(96, 25)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnTicketAnterior
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(196, 36)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnTicketSiguiente
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(242, 36)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnTicketUltimo
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(288, 36)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnTicketNuevo
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(334, 36)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(46, 44)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnCobrar
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(259, 565)
        Me.LayoutControlItem13.MaxSize = New System.Drawing.Size(260, 130)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(260, 130)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(260, 130)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.GridControl2
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 80)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(519, 435)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnImprimir
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 565)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(259, 0)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(259, 42)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(259, 88)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 22.0!)
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem16.Control = Me.txtTotal
        Me.LayoutControlItem16.CustomizationFormText = "TOTAL:"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(230, 515)
        Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(153, 50)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(289, 50)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.Text = "TOTAL:"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(96, 35)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnDetalleEliminar
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 515)
        Me.LayoutControlItem17.MaxSize = New System.Drawing.Size(46, 0)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(46, 42)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(46, 50)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnDetalleMas
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(46, 515)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(46, 0)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(46, 42)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(46, 50)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDetalleMenos
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(92, 515)
        Me.LayoutControlItem19.MaxSize = New System.Drawing.Size(46, 0)
        Me.LayoutControlItem19.MinSize = New System.Drawing.Size(46, 42)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(46, 50)
        Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem19.Text = "LayoutControlItem19"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnDetalleObservacion
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(138, 515)
        Me.LayoutControlItem20.MaxSize = New System.Drawing.Size(46, 0)
        Me.LayoutControlItem20.MinSize = New System.Drawing.Size(46, 42)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(46, 50)
        Me.LayoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem20.Text = "LayoutControlItem20"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextToControlDistance = 0
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.btnDetalleCantidad
        Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(184, 515)
        Me.LayoutControlItem21.MaxSize = New System.Drawing.Size(46, 0)
        Me.LayoutControlItem21.MinSize = New System.Drawing.Size(46, 42)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(46, 50)
        Me.LayoutControlItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem21.Text = "LayoutControlItem21"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextToControlDistance = 0
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.txtFechaHora
        Me.LayoutControlItem22.CustomizationFormText = "LayoutControlItem22"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(380, 36)
        Me.LayoutControlItem22.MaxSize = New System.Drawing.Size(139, 22)
        Me.LayoutControlItem22.MinSize = New System.Drawing.Size(139, 22)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(139, 22)
        Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem22.Text = "LayoutControlItem22"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextToControlDistance = 0
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtEstado
        Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem23"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(380, 58)
        Me.LayoutControlItem23.MaxSize = New System.Drawing.Size(139, 22)
        Me.LayoutControlItem23.MinSize = New System.Drawing.Size(139, 22)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(139, 22)
        Me.LayoutControlItem23.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem23.Text = "LayoutControlItem23"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextToControlDistance = 0
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.txtProductoSeleccionado
        Me.LayoutControlItem24.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(519, 659)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(689, 36)
        Me.LayoutControlItem24.Text = "LayoutControlItem24"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextToControlDistance = 0
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.txtID
        Me.LayoutControlItem25.CustomizationFormText = "LayoutControlItem25"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(1154, 80)
        Me.LayoutControlItem25.MinSize = New System.Drawing.Size(54, 38)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(54, 38)
        Me.LayoutControlItem25.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem25.Text = "LayoutControlItem25"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextToControlDistance = 0
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.btnAnular
        Me.LayoutControlItem26.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 653)
        Me.LayoutControlItem26.MinSize = New System.Drawing.Size(121, 42)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem26.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem26.Text = "LayoutControlItem26"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextToControlDistance = 0
        Me.LayoutControlItem26.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.btnLiberar
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(129, 653)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(130, 42)
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1208, 695)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductoSeleccionado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaHora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.txtPrecioUnitario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
