Partial Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracion))
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(20, 80)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(169, 19)
        Me.LabelControl22.TabIndex = 2
        Me.LabelControl22.Text = "Nombre de Fantasia:"
        '
        'txtNombreFantasia
        '
        Me.txtNombreFantasia.EditValue = ""
        Me.txtNombreFantasia.Location = New System.Drawing.Point(209, 78)
        Me.txtNombreFantasia.Name = "txtNombreFantasia"
        Me.txtNombreFantasia.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNombreFantasia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNombreFantasia.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNombreFantasia.Properties.Appearance.Options.UseBackColor = True
        Me.txtNombreFantasia.Properties.Appearance.Options.UseFont = True
        Me.txtNombreFantasia.Properties.Appearance.Options.UseForeColor = True
        Me.txtNombreFantasia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtNombreFantasia.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtNombreFantasia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNombreFantasia.Properties.ReadOnly = True
        Me.txtNombreFantasia.Size = New System.Drawing.Size(473, 26)
        Me.txtNombreFantasia.TabIndex = 3
        '
        'lklActualizarLicencia
        '
        Me.lklActualizarLicencia.EditValue = "Actualizar Licencia"
        Me.lklActualizarLicencia.Location = New System.Drawing.Point(20, 363)
        Me.lklActualizarLicencia.Name = "lklActualizarLicencia"
        Me.lklActualizarLicencia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklActualizarLicencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lklActualizarLicencia.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lklActualizarLicencia.Properties.Appearance.Options.UseBackColor = True
        Me.lklActualizarLicencia.Properties.Appearance.Options.UseFont = True
        Me.lklActualizarLicencia.Properties.Appearance.Options.UseForeColor = True
        Me.lklActualizarLicencia.Properties.Appearance.Options.UseTextOptions = True
        Me.lklActualizarLicencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lklActualizarLicencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lklActualizarLicencia.Size = New System.Drawing.Size(177, 26)
        Me.lklActualizarLicencia.TabIndex = 17
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl21.Location = New System.Drawing.Point(20, 234)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(78, 19)
        Me.LabelControl21.TabIndex = 8
        Me.LabelControl21.Text = "Telefono:"
        '
        'txtTelefono
        '
        Me.txtTelefono.EditValue = ""
        Me.txtTelefono.Location = New System.Drawing.Point(209, 228)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTelefono.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTelefono.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTelefono.Properties.Appearance.Options.UseBackColor = True
        Me.txtTelefono.Properties.Appearance.Options.UseFont = True
        Me.txtTelefono.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelefono.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtTelefono.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtTelefono.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTelefono.Properties.ReadOnly = True
        Me.txtTelefono.Size = New System.Drawing.Size(738, 26)
        Me.txtTelefono.TabIndex = 9
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl20.Location = New System.Drawing.Point(20, 183)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(81, 19)
        Me.LabelControl20.TabIndex = 6
        Me.LabelControl20.Text = "Direccion:"
        '
        'txtDireccion
        '
        Me.txtDireccion.EditValue = ""
        Me.txtDireccion.Location = New System.Drawing.Point(209, 178)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDireccion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDireccion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDireccion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDireccion.Properties.Appearance.Options.UseFont = True
        Me.txtDireccion.Properties.Appearance.Options.UseForeColor = True
        Me.txtDireccion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtDireccion.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtDireccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDireccion.Properties.ReadOnly = True
        Me.txtDireccion.Size = New System.Drawing.Size(738, 26)
        Me.txtDireccion.TabIndex = 7
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl18.Location = New System.Drawing.Point(20, 130)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(41, 19)
        Me.LabelControl18.TabIndex = 4
        Me.LabelControl18.Text = "RUC:"
        '
        'txtRUC
        '
        Me.txtRUC.EditValue = ""
        Me.txtRUC.Location = New System.Drawing.Point(209, 128)
        Me.txtRUC.Name = "txtRUC"
        Me.txtRUC.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRUC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtRUC.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtRUC.Properties.Appearance.Options.UseBackColor = True
        Me.txtRUC.Properties.Appearance.Options.UseFont = True
        Me.txtRUC.Properties.Appearance.Options.UseForeColor = True
        Me.txtRUC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtRUC.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtRUC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRUC.Properties.ReadOnly = True
        Me.txtRUC.Size = New System.Drawing.Size(738, 26)
        Me.txtRUC.TabIndex = 5
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl19.Location = New System.Drawing.Point(20, 32)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(110, 19)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "Razon Social:"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.EditValue = ""
        Me.txtRazonSocial.Location = New System.Drawing.Point(209, 28)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRazonSocial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtRazonSocial.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtRazonSocial.Properties.Appearance.Options.UseBackColor = True
        Me.txtRazonSocial.Properties.Appearance.Options.UseFont = True
        Me.txtRazonSocial.Properties.Appearance.Options.UseForeColor = True
        Me.txtRazonSocial.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtRazonSocial.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtRazonSocial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRazonSocial.Properties.ReadOnly = True
        Me.txtRazonSocial.Size = New System.Drawing.Size(473, 26)
        Me.txtRazonSocial.TabIndex = 1
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.Panel4)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage10.Text = "App"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.lblTelefono)
        Me.Panel4.Controls.Add(Me.txtTelefonoApp)
        Me.Panel4.Controls.Add(Me.lblEmail)
        Me.Panel4.Controls.Add(Me.txtEmail)
        Me.Panel4.Controls.Add(Me.lblContraseña)
        Me.Panel4.Controls.Add(Me.txtContraseña)
        Me.Panel4.Controls.Add(Me.lblUsuario)
        Me.Panel4.Controls.Add(Me.txtUsuario)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1036, 609)
        Me.Panel4.TabIndex = 5
        '
        'lblTelefono
        '
        Me.lblTelefono.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTelefono.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTelefono.Location = New System.Drawing.Point(20, 177)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(78, 19)
        Me.lblTelefono.TabIndex = 6
        Me.lblTelefono.Text = "Telefono:"
        '
        'txtTelefonoApp
        '
        Me.txtTelefonoApp.EditValue = ""
        Me.txtTelefonoApp.Location = New System.Drawing.Point(209, 173)
        Me.txtTelefonoApp.Name = "txtTelefonoApp"
        Me.txtTelefonoApp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTelefonoApp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTelefonoApp.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTelefonoApp.Properties.Appearance.Options.UseBackColor = True
        Me.txtTelefonoApp.Properties.Appearance.Options.UseFont = True
        Me.txtTelefonoApp.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelefonoApp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtTelefonoApp.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtTelefonoApp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTelefonoApp.Size = New System.Drawing.Size(442, 26)
        Me.txtTelefonoApp.TabIndex = 7
        '
        'lblEmail
        '
        Me.lblEmail.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEmail.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEmail.Location = New System.Drawing.Point(20, 131)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(51, 19)
        Me.lblEmail.TabIndex = 4
        Me.lblEmail.Text = "Email:"
        '
        'txtEmail
        '
        Me.txtEmail.EditValue = ""
        Me.txtEmail.Location = New System.Drawing.Point(209, 127)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtEmail.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.Appearance.Options.UseForeColor = True
        Me.txtEmail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtEmail.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtEmail.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEmail.Size = New System.Drawing.Size(442, 26)
        Me.txtEmail.TabIndex = 5
        '
        'lblContraseña
        '
        Me.lblContraseña.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblContraseña.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblContraseña.Location = New System.Drawing.Point(20, 85)
        Me.lblContraseña.Name = "lblContraseña"
        Me.lblContraseña.Size = New System.Drawing.Size(99, 19)
        Me.lblContraseña.TabIndex = 2
        Me.lblContraseña.Text = "Contraseña:"
        '
        'txtContraseña
        '
        Me.txtContraseña.EditValue = ""
        Me.txtContraseña.Location = New System.Drawing.Point(209, 81)
        Me.txtContraseña.Name = "txtContraseña"
        Me.txtContraseña.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtContraseña.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtContraseña.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtContraseña.Properties.Appearance.Options.UseBackColor = True
        Me.txtContraseña.Properties.Appearance.Options.UseFont = True
        Me.txtContraseña.Properties.Appearance.Options.UseForeColor = True
        Me.txtContraseña.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtContraseña.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtContraseña.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtContraseña.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContraseña.Size = New System.Drawing.Size(442, 26)
        Me.txtContraseña.TabIndex = 3
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblUsuario.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblUsuario.Location = New System.Drawing.Point(20, 38)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(68, 19)
        Me.lblUsuario.TabIndex = 0
        Me.lblUsuario.Text = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.EditValue = ""
        Me.txtUsuario.Location = New System.Drawing.Point(209, 34)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtUsuario.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtUsuario.Properties.Appearance.Options.UseBackColor = True
        Me.txtUsuario.Properties.Appearance.Options.UseFont = True
        Me.txtUsuario.Properties.Appearance.Options.UseForeColor = True
        Me.txtUsuario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtUsuario.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtUsuario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUsuario.Size = New System.Drawing.Size(442, 26)
        Me.txtUsuario.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnGuardar, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnSalir, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 721)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1042, 66)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'btnGuardar
        '
        Me.btnGuardar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnGuardar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGuardar.Appearance.Options.UseBackColor = True
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Appearance.Options.UseForeColor = True
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGuardar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Location = New System.Drawing.Point(733, 1)
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(1)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(153, 64)
        Me.btnGuardar.TabIndex = 3
        Me.btnGuardar.Text = "GUARDAR"
        '
        'btnSalir
        '
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(888, 1)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(153, 64)
        Me.btnSalir.TabIndex = 2
        Me.btnSalir.Text = "SALIR"
        '
        'frmConfiguracion
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 788)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmConfiguracion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuraciones"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.lklPLataformaCobranza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTecladoPOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBocaCobranza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotificarCalificacionesMenoresA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarNotificacionCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVentaPorMitadPrecioMaximo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBusquedaProductoEnLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarVentaPorMitad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAgregarClientePorRuc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarResolucionBaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarSugerenciaCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarSugerenciaCodigoBarra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        CType(Me.cbxHabilitarBotones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExigirCelular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMensajePieTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarMensajeTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaPredeterminada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenerarTicketAutomaticamente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicketExigirFacturaCierreCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExijirVendedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMostrarBilletesFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitgarDevolucion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHabilitarDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPermitirTicketCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPermitirCambiarPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkControlarStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPermitirTicketsinFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxListaPredeterminada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage6.PerformLayout()
        CType(Me.chkCuadroDialogoAlImprimir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBloquearTicketImpreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpresoraBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMismaImpresoraBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImprimirSistema.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUsarMismaImpresoraComanda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpresoraComanda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImprimirDatosDeLaEmpresaEnTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpresoraFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpresoraTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUtilizarMismaImpresora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFormatoTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImprimirTicketPendiente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImpresionAutomaticaFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImpresionAutomaticaTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkAgruparProductoIgual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicketMostrarObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecisionBalanza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicketMostrarMascota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketCantidadItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicketMostrarPersonal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCantidadesconDecimales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicketMostrarCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicketMostrarCodigoBarra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.chkMovimientoBloquearFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage7.PerformLayout()
        CType(Me.chkCompraMetodoCosteo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompraGestionPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpKDS.ResumeLayout(False)
        Me.tpKDS.PerformLayout()
        CType(Me.chkKDSActivado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.txtReporteLimiteImporteCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReporteAvisarSuperaImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReporteEnviarAperturaCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReporteEnviarCierreCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReporteEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.txtDEToken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDEURLBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.cbxMonedaSistema.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActividadEconomica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreFantasia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklActualizarLicencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRUC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.txtTelefonoApp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContraseña.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
