Partial Class ocxReporteProductoCliente
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnHoy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAño As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxDeposito As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnDepositoNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblClasificacion1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxClasificacion1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion1Null As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblClasificacion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxClasificacion2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion2Null As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbClienteResumen As System.Windows.Forms.RadioButton
    Friend WithEvents rdbClienteVendedor As System.Windows.Forms.RadioButton
    Friend WithEvents rdbProductoCliente As System.Windows.Forms.RadioButton
    Friend WithEvents rdbTipoCliente As System.Windows.Forms.RadioButton
    Friend WithEvents rdbListaPrecio As System.Windows.Forms.RadioButton
    Friend WithEvents lblOrdenado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxOrdenado As System.Windows.Forms.ComboBox
    Friend WithEvents cbxOrdenadoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbRanking5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRanking10 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRanking15 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRanking20 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCosto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVenta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUtilidad As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown

End Class
