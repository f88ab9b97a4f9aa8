Partial Class ocxReporteExistenciaValorizada
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExistenciaValorizada))
        Me.rdbClasificacion3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbClasificacion3.Location = New System.Drawing.Point(499, 3)
        Me.rdbClasificacion3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.rdbClasificacion3.Name = "rdbClasificacion3"
        Me.rdbClasificacion3.Size = New System.Drawing.Size(95, 27)
        Me.rdbClasificacion3.TabIndex = 4
        Me.rdbClasificacion3.Text = "Clasificacion 3"
        Me.rdbClasificacion3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbClasificacion3.UseVisualStyleBackColor = True
        '
        'rdSucursal
        '
        Me.rdSucursal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdSucursal.FlatAppearance.BorderSize = 0
        Me.rdSucursal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdSucursal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSucursal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdSucursal.Location = New System.Drawing.Point(596, 3)
        Me.rdSucursal.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.rdSucursal.Name = "rdSucursal"
        Me.rdSucursal.Size = New System.Drawing.Size(65, 27)
        Me.rdSucursal.TabIndex = 12
        Me.rdSucursal.Text = "Sucursal"
        Me.rdSucursal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdSucursal.UseVisualStyleBackColor = True
        '
        'lblOrdenado
        '
        Me.lblOrdenado.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdenado.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOrdenado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOrdenado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOrdenado.Location = New System.Drawing.Point(665, 4)
        Me.lblOrdenado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblOrdenado.Name = "lblOrdenado"
        Me.lblOrdenado.Size = New System.Drawing.Size(64, 27)
        Me.lblOrdenado.TabIndex = 7
        Me.lblOrdenado.Text = "Ordenado:"
        '
        'cbxOrdenado
        '
        Me.cbxOrdenado.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenado.FormattingEnabled = True
        Me.cbxOrdenado.Items.AddRange(New Object() {"Existencia", "Costo Promedio", "Total Valorizado"})
        Me.cbxOrdenado.Location = New System.Drawing.Point(735, 6)
        Me.cbxOrdenado.Margin = New System.Windows.Forms.Padding(3, 6, 0, 3)
        Me.cbxOrdenado.Name = "cbxOrdenado"
        Me.cbxOrdenado.Size = New System.Drawing.Size(94, 21)
        Me.cbxOrdenado.TabIndex = 8
        '
        'cbxOrdenadoTipo
        '
        Me.cbxOrdenadoTipo.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenadoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenadoTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenadoTipo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenadoTipo.FormattingEnabled = True
        Me.cbxOrdenadoTipo.Items.AddRange(New Object() {"ASC", "DESC"})
        Me.cbxOrdenadoTipo.Location = New System.Drawing.Point(830, 6)
        Me.cbxOrdenadoTipo.Margin = New System.Windows.Forms.Padding(1, 6, 3, 3)
        Me.cbxOrdenadoTipo.Name = "cbxOrdenadoTipo"
        Me.cbxOrdenadoTipo.Size = New System.Drawing.Size(54, 21)
        Me.cbxOrdenadoTipo.TabIndex = 9
        '
        'btnActualizar
        '
        Me.btnActualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnActualizar.Location = New System.Drawing.Point(1068, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnActualizar, 2)
        Me.btnActualizar.Size = New System.Drawing.Size(76, 63)
        Me.btnActualizar.TabIndex = 2
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'chkValorizarAPrecio
        '
        Me.chkValorizarAPrecio.Location = New System.Drawing.Point(81, 0)
        Me.chkValorizarAPrecio.Margin = New System.Windows.Forms.Padding(0)
        Me.chkValorizarAPrecio.Name = "chkValorizarAPrecio"
        Me.chkValorizarAPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkValorizarAPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkValorizarAPrecio.Properties.Appearance.Options.UseFont = True
        Me.chkValorizarAPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.chkValorizarAPrecio.Properties.Caption = "Valorizar por Precio"
        Me.chkValorizarAPrecio.Size = New System.Drawing.Size(135, 19)
        Me.chkValorizarAPrecio.TabIndex = 7
        '
        'ocxReporteExistenciaValorizada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteExistenciaValorizada"
        Me.Size = New System.Drawing.Size(1144, 413)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValorizarAPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
