Partial Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_MP_Picking))
        Me.lbllordanor01.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor01.TabIndex = 6
        Me.lbllordanor01.Text = "."
        Me.GroupControl5.Controls.Add(Me.lblpreco01)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Preço"
        Me.lblpreco01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco01.Appearance.Options.UseFont = True
        Me.lblpreco01.Appearance.Options.UseTextOptions = True
        Me.lblpreco01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblpreco01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblpreco01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco01.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco01.Name = "lblpreco01"
        Me.lblpreco01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco01.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco01.TabIndex = 6
        Me.lblpreco01.Text = "."
        Me.GroupControl6.Controls.Add(Me.lblsku01)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "SKU"
        Me.lblsku01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku01.Appearance.Options.UseFont = True
        Me.lblsku01.Appearance.Options.UseTextOptions = True
        Me.lblsku01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblsku01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblsku01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku01.Location = New System.Drawing.Point(2, 22)
        Me.lblsku01.Name = "lblsku01"
        Me.lblsku01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku01.Size = New System.Drawing.Size(158, 34)
        Me.lblsku01.TabIndex = 5
        Me.lblsku01.Text = "."
        Me.PanelControl5.Controls.Add(Me.GroupControl4)
        Me.PanelControl5.Controls.Add(Me.GroupControl3)
        Me.PanelControl5.Controls.Add(Me.GroupControl2)
        Me.PanelControl5.Controls.Add(Me.GroupControl1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl5.TabIndex = 6
        Me.GroupControl4.Controls.Add(Me.lblgenerocategoria01)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Gênero/Categoria"
        Me.lblgenerocategoria01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria01.Appearance.Options.UseFont = True
        Me.lblgenerocategoria01.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblgenerocategoria01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblgenerocategoria01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria01.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria01.Name = "lblgenerocategoria01"
        Me.lblgenerocategoria01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria01.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria01.TabIndex = 6
        Me.lblgenerocategoria01.Text = "."
        Me.GroupControl3.Controls.Add(Me.lblmarca01)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Marca"
        Me.lblmarca01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca01.Appearance.Options.UseFont = True
        Me.lblmarca01.Appearance.Options.UseTextOptions = True
        Me.lblmarca01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblmarca01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblmarca01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca01.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca01.Name = "lblmarca01"
        Me.lblmarca01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca01.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca01.TabIndex = 6
        Me.lblmarca01.Text = "."
        Me.GroupControl2.Controls.Add(Me.lbltamanho01)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Tamanho"
        Me.lbltamanho01.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho01.Appearance.Options.UseFont = True
        Me.lbltamanho01.Appearance.Options.UseTextOptions = True
        Me.lbltamanho01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbltamanho01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbltamanho01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho01.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho01.Name = "lbltamanho01"
        Me.lbltamanho01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho01.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho01.TabIndex = 6
        Me.lbltamanho01.Text = "."
        Me.GroupControl1.Controls.Add(Me.lblcor01)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Cor"
        Me.lblcor01.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor01.Appearance.Options.UseFont = True
        Me.lblcor01.Appearance.Options.UseTextOptions = True
        Me.lblcor01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblcor01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblcor01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor01.Location = New System.Drawing.Point(2, 22)
        Me.lblcor01.Name = "lblcor01"
        Me.lblcor01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor01.Size = New System.Drawing.Size(158, 34)
        Me.lblcor01.TabIndex = 5
        Me.lblcor01.Text = "."
        Me.PanelControl4.Controls.Add(Me.lbldescricao01)
        Me.PanelControl4.Controls.Add(Me.lblbipado01)
        Me.PanelControl4.Controls.Add(Me.lblqtd01)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl4.TabIndex = 5
        Me.lbldescricao01.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao01.Appearance.Options.UseFont = True
        Me.lbldescricao01.Appearance.Options.UseTextOptions = True
        Me.lbldescricao01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbldescricao01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbldescricao01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao01.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao01.Name = "lbldescricao01"
        Me.lbldescricao01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao01.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao01.TabIndex = 4
        Me.lbldescricao01.Text = "."
        Me.lblbipado01.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado01.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado01.Appearance.Options.UseBackColor = True
        Me.lblbipado01.Appearance.Options.UseFont = True
        Me.lblbipado01.Appearance.Options.UseTextOptions = True
        Me.lblbipado01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblbipado01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblbipado01.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado01.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado01.Name = "lblbipado01"
        Me.lblbipado01.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado01.TabIndex = 5
        Me.lblbipado01.Text = "."
        Me.lblqtd01.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd01.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd01.Appearance.Options.UseBackColor = True
        Me.lblqtd01.Appearance.Options.UseFont = True
        Me.lblqtd01.Appearance.Options.UseTextOptions = True
        Me.lblqtd01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblqtd01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblqtd01.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd01.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd01.Name = "lblqtd01"
        Me.lblqtd01.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd01.TabIndex = 3
        Me.lblqtd01.Text = "1"
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        Me.cmdRedireciona.Appearance.Options.UseTextOptions = True
        Me.cmdRedireciona.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdRedireciona.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdRedireciona.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRedireciona.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRedireciona.Location = New System.Drawing.Point(154, 2)
        Me.cmdRedireciona.Name = "cmdRedireciona"
        Me.cmdRedireciona.Size = New System.Drawing.Size(76, 76)
        Me.cmdRedireciona.TabIndex = 7
        Me.cmdRedireciona.Text = "Recursar e Redirecionar"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 720)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frm_MP_Picking"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Picking"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.GroupControl71, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl71.ResumeLayout(False)
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl46.ResumeLayout(False)
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.fra10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra10.ResumeLayout(False)
        CType(Me.PanelControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl42.ResumeLayout(False)
        CType(Me.GroupControl99, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl99.ResumeLayout(False)
        CType(Me.GroupControl100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl100.ResumeLayout(False)
        CType(Me.GroupControl101, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl101.ResumeLayout(False)
        CType(Me.PanelControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl43.ResumeLayout(False)
        CType(Me.GroupControl102, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl102.ResumeLayout(False)
        CType(Me.GroupControl103, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl103.ResumeLayout(False)
        CType(Me.GroupControl104, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl104.ResumeLayout(False)
        CType(Me.PanelControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl44.ResumeLayout(False)
        CType(Me.GroupControl105, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl105.ResumeLayout(False)
        CType(Me.GroupControl106, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl106.ResumeLayout(False)
        CType(Me.GroupControl107, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl107.ResumeLayout(False)
        CType(Me.GroupControl108, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl108.ResumeLayout(False)
        CType(Me.PanelControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl45.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra09.ResumeLayout(False)
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl38.ResumeLayout(False)
        CType(Me.GroupControl89, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl89.ResumeLayout(False)
        CType(Me.GroupControl90, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl90.ResumeLayout(False)
        CType(Me.GroupControl91, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl91.ResumeLayout(False)
        CType(Me.PanelControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl39.ResumeLayout(False)
        CType(Me.GroupControl92, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl92.ResumeLayout(False)
        CType(Me.GroupControl93, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl93.ResumeLayout(False)
        CType(Me.GroupControl94, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl94.ResumeLayout(False)
        CType(Me.PanelControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl40.ResumeLayout(False)
        CType(Me.GroupControl95, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl95.ResumeLayout(False)
        CType(Me.GroupControl96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl96.ResumeLayout(False)
        CType(Me.GroupControl97, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl97.ResumeLayout(False)
        CType(Me.GroupControl98, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl98.ResumeLayout(False)
        CType(Me.PanelControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl41.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra08.ResumeLayout(False)
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl34.ResumeLayout(False)
        CType(Me.GroupControl79, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl79.ResumeLayout(False)
        CType(Me.GroupControl80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl80.ResumeLayout(False)
        CType(Me.GroupControl81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl81.ResumeLayout(False)
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl35.ResumeLayout(False)
        CType(Me.GroupControl82, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl82.ResumeLayout(False)
        CType(Me.GroupControl83, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl83.ResumeLayout(False)
        CType(Me.GroupControl84, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl84.ResumeLayout(False)
        CType(Me.PanelControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl36.ResumeLayout(False)
        CType(Me.GroupControl85, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl85.ResumeLayout(False)
        CType(Me.GroupControl86, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl86.ResumeLayout(False)
        CType(Me.GroupControl87, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl87.ResumeLayout(False)
        CType(Me.GroupControl88, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl88.ResumeLayout(False)
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl37.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra07.ResumeLayout(False)
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl30.ResumeLayout(False)
        CType(Me.GroupControl65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl65.ResumeLayout(False)
        CType(Me.GroupControl66, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl66.ResumeLayout(False)
        CType(Me.GroupControl67, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl67.ResumeLayout(False)
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl31.ResumeLayout(False)
        CType(Me.GroupControl68, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl68.ResumeLayout(False)
        CType(Me.GroupControl69, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl69.ResumeLayout(False)
        CType(Me.GroupControl70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl70.ResumeLayout(False)
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl32.ResumeLayout(False)
        CType(Me.GroupControl75, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl75.ResumeLayout(False)
        CType(Me.GroupControl76, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl76.ResumeLayout(False)
        CType(Me.GroupControl77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl77.ResumeLayout(False)
        CType(Me.GroupControl78, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl78.ResumeLayout(False)
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl33.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra06.ResumeLayout(False)
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl55.ResumeLayout(False)
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl56.ResumeLayout(False)
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl57.ResumeLayout(False)
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl58.ResumeLayout(False)
        CType(Me.GroupControl59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl59.ResumeLayout(False)
        CType(Me.GroupControl60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl60.ResumeLayout(False)
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl28.ResumeLayout(False)
        CType(Me.GroupControl61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl61.ResumeLayout(False)
        CType(Me.GroupControl62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl62.ResumeLayout(False)
        CType(Me.GroupControl63, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl63.ResumeLayout(False)
        CType(Me.GroupControl64, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl64.ResumeLayout(False)
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl29.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra05.ResumeLayout(False)
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl45.ResumeLayout(False)
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl46.ResumeLayout(False)
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl53.ResumeLayout(False)
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl54.ResumeLayout(False)
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra04.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl44.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra03.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra02.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra01.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl72.ResumeLayout(False)
        CType(Me.GroupControl73, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl73.ResumeLayout(False)
        CType(Me.GroupControl74, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl74.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
