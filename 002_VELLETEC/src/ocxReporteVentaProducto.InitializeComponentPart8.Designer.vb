Partial Class ocxReporteVentaProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteVentaProducto))
        Dim ChartControlCommandGalleryItemGroupPoint3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint
        Dim CreatePointChartItem4 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem
        Dim CreateBubbleChartItem4 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem
        Dim ChartControlCommandGalleryItemGroupFunnel3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel
        Dim CreateFunnelChartItem4 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem
        Dim CreateFunnel3DChartItem4 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem
        Dim ChartControlCommandGalleryItemGroupFinancial3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial
        Dim CreateStockChartItem4 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem
        Dim CreateCandleStickChartItem4 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem
        Dim ChartControlCommandGalleryItemGroupRadar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar
        Dim CreateRadarPointChartItem4 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem
        Dim CreateRadarLineChartItem4 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem
        Dim CreateRadarAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem
        Dim ChartControlCommandGalleryItemGroupPolar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar
        Dim CreatePolarPointChartItem4 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem
        Dim CreatePolarLineChartItem4 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem
        Dim CreatePolarAreaChartItem4 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem
        Dim ChartControlCommandGalleryItemGroupRange3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange
        Dim CreateRangeBarChartItem4 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem
        Dim CreateSideBySideRangeBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem
        Dim CreateRangeAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem
        Dim CreateRangeArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem
        Dim ChartControlCommandGalleryItemGroupGantt3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt
        Dim CreateGanttChartItem4 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem
        Dim CreateSideBySideGanttChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem
        '
        'CreatePointChartItem4
        '
        CreatePointChartItem4.Caption = "Puntos"
        CreatePointChartItem4.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem4.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem4
        '
        CreateBubbleChartItem4.Caption = "Burbuja"
        CreateBubbleChartItem4.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores e" & _
            "n lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem4.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint3
        '
        ChartControlCommandGalleryItemGroupPoint3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem4, CreateBubbleChartItem4})
        '
        'CreateFunnelChartItem4
        '
        CreateFunnelChartItem4.Caption = "Embudo"
        CreateFunnelChartItem4.Description = resources.GetString("CreateFunnelChartItem4.Description")
        CreateFunnelChartItem4.Hint = resources.GetString("CreateFunnelChartItem4.Hint")
        '
        'CreateFunnel3DChartItem4
        '
        CreateFunnel3DChartItem4.Caption = "Embudo 3D"
        CreateFunnel3DChartItem4.Description = resources.GetString("CreateFunnel3DChartItem4.Description")
        CreateFunnel3DChartItem4.Hint = resources.GetString("CreateFunnel3DChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel3
        '
        ChartControlCommandGalleryItemGroupFunnel3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem4, CreateFunnel3DChartItem4})
        '
        'CreateStockChartItem4
        '
        CreateStockChartItem4.Caption = "Stock"
        CreateStockChartItem4.Description = resources.GetString("CreateStockChartItem4.Description")
        CreateStockChartItem4.Hint = resources.GetString("CreateStockChartItem4.Hint")
        '
        'CreateCandleStickChartItem4
        '
        CreateCandleStickChartItem4.Caption = "Vela"
        CreateCandleStickChartItem4.Description = resources.GetString("CreateCandleStickChartItem4.Description")
        CreateCandleStickChartItem4.Hint = resources.GetString("CreateCandleStickChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial3
        '
        ChartControlCommandGalleryItemGroupFinancial3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem4, CreateCandleStickChartItem4})
        '
        'CreateRadarPointChartItem4
        '
        CreateRadarPointChartItem4.Caption = "Punto Radar"
        CreateRadarPointChartItem4.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una ra" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem4.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una ra" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem4
        '
        CreateRadarLineChartItem4.Caption = "Línea Radar"
        CreateRadarLineChartItem4.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _
            "s de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarLineChartItem4.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos punt" & _
            "os de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        '
        'CreateRadarAreaChartItem4
        '
        CreateRadarAreaChartItem4.Caption = "Área Radar"
        CreateRadarAreaChartItem4.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlti" & _
            "ples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem4.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlti" & _
            "ples ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar3
        '
        ChartControlCommandGalleryItemGroupRadar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem4, CreateRadarLineChartItem4, CreateRadarAreaChartItem4})
        '
        'CreatePolarPointChartItem4
        '
        CreatePolarPointChartItem4.Caption = "Punto Polar"
        CreatePolarPointChartItem4.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        CreatePolarPointChartItem4.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        '
        'CreatePolarLineChartItem4
        '
        CreatePolarLineChartItem4.Caption = "Línea Polar"
        CreatePolarLineChartItem4.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem4.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
            "os de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem4
        '
        CreatePolarAreaChartItem4.Caption = "Área Polar"
        CreatePolarAreaChartItem4.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem4.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar3
        '
        ChartControlCommandGalleryItemGroupPolar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem4, CreatePolarLineChartItem4, CreatePolarAreaChartItem4})
        '
        'CreateRangeBarChartItem4
        '
        CreateRangeBarChartItem4.Caption = "Rango de Columnas"
        CreateRangeBarChartItem4.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem4.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem4
        '
        CreateSideBySideRangeBarChartItem4.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem4.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem4.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem4
        '
        CreateRangeAreaChartItem4.Caption = "Área de Rango"
        CreateRangeAreaChartItem4.Description = resources.GetString("CreateRangeAreaChartItem4.Description")
        CreateRangeAreaChartItem4.Hint = resources.GetString("CreateRangeAreaChartItem4.Hint")
        '
        'CreateRangeArea3DChartItem4
        '
        CreateRangeArea3DChartItem4.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem4.Description = resources.GetString("CreateRangeArea3DChartItem4.Description")
        CreateRangeArea3DChartItem4.Hint = resources.GetString("CreateRangeArea3DChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange3
        '
        ChartControlCommandGalleryItemGroupRange3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem4, CreateSideBySideRangeBarChartItem4, CreateRangeAreaChartItem4, CreateRangeArea3DChartItem4})
        '
        'CreateGanttChartItem4
        '
        CreateGanttChartItem4.Caption = "Gantt"
        CreateGanttChartItem4.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem4.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem4
        '
        CreateSideBySideGanttChartItem4.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem4.Description = resources.GetString("CreateSideBySideGanttChartItem4.Description")
        CreateSideBySideGanttChartItem4.Hint = resources.GetString("CreateSideBySideGanttChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt3
        '
        ChartControlCommandGalleryItemGroupGantt3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem4, CreateSideBySideGanttChartItem4})
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint3, ChartControlCommandGalleryItemGroupFunnel3, ChartControlCommandGalleryItemGroupFinancial3, ChartControlCommandGalleryItemGroupRadar3, ChartControlCommandGalleryItemGroupPolar3, ChartControlCommandGalleryItemGroupRange3, ChartControlCommandGalleryItemGroupGantt3})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'lblClasificacion3
        '
        Me.lblClasificacion3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion3.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblClasificacion3.Location = New System.Drawing.Point(908, 7)
        Me.lblClasificacion3.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion3.Name = "lblClasificacion3"
        Me.lblClasificacion3.Size = New System.Drawing.Size(44, 16)
        Me.lblClasificacion3.TabIndex = 12
        Me.lblClasificacion3.Text = "Clas. 3:"
        '
        'cbxClasificacion3
        '
        Me.cbxClasificacion3.Location = New System.Drawing.Point(958, 5)
        Me.cbxClasificacion3.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxClasificacion3.Name = "cbxClasificacion3"
        Me.cbxClasificacion3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxClasificacion3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxClasificacion3.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxClasificacion3.Properties.Appearance.Options.UseBackColor = True
        Me.cbxClasificacion3.Properties.Appearance.Options.UseFont = True
        Me.cbxClasificacion3.Properties.Appearance.Options.UseForeColor = True
        Me.cbxClasificacion3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxClasificacion3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClasificacion3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxClasificacion3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxClasificacion3.Properties.NullText = "---"
        Me.cbxClasificacion3.Size = New System.Drawing.Size(153, 20)
        Me.cbxClasificacion3.TabIndex = 13
        '
        'btnClasificacion3Null
        '
        Me.btnClasificacion3Null.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnClasificacion3Null.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClasificacion3Null.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnClasificacion3Null.Appearance.Options.UseBackColor = True
        Me.btnClasificacion3Null.Appearance.Options.UseFont = True
        Me.btnClasificacion3Null.Appearance.Options.UseForeColor = True
        Me.btnClasificacion3Null.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnClasificacion3Null.Image = CType(resources.GetObject("btnClasificacion3Null.Image"), System.Drawing.Image)
        Me.btnClasificacion3Null.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClasificacion3Null.Location = New System.Drawing.Point(1112, 6)
        Me.btnClasificacion3Null.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion3Null.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion3Null.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClasificacion3Null.Name = "btnClasificacion3Null"
        Me.btnClasificacion3Null.Size = New System.Drawing.Size(23, 18)
        Me.btnClasificacion3Null.TabIndex = 14
        '
        'ocxReporteVentaProducto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteVentaProducto"
        Me.Size = New System.Drawing.Size(1144, 369)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
