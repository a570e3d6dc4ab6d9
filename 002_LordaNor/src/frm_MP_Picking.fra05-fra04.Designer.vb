Partial Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.GroupControl49.TabIndex = 1
        Me.GroupControl49.Text = "Preço"
        '
        'lblpreco05
        '
        Me.lblpreco05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco05.Appearance.Options.UseFont = True
        Me.lblpreco05.Appearance.Options.UseTextOptions = True
        Me.lblpreco05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblpreco05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco05.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco05.Name = "lblpreco05"
        Me.lblpreco05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco05.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco05.TabIndex = 6
        Me.lblpreco05.Text = "."
        '
        'GroupControl50
        '
        Me.GroupControl50.Controls.Add(Me.lblsku05)
        Me.GroupControl50.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl50.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl50.TabIndex = 0
        Me.GroupControl50.Text = "SKU"
        '
        'lblsku05
        '
        Me.lblsku05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku05.Appearance.Options.UseFont = True
        Me.lblsku05.Appearance.Options.UseTextOptions = True
        Me.lblsku05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblsku05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku05.Location = New System.Drawing.Point(2, 22)
        Me.lblsku05.Name = "lblsku05"
        Me.lblsku05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku05.Size = New System.Drawing.Size(158, 34)
        Me.lblsku05.TabIndex = 5
        Me.lblsku05.Text = "."
        '
        'PanelControl24
        '
        Me.PanelControl24.Controls.Add(Me.GroupControl51)
        Me.PanelControl24.Controls.Add(Me.GroupControl52)
        Me.PanelControl24.Controls.Add(Me.GroupControl53)
        Me.PanelControl24.Controls.Add(Me.GroupControl54)
        Me.PanelControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl24.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl24.TabIndex = 14
        '
        'GroupControl51
        '
        Me.GroupControl51.Controls.Add(Me.lblgenerocategoria05)
        Me.GroupControl51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl51.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl51.TabIndex = 2
        Me.GroupControl51.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria05
        '
        Me.lblgenerocategoria05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria05.Appearance.Options.UseFont = True
        Me.lblgenerocategoria05.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblgenerocategoria05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria05.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria05.Name = "lblgenerocategoria05"
        Me.lblgenerocategoria05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria05.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria05.TabIndex = 6
        Me.lblgenerocategoria05.Text = "."
        '
        'GroupControl52
        '
        Me.GroupControl52.Controls.Add(Me.lblmarca05)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl52.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl52.TabIndex = 2
        Me.GroupControl52.Text = "Marca"
        '
        'lblmarca05
        '
        Me.lblmarca05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca05.Appearance.Options.UseFont = True
        Me.lblmarca05.Appearance.Options.UseTextOptions = True
        Me.lblmarca05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblmarca05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca05.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca05.Name = "lblmarca05"
        Me.lblmarca05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca05.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca05.TabIndex = 6
        Me.lblmarca05.Text = "."
        '
        'GroupControl53
        '
        Me.GroupControl53.Controls.Add(Me.lbltamanho05)
        Me.GroupControl53.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl53.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl53.TabIndex = 1
        Me.GroupControl53.Text = "Tamanho"
        '
        'lbltamanho05
        '
        Me.lbltamanho05.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho05.Appearance.Options.UseFont = True
        Me.lbltamanho05.Appearance.Options.UseTextOptions = True
        Me.lbltamanho05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbltamanho05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho05.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho05.Name = "lbltamanho05"
        Me.lbltamanho05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho05.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho05.TabIndex = 6
        Me.lbltamanho05.Text = "."
        '
        'GroupControl54
        '
        Me.GroupControl54.Controls.Add(Me.lblcor05)
        Me.GroupControl54.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl54.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl54.TabIndex = 0
        Me.GroupControl54.Text = "Cor"
        '
        'lblcor05
        '
        Me.lblcor05.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor05.Appearance.Options.UseFont = True
        Me.lblcor05.Appearance.Options.UseTextOptions = True
        Me.lblcor05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblcor05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor05.Location = New System.Drawing.Point(2, 22)
        Me.lblcor05.Name = "lblcor05"
        Me.lblcor05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor05.Size = New System.Drawing.Size(158, 34)
        Me.lblcor05.TabIndex = 5
        Me.lblcor05.Text = "."
        '
        'PanelControl25
        '
        Me.PanelControl25.Controls.Add(Me.lbldescricao05)
        Me.PanelControl25.Controls.Add(Me.lblbipado05)
        Me.PanelControl25.Controls.Add(Me.lblqtd05)
        Me.PanelControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl25.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl25.TabIndex = 13
        '
        'lbldescricao05
        '
        Me.lbldescricao05.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao05.Appearance.Options.UseFont = True
        Me.lbldescricao05.Appearance.Options.UseTextOptions = True
        Me.lbldescricao05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbldescricao05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao05.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao05.Name = "lbldescricao05"
        Me.lbldescricao05.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao05.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao05.TabIndex = 4
        Me.lbldescricao05.Text = "."
        '
        'lblbipado05
        '
        Me.lblbipado05.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado05.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado05.Appearance.Options.UseBackColor = True
        Me.lblbipado05.Appearance.Options.UseFont = True
        Me.lblbipado05.Appearance.Options.UseTextOptions = True
        Me.lblbipado05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblbipado05.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado05.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado05.Name = "lblbipado05"
        Me.lblbipado05.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado05.TabIndex = 5
        Me.lblbipado05.Text = "."
        '
        'lblqtd05
        '
        Me.lblqtd05.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd05.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd05.Appearance.Options.UseBackColor = True
        Me.lblqtd05.Appearance.Options.UseFont = True
        Me.lblqtd05.Appearance.Options.UseTextOptions = True
        Me.lblqtd05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblqtd05.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd05.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd05.Name = "lblqtd05"
        Me.lblqtd05.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd05.TabIndex = 3
        Me.lblqtd05.Text = "5"
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        '
        'fra04
        '
        Me.fra04.Controls.Add(Me.PanelControl18)
        Me.fra04.Controls.Add(Me.PanelControl19)
        Me.fra04.Controls.Add(Me.PanelControl20)
        Me.fra04.Controls.Add(Me.PanelControl21)
        Me.fra04.Controls.Add(Me.PictureBox4)
        Me.fra04.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra04.Location = New System.Drawing.Point(0, 732)
        Me.fra04.Name = "fra04"
        Me.fra04.Size = New System.Drawing.Size(833, 244)
        Me.fra04.TabIndex = 18
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.GroupControl35)
        Me.PanelControl18.Controls.Add(Me.GroupControl36)
        Me.PanelControl18.Controls.Add(Me.GroupControl37)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl18.TabIndex = 16
        '
        'GroupControl35
        '
        Me.GroupControl35.Controls.Add(Me.lblCodproprio04)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl35.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl35.TabIndex = 5
        Me.GroupControl35.Text = "Código Antigo"
        '
        'lblCodproprio04
        '
        Me.lblCodproprio04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio04.Appearance.Options.UseFont = True
        Me.lblCodproprio04.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodproprio04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio04.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio04.Name = "lblCodproprio04"
        Me.lblCodproprio04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio04.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio04.TabIndex = 6
        Me.lblCodproprio04.Text = "."
        '
        'GroupControl36
        '
        Me.GroupControl36.Controls.Add(Me.lblCodbarras04)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl36.TabIndex = 4
        Me.GroupControl36.Text = "Código LordaNor"
        '
        'lblCodbarras04
        '
        Me.lblCodbarras04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras04.Appearance.Options.UseFont = True
        Me.lblCodbarras04.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodbarras04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras04.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras04.Name = "lblCodbarras04"
        Me.lblCodbarras04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras04.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras04.TabIndex = 6
        Me.lblCodbarras04.Text = "."
        '
        'GroupControl37
        '
        Me.GroupControl37.Controls.Add(Me.lblEAN04)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl37.TabIndex = 3
        Me.GroupControl37.Text = "EAN"
        '
        'lblEAN04
        '
        Me.lblEAN04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN04.Appearance.Options.UseFont = True
        Me.lblEAN04.Appearance.Options.UseTextOptions = True
        Me.lblEAN04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEAN04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN04.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN04.Name = "lblEAN04"
        Me.lblEAN04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN04.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN04.TabIndex = 5
        Me.lblEAN04.Text = "."
        '
        'PanelControl19
        '
        Me.PanelControl19.Controls.Add(Me.GroupControl38)
        Me.PanelControl19.Controls.Add(Me.GroupControl39)
        Me.PanelControl19.Controls.Add(Me.GroupControl40)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl19.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl19.TabIndex = 15
        '
        'GroupControl38
        '
        Me.GroupControl38.Controls.Add(Me.lbllordanor04)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl38.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl38.TabIndex = 2
        Me.GroupControl38.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor04
        '
        Me.lbllordanor04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor04.Appearance.Options.UseFont = True
        Me.lbllordanor04.Appearance.Options.UseTextOptions = True
        Me.lbllordanor04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbllordanor04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor04.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor04.Name = "lbllordanor04"
        Me.lbllordanor04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor04.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor04.TabIndex = 6
        Me.lbllordanor04.Text = "."
        '
        'GroupControl39
        '
        Me.GroupControl39.Controls.Add(Me.lblpreco04)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl39.TabIndex = 1
        Me.GroupControl39.Text = "Preço"
        '
        'lblpreco04
        '
        Me.lblpreco04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco04.Appearance.Options.UseFont = True
        Me.lblpreco04.Appearance.Options.UseTextOptions = True
        Me.lblpreco04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblpreco04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco04.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco04.Name = "lblpreco04"
        Me.lblpreco04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco04.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco04.TabIndex = 6
        Me.lblpreco04.Text = "."
        '
        'GroupControl40
        '
        Me.GroupControl40.Controls.Add(Me.lblsku04)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl40.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl40.TabIndex = 0
        Me.GroupControl40.Text = "SKU"
        '
        'lblsku04
        '
        Me.lblsku04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku04.Appearance.Options.UseFont = True
        Me.lblsku04.Appearance.Options.UseTextOptions = True
        Me.lblsku04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblsku04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku04.Location = New System.Drawing.Point(2, 22)
        Me.lblsku04.Name = "lblsku04"
        Me.lblsku04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku04.Size = New System.Drawing.Size(158, 34)
        Me.lblsku04.TabIndex = 5
        Me.lblsku04.Text = "."
        '
        'PanelControl20
        '
        Me.PanelControl20.Controls.Add(Me.GroupControl41)
        Me.PanelControl20.Controls.Add(Me.GroupControl42)
        Me.PanelControl20.Controls.Add(Me.GroupControl43)
        Me.PanelControl20.Controls.Add(Me.GroupControl44)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl20.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl20.TabIndex = 14
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.lblgenerocategoria04)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl41.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl41.TabIndex = 2
        Me.GroupControl41.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria04
        '
        Me.lblgenerocategoria04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria04.Appearance.Options.UseFont = True
        Me.lblgenerocategoria04.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblgenerocategoria04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria04.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria04.Name = "lblgenerocategoria04"
        Me.lblgenerocategoria04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria04.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria04.TabIndex = 6
        Me.lblgenerocategoria04.Text = "."
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.lblmarca04)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl42.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl42.TabIndex = 2
        Me.GroupControl42.Text = "Marca"
        '
        'lblmarca04
        '
        Me.lblmarca04.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca04.Appearance.Options.UseFont = True
        Me.lblmarca04.Appearance.Options.UseTextOptions = True
        Me.lblmarca04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblmarca04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca04.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca04.Name = "lblmarca04"
        Me.lblmarca04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca04.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca04.TabIndex = 6
        Me.lblmarca04.Text = "."
        '
        'GroupControl43
        '
        Me.GroupControl43.Controls.Add(Me.lbltamanho04)
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl43.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl43.TabIndex = 1
        Me.GroupControl43.Text = "Tamanho"
        '
        'lbltamanho04
        '
        Me.lbltamanho04.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho04.Appearance.Options.UseFont = True
        Me.lbltamanho04.Appearance.Options.UseTextOptions = True
        Me.lbltamanho04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbltamanho04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho04.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho04.Name = "lbltamanho04"
        Me.lbltamanho04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho04.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho04.TabIndex = 6
        Me.lbltamanho04.Text = "."
        '
        'GroupControl44
        '
        Me.GroupControl44.Controls.Add(Me.lblcor04)
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl44.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl44.TabIndex = 0
        Me.GroupControl44.Text = "Cor"
        '
        'lblcor04
        '
        Me.lblcor04.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor04.Appearance.Options.UseFont = True
        Me.lblcor04.Appearance.Options.UseTextOptions = True
        Me.lblcor04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblcor04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor04.Location = New System.Drawing.Point(2, 22)
        Me.lblcor04.Name = "lblcor04"
        Me.lblcor04.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor04.Size = New System.Drawing.Size(158, 34)
        Me.lblcor04.TabIndex = 5
        Me.lblcor04.Text = "."
        '
        'PanelControl21
        '
        Me.PanelControl21.Controls.Add(Me.lbldescricao04)
        Me.PanelControl21.Controls.Add(Me.lblbipado04)
        Me.PanelControl21.Controls.Add(Me.lblqtd04)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl21.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl21.TabIndex = 13
        '
        'lbldescricao04
        '
        Me.lbldescricao04.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao04.Appearance.Options.UseFont = True
        Me.lbldescricao04.Appearance.Options.UseTextOptions = True
        Me.lbldescricao04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbldescricao04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao04.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao04.Name = "lbldescricao04"
        Me.lbldescricao04.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao04.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao04.TabIndex = 4
        Me.lbldescricao04.Text = "."
        '
        'lblbipado04
        '
        Me.lblbipado04.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado04.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado04.Appearance.Options.UseBackColor = True
        Me.lblbipado04.Appearance.Options.UseFont = True
        Me.lblbipado04.Appearance.Options.UseTextOptions = True
        Me.lblbipado04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblbipado04.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado04.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado04.Name = "lblbipado04"
        Me.lblbipado04.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado04.TabIndex = 5
        Me.lblbipado04.Text = "."
        '
        'lblqtd04
        '
        Me.lblqtd04.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd04.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd04.Appearance.Options.UseBackColor = True
        Me.lblqtd04.Appearance.Options.UseFont = True
        Me.lblqtd04.Appearance.Options.UseTextOptions = True
        Me.lblqtd04.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblqtd04.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd04.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd04.Name = "lblqtd04"
        Me.lblqtd04.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd04.TabIndex = 3
        Me.lblqtd04.Text = "4"
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'fra03
        '
        Me.fra03.Controls.Add(Me.PanelControl14)
        Me.fra03.Controls.Add(Me.PanelControl15)
        Me.fra03.Controls.Add(Me.PanelControl16)
        Me.fra03.Controls.Add(Me.PanelControl17)
        Me.fra03.Controls.Add(Me.PictureBox3)
        Me.fra03.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra03.Location = New System.Drawing.Point(0, 488)
        Me.fra03.Name = "fra03"
        Me.fra03.Size = New System.Drawing.Size(833, 244)
        Me.fra03.TabIndex = 17
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.GroupControl25)
        Me.PanelControl14.Controls.Add(Me.GroupControl26)
        Me.PanelControl14.Controls.Add(Me.GroupControl27)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl14.TabIndex = 16
        '
        'GroupControl25
        '
        Me.GroupControl25.Controls.Add(Me.lblCodproprio03)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl25.TabIndex = 5
        Me.GroupControl25.Text = "Código Antigo"
        '
        'lblCodproprio03
        '
        Me.lblCodproprio03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio03.Appearance.Options.UseFont = True
        Me.lblCodproprio03.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodproprio03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio03.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio03.Name = "lblCodproprio03"
        Me.lblCodproprio03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio03.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio03.TabIndex = 6
        Me.lblCodproprio03.Text = "."
        '
        'GroupControl26
        '
        Me.GroupControl26.Controls.Add(Me.lblCodbarras03)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl26.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl26.TabIndex = 4
        Me.GroupControl26.Text = "Código LordaNor"
        '
        'lblCodbarras03
        '
        Me.lblCodbarras03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras03.Appearance.Options.UseFont = True
        Me.lblCodbarras03.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodbarras03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras03.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras03.Name = "lblCodbarras03"
        Me.lblCodbarras03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras03.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras03.TabIndex = 6
        Me.lblCodbarras03.Text = "."
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.lblEAN03)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl27.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl27.TabIndex = 3
        Me.GroupControl27.Text = "EAN"
        '
        'lblEAN03
        '
        Me.lblEAN03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN03.Appearance.Options.UseFont = True
        Me.lblEAN03.Appearance.Options.UseTextOptions = True
        Me.lblEAN03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEAN03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN03.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN03.Name = "lblEAN03"
        Me.lblEAN03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN03.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN03.TabIndex = 5
        Me.lblEAN03.Text = "."
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.GroupControl28)
        Me.PanelControl15.Controls.Add(Me.GroupControl29)
        Me.PanelControl15.Controls.Add(Me.GroupControl30)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl15.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl15.TabIndex = 15
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.lbllordanor03)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl28.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl28.TabIndex = 2
        Me.GroupControl28.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor03
        '
        Me.lbllordanor03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor03.Appearance.Options.UseFont = True
        Me.lbllordanor03.Appearance.Options.UseTextOptions = True
        Me.lbllordanor03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbllordanor03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor03.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor03.Name = "lbllordanor03"
        Me.lbllordanor03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor03.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor03.TabIndex = 6
        Me.lbllordanor03.Text = "."
        '
        'GroupControl29
        '
        Me.GroupControl29.Controls.Add(Me.lblpreco03)

    End Sub

End Class
