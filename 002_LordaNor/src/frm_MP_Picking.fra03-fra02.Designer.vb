Partial Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'GroupControl29
        '
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl29.TabIndex = 1
        Me.GroupControl29.Text = "Preço"
        '
        'lblpreco03
        '
        Me.lblpreco03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco03.Appearance.Options.UseFont = True
        Me.lblpreco03.Appearance.Options.UseTextOptions = True
        Me.lblpreco03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblpreco03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco03.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco03.Name = "lblpreco03"
        Me.lblpreco03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco03.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco03.TabIndex = 6
        Me.lblpreco03.Text = "."
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.lblsku03)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl30.TabIndex = 0
        Me.GroupControl30.Text = "SKU"
        '
        'lblsku03
        '
        Me.lblsku03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku03.Appearance.Options.UseFont = True
        Me.lblsku03.Appearance.Options.UseTextOptions = True
        Me.lblsku03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblsku03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku03.Location = New System.Drawing.Point(2, 22)
        Me.lblsku03.Name = "lblsku03"
        Me.lblsku03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku03.Size = New System.Drawing.Size(158, 34)
        Me.lblsku03.TabIndex = 5
        Me.lblsku03.Text = "."
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.GroupControl31)
        Me.PanelControl16.Controls.Add(Me.GroupControl32)
        Me.PanelControl16.Controls.Add(Me.GroupControl33)
        Me.PanelControl16.Controls.Add(Me.GroupControl34)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl16.TabIndex = 14
        '
        'GroupControl31
        '
        Me.GroupControl31.Controls.Add(Me.lblgenerocategoria03)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl31.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl31.TabIndex = 2
        Me.GroupControl31.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria03
        '
        Me.lblgenerocategoria03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria03.Appearance.Options.UseFont = True
        Me.lblgenerocategoria03.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblgenerocategoria03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria03.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria03.Name = "lblgenerocategoria03"
        Me.lblgenerocategoria03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria03.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria03.TabIndex = 6
        Me.lblgenerocategoria03.Text = "."
        '
        'GroupControl32
        '
        Me.GroupControl32.Controls.Add(Me.lblmarca03)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl32.TabIndex = 2
        Me.GroupControl32.Text = "Marca"
        '
        'lblmarca03
        '
        Me.lblmarca03.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca03.Appearance.Options.UseFont = True
        Me.lblmarca03.Appearance.Options.UseTextOptions = True
        Me.lblmarca03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblmarca03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca03.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca03.Name = "lblmarca03"
        Me.lblmarca03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca03.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca03.TabIndex = 6
        Me.lblmarca03.Text = "."
        '
        'GroupControl33
        '
        Me.GroupControl33.Controls.Add(Me.lbltamanho03)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl33.TabIndex = 1
        Me.GroupControl33.Text = "Tamanho"
        '
        'lbltamanho03
        '
        Me.lbltamanho03.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho03.Appearance.Options.UseFont = True
        Me.lbltamanho03.Appearance.Options.UseTextOptions = True
        Me.lbltamanho03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbltamanho03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho03.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho03.Name = "lbltamanho03"
        Me.lbltamanho03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho03.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho03.TabIndex = 6
        Me.lbltamanho03.Text = "."
        '
        'GroupControl34
        '
        Me.GroupControl34.Controls.Add(Me.lblcor03)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl34.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl34.TabIndex = 0
        Me.GroupControl34.Text = "Cor"
        '
        'lblcor03
        '
        Me.lblcor03.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor03.Appearance.Options.UseFont = True
        Me.lblcor03.Appearance.Options.UseTextOptions = True
        Me.lblcor03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblcor03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor03.Location = New System.Drawing.Point(2, 22)
        Me.lblcor03.Name = "lblcor03"
        Me.lblcor03.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor03.Size = New System.Drawing.Size(158, 34)
        Me.lblcor03.TabIndex = 5
        Me.lblcor03.Text = "."
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.lbldescricao03)
        Me.PanelControl17.Controls.Add(Me.lblbipado03)
        Me.PanelControl17.Controls.Add(Me.lblqtd03)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl17.TabIndex = 13
        '
        'lbldescricao03
        '
        Me.lbldescricao03.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao03.Appearance.Options.UseFont = True
        Me.lbldescricao03.Appearance.Options.UseTextOptions = True
        Me.lbldescricao03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbldescricao03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao03.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao03.Name = "lbldescricao03"
        Me.lbldescricao03.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao03.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao03.TabIndex = 4
        Me.lbldescricao03.Text = "."
        '
        'lblbipado03
        '
        Me.lblbipado03.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado03.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado03.Appearance.Options.UseBackColor = True
        Me.lblbipado03.Appearance.Options.UseFont = True
        Me.lblbipado03.Appearance.Options.UseTextOptions = True
        Me.lblbipado03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblbipado03.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado03.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado03.Name = "lblbipado03"
        Me.lblbipado03.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado03.TabIndex = 5
        Me.lblbipado03.Text = "."
        '
        'lblqtd03
        '
        Me.lblqtd03.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd03.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd03.Appearance.Options.UseBackColor = True
        Me.lblqtd03.Appearance.Options.UseFont = True
        Me.lblqtd03.Appearance.Options.UseTextOptions = True
        Me.lblqtd03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblqtd03.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd03.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd03.Name = "lblqtd03"
        Me.lblqtd03.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd03.TabIndex = 3
        Me.lblqtd03.Text = "3"
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'fra02
        '
        Me.fra02.Controls.Add(Me.PanelControl9)
        Me.fra02.Controls.Add(Me.PanelControl10)
        Me.fra02.Controls.Add(Me.PanelControl11)
        Me.fra02.Controls.Add(Me.PanelControl12)
        Me.fra02.Controls.Add(Me.PictureBox2)
        Me.fra02.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra02.Location = New System.Drawing.Point(0, 244)
        Me.fra02.Name = "fra02"
        Me.fra02.Size = New System.Drawing.Size(833, 244)
        Me.fra02.TabIndex = 16
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl10)
        Me.PanelControl9.Controls.Add(Me.GroupControl11)
        Me.PanelControl9.Controls.Add(Me.GroupControl12)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl9.TabIndex = 12
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.lblCodproprio02)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl10.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl10.TabIndex = 5
        Me.GroupControl10.Text = "Código Antigo"
        '
        'lblCodproprio02
        '
        Me.lblCodproprio02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio02.Appearance.Options.UseFont = True
        Me.lblCodproprio02.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodproprio02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio02.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio02.Name = "lblCodproprio02"
        Me.lblCodproprio02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio02.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio02.TabIndex = 6
        Me.lblCodproprio02.Text = "."
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.lblCodbarras02)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl11.TabIndex = 4
        Me.GroupControl11.Text = "Código LordaNor"
        '
        'lblCodbarras02
        '
        Me.lblCodbarras02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras02.Appearance.Options.UseFont = True
        Me.lblCodbarras02.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodbarras02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras02.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras02.Name = "lblCodbarras02"
        Me.lblCodbarras02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras02.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras02.TabIndex = 6
        Me.lblCodbarras02.Text = "."
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.lblEAN02)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl12.TabIndex = 3
        Me.GroupControl12.Text = "EAN"
        '
        'lblEAN02
        '
        Me.lblEAN02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN02.Appearance.Options.UseFont = True
        Me.lblEAN02.Appearance.Options.UseTextOptions = True
        Me.lblEAN02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblEAN02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN02.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN02.Name = "lblEAN02"
        Me.lblEAN02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN02.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN02.TabIndex = 5
        Me.lblEAN02.Text = "."
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl13)
        Me.PanelControl10.Controls.Add(Me.GroupControl14)
        Me.PanelControl10.Controls.Add(Me.GroupControl15)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl10.TabIndex = 11
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.lbllordanor02)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl13.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl13.TabIndex = 2
        Me.GroupControl13.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor02
        '
        Me.lbllordanor02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor02.Appearance.Options.UseFont = True
        Me.lbllordanor02.Appearance.Options.UseTextOptions = True
        Me.lbllordanor02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbllordanor02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor02.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor02.Name = "lbllordanor02"
        Me.lbllordanor02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor02.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor02.TabIndex = 6
        Me.lbllordanor02.Text = "."
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.lblpreco02)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Preço"
        '
        'lblpreco02
        '
        Me.lblpreco02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco02.Appearance.Options.UseFont = True
        Me.lblpreco02.Appearance.Options.UseTextOptions = True
        Me.lblpreco02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblpreco02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco02.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco02.Name = "lblpreco02"
        Me.lblpreco02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco02.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco02.TabIndex = 6
        Me.lblpreco02.Text = "."
        '
        'GroupControl15
        '
        Me.GroupControl15.Controls.Add(Me.lblsku02)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl15.TabIndex = 0
        Me.GroupControl15.Text = "SKU"
        '
        'lblsku02
        '
        Me.lblsku02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku02.Appearance.Options.UseFont = True
        Me.lblsku02.Appearance.Options.UseTextOptions = True
        Me.lblsku02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblsku02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku02.Location = New System.Drawing.Point(2, 22)
        Me.lblsku02.Name = "lblsku02"
        Me.lblsku02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku02.Size = New System.Drawing.Size(158, 34)
        Me.lblsku02.TabIndex = 5
        Me.lblsku02.Text = "."
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl16)
        Me.PanelControl11.Controls.Add(Me.GroupControl17)
        Me.PanelControl11.Controls.Add(Me.GroupControl18)
        Me.PanelControl11.Controls.Add(Me.GroupControl19)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl11.TabIndex = 10
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.lblgenerocategoria02)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl16.TabIndex = 2
        Me.GroupControl16.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria02
        '
        Me.lblgenerocategoria02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria02.Appearance.Options.UseFont = True
        Me.lblgenerocategoria02.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblgenerocategoria02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria02.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria02.Name = "lblgenerocategoria02"
        Me.lblgenerocategoria02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria02.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria02.TabIndex = 6
        Me.lblgenerocategoria02.Text = "."
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.lblmarca02)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl17.TabIndex = 2
        Me.GroupControl17.Text = "Marca"
        '
        'lblmarca02
        '
        Me.lblmarca02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca02.Appearance.Options.UseFont = True
        Me.lblmarca02.Appearance.Options.UseTextOptions = True
        Me.lblmarca02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblmarca02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca02.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca02.Name = "lblmarca02"
        Me.lblmarca02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca02.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca02.TabIndex = 6
        Me.lblmarca02.Text = "."
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.lbltamanho02)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl18.TabIndex = 1
        Me.GroupControl18.Text = "Tamanho"
        '
        'lbltamanho02
        '
        Me.lbltamanho02.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho02.Appearance.Options.UseFont = True
        Me.lbltamanho02.Appearance.Options.UseTextOptions = True
        Me.lbltamanho02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbltamanho02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho02.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho02.Name = "lbltamanho02"
        Me.lbltamanho02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho02.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho02.TabIndex = 6
        Me.lbltamanho02.Text = "."
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.lblcor02)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl19.TabIndex = 0
        Me.GroupControl19.Text = "Cor"
        '
        'lblcor02
        '
        Me.lblcor02.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor02.Appearance.Options.UseFont = True
        Me.lblcor02.Appearance.Options.UseTextOptions = True
        Me.lblcor02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblcor02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor02.Location = New System.Drawing.Point(2, 22)
        Me.lblcor02.Name = "lblcor02"
        Me.lblcor02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor02.Size = New System.Drawing.Size(158, 34)
        Me.lblcor02.TabIndex = 5
        Me.lblcor02.Text = "."
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.lbldescricao02)
        Me.PanelControl12.Controls.Add(Me.lblbipado02)
        Me.PanelControl12.Controls.Add(Me.lblqtd02)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl12.TabIndex = 9
        '
        'lbldescricao02
        '
        Me.lbldescricao02.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao02.Appearance.Options.UseFont = True
        Me.lbldescricao02.Appearance.Options.UseTextOptions = True
        Me.lbldescricao02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbldescricao02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao02.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao02.Name = "lbldescricao02"
        Me.lbldescricao02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao02.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao02.TabIndex = 4
        Me.lbldescricao02.Text = "."
        '
        'lblbipado02
        '
        Me.lblbipado02.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado02.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado02.Appearance.Options.UseBackColor = True
        Me.lblbipado02.Appearance.Options.UseFont = True
        Me.lblbipado02.Appearance.Options.UseTextOptions = True
        Me.lblbipado02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblbipado02.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado02.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado02.Name = "lblbipado02"
        Me.lblbipado02.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado02.TabIndex = 5
        Me.lblbipado02.Text = "."
        '
        'lblqtd02
        '
        Me.lblqtd02.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd02.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd02.Appearance.Options.UseBackColor = True
        Me.lblqtd02.Appearance.Options.UseFont = True
        Me.lblqtd02.Appearance.Options.UseTextOptions = True
        Me.lblqtd02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblqtd02.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd02.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd02.Name = "lblqtd02"
        Me.lblqtd02.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd02.TabIndex = 3
        Me.lblqtd02.Text = "2"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'fra01
        '
        Me.fra01.Controls.Add(Me.PanelControl7)
        Me.fra01.Controls.Add(Me.PanelControl6)
        Me.fra01.Controls.Add(Me.PanelControl5)
        Me.fra01.Controls.Add(Me.PanelControl4)
        Me.fra01.Controls.Add(Me.PictureBox1)
        Me.fra01.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra01.Location = New System.Drawing.Point(0, 0)
        Me.fra01.Name = "fra01"
        Me.fra01.Size = New System.Drawing.Size(833, 244)
        Me.fra01.TabIndex = 15
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl72)
        Me.PanelControl7.Controls.Add(Me.GroupControl73)
        Me.PanelControl7.Controls.Add(Me.GroupControl74)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl7.TabIndex = 8
        '
        'GroupControl72
        '
        Me.GroupControl72.Controls.Add(Me.lblCodproprio01)
        Me.GroupControl72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl72.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl72.Name = "GroupControl72"
        Me.GroupControl72.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl72.TabIndex = 5
        Me.GroupControl72.Text = "Código Antigo"
        '
        'lblCodproprio01
        '
        Me.lblCodproprio01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio01.Appearance.Options.UseFont = True
        Me.lblCodproprio01.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodproprio01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio01.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio01.Name = "lblCodproprio01"
        Me.lblCodproprio01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio01.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio01.TabIndex = 6
        Me.lblCodproprio01.Text = "."
        '
        'GroupControl73
        '
        Me.GroupControl73.Controls.Add(Me.lblCodbarras01)
        Me.GroupControl73.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl73.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl73.Name = "GroupControl73"
        Me.GroupControl73.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl73.TabIndex = 4
        Me.GroupControl73.Text = "Código LordaNor"
        '
        'lblCodbarras01
        '
        Me.lblCodbarras01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras01.Appearance.Options.UseFont = True
        Me.lblCodbarras01.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodbarras01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras01.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras01.Name = "lblCodbarras01"
        Me.lblCodbarras01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras01.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras01.TabIndex = 6
        Me.lblCodbarras01.Text = "."
        '
        'GroupControl74
        '
        Me.GroupControl74.Controls.Add(Me.lblEAN01)
        Me.GroupControl74.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl74.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl74.Name = "GroupControl74"
        Me.GroupControl74.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl74.TabIndex = 3
        Me.GroupControl74.Text = "EAN"
        '
        'lblEAN01
        '
        Me.lblEAN01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN01.Appearance.Options.UseFont = True
        Me.lblEAN01.Appearance.Options.UseTextOptions = True
        Me.lblEAN01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblEAN01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN01.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN01.Name = "lblEAN01"
        Me.lblEAN01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN01.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN01.TabIndex = 5
        Me.lblEAN01.Text = "."
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl7)
        Me.PanelControl6.Controls.Add(Me.GroupControl5)
        Me.PanelControl6.Controls.Add(Me.GroupControl6)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl6.TabIndex = 7
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.lbllordanor01)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor01
        '
        Me.lbllordanor01.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor01.Appearance.Options.UseFont = True
        Me.lbllordanor01.Appearance.Options.UseTextOptions = True
        Me.lbllordanor01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbllordanor01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor01.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor01.Name = "lbllordanor01"
        Me.lbllordanor01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    End Sub
End Class
