Partial Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lblpreco07.Appearance.Options.UseFont = True
        Me.lblpreco07.Appearance.Options.UseTextOptions = True
        Me.lblpreco07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblpreco07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco07.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco07.Name = "lblpreco07"
        Me.lblpreco07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco07.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco07.TabIndex = 6
        Me.lblpreco07.Text = "."
        '
        'GroupControl70
        '
        Me.GroupControl70.Controls.Add(Me.lblsku07)
        Me.GroupControl70.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl70.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl70.Name = "GroupControl70"
        Me.GroupControl70.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl70.TabIndex = 0
        Me.GroupControl70.Text = "SKU"
        '
        'lblsku07
        '
        Me.lblsku07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku07.Appearance.Options.UseFont = True
        Me.lblsku07.Appearance.Options.UseTextOptions = True
        Me.lblsku07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblsku07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku07.Location = New System.Drawing.Point(2, 22)
        Me.lblsku07.Name = "lblsku07"
        Me.lblsku07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku07.Size = New System.Drawing.Size(158, 34)
        Me.lblsku07.TabIndex = 5
        Me.lblsku07.Text = "."
        '
        'PanelControl32
        '
        Me.PanelControl32.Controls.Add(Me.GroupControl75)
        Me.PanelControl32.Controls.Add(Me.GroupControl76)
        Me.PanelControl32.Controls.Add(Me.GroupControl77)
        Me.PanelControl32.Controls.Add(Me.GroupControl78)
        Me.PanelControl32.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl32.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl32.Name = "PanelControl32"
        Me.PanelControl32.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl32.TabIndex = 14
        '
        'GroupControl75
        '
        Me.GroupControl75.Controls.Add(Me.lblgenerocategoria07)
        Me.GroupControl75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl75.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl75.Name = "GroupControl75"
        Me.GroupControl75.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl75.TabIndex = 2
        Me.GroupControl75.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria07
        '
        Me.lblgenerocategoria07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria07.Appearance.Options.UseFont = True
        Me.lblgenerocategoria07.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblgenerocategoria07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria07.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria07.Name = "lblgenerocategoria07"
        Me.lblgenerocategoria07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria07.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria07.TabIndex = 6
        Me.lblgenerocategoria07.Text = "."
        '
        'GroupControl76
        '
        Me.GroupControl76.Controls.Add(Me.lblmarca07)
        Me.GroupControl76.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl76.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl76.Name = "GroupControl76"
        Me.GroupControl76.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl76.TabIndex = 2
        Me.GroupControl76.Text = "Marca"
        '
        'lblmarca07
        '
        Me.lblmarca07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca07.Appearance.Options.UseFont = True
        Me.lblmarca07.Appearance.Options.UseTextOptions = True
        Me.lblmarca07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblmarca07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca07.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca07.Name = "lblmarca07"
        Me.lblmarca07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca07.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca07.TabIndex = 6
        Me.lblmarca07.Text = "."
        '
        'GroupControl77
        '
        Me.GroupControl77.Controls.Add(Me.lbltamanho07)
        Me.GroupControl77.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl77.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl77.Name = "GroupControl77"
        Me.GroupControl77.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl77.TabIndex = 1
        Me.GroupControl77.Text = "Tamanho"
        '
        'lbltamanho07
        '
        Me.lbltamanho07.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho07.Appearance.Options.UseFont = True
        Me.lbltamanho07.Appearance.Options.UseTextOptions = True
        Me.lbltamanho07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbltamanho07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho07.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho07.Name = "lbltamanho07"
        Me.lbltamanho07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho07.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho07.TabIndex = 6
        Me.lbltamanho07.Text = "."
        '
        'GroupControl78
        '
        Me.GroupControl78.Controls.Add(Me.lblcor07)
        Me.GroupControl78.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl78.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl78.Name = "GroupControl78"
        Me.GroupControl78.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl78.TabIndex = 0
        Me.GroupControl78.Text = "Cor"
        '
        'lblcor07
        '
        Me.lblcor07.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor07.Appearance.Options.UseFont = True
        Me.lblcor07.Appearance.Options.UseTextOptions = True
        Me.lblcor07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblcor07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor07.Location = New System.Drawing.Point(2, 22)
        Me.lblcor07.Name = "lblcor07"
        Me.lblcor07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor07.Size = New System.Drawing.Size(158, 34)
        Me.lblcor07.TabIndex = 5
        Me.lblcor07.Text = "."
        '
        'PanelControl33
        '
        Me.PanelControl33.Controls.Add(Me.lbldescricao07)
        Me.PanelControl33.Controls.Add(Me.lblbipado07)
        Me.PanelControl33.Controls.Add(Me.lblqtd07)
        Me.PanelControl33.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl33.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl33.Name = "PanelControl33"
        Me.PanelControl33.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl33.TabIndex = 13
        '
        'lbldescricao07
        '
        Me.lbldescricao07.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao07.Appearance.Options.UseFont = True
        Me.lbldescricao07.Appearance.Options.UseTextOptions = True
        Me.lbldescricao07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbldescricao07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao07.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao07.Name = "lbldescricao07"
        Me.lbldescricao07.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao07.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao07.TabIndex = 4
        Me.lbldescricao07.Text = "."
        '
        'lblbipado07
        '
        Me.lblbipado07.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado07.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado07.Appearance.Options.UseBackColor = True
        Me.lblbipado07.Appearance.Options.UseFont = True
        Me.lblbipado07.Appearance.Options.UseTextOptions = True
        Me.lblbipado07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblbipado07.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado07.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado07.Name = "lblbipado07"
        Me.lblbipado07.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado07.TabIndex = 5
        Me.lblbipado07.Text = "."
        '
        'lblqtd07
        '
        Me.lblqtd07.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd07.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd07.Appearance.Options.UseBackColor = True
        Me.lblqtd07.Appearance.Options.UseFont = True
        Me.lblqtd07.Appearance.Options.UseTextOptions = True
        Me.lblqtd07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblqtd07.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd07.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd07.Name = "lblqtd07"
        Me.lblqtd07.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd07.TabIndex = 3
        Me.lblqtd07.Text = "7"
        '
        'PictureBox7
        '
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 3
        Me.PictureBox7.TabStop = False
        '
        'fra06
        '
        Me.fra06.Controls.Add(Me.PanelControl26)
        Me.fra06.Controls.Add(Me.PanelControl27)
        Me.fra06.Controls.Add(Me.PanelControl28)
        Me.fra06.Controls.Add(Me.PanelControl29)
        Me.fra06.Controls.Add(Me.PictureBox6)
        Me.fra06.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra06.Location = New System.Drawing.Point(0, 1220)
        Me.fra06.Name = "fra06"
        Me.fra06.Size = New System.Drawing.Size(833, 244)
        Me.fra06.TabIndex = 20
        '
        'PanelControl26
        '
        Me.PanelControl26.Controls.Add(Me.GroupControl55)
        Me.PanelControl26.Controls.Add(Me.GroupControl56)
        Me.PanelControl26.Controls.Add(Me.GroupControl57)
        Me.PanelControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl26.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl26.TabIndex = 16
        '
        'GroupControl55
        '
        Me.GroupControl55.Controls.Add(Me.lblCodproprio06)
        Me.GroupControl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl55.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl55.TabIndex = 5
        Me.GroupControl55.Text = "Código Antigo"
        '
        'lblCodproprio06
        '
        Me.lblCodproprio06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio06.Appearance.Options.UseFont = True
        Me.lblCodproprio06.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodproprio06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio06.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio06.Name = "lblCodproprio06"
        Me.lblCodproprio06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio06.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio06.TabIndex = 6
        Me.lblCodproprio06.Text = "."
        '
        'GroupControl56
        '
        Me.GroupControl56.Controls.Add(Me.lblCodbarras06)
        Me.GroupControl56.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl56.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl56.Name = "GroupControl56"
        Me.GroupControl56.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl56.TabIndex = 4
        Me.GroupControl56.Text = "Código LordaNor"
        '
        'lblCodbarras06
        '
        Me.lblCodbarras06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras06.Appearance.Options.UseFont = True
        Me.lblCodbarras06.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodbarras06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras06.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras06.Name = "lblCodbarras06"
        Me.lblCodbarras06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras06.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras06.TabIndex = 6
        Me.lblCodbarras06.Text = "."
        '
        'GroupControl57
        '
        Me.GroupControl57.Controls.Add(Me.lblEAN06)
        Me.GroupControl57.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl57.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl57.Name = "GroupControl57"
        Me.GroupControl57.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl57.TabIndex = 3
        Me.GroupControl57.Text = "EAN"
        '
        'lblEAN06
        '
        Me.lblEAN06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN06.Appearance.Options.UseFont = True
        Me.lblEAN06.Appearance.Options.UseTextOptions = True
        Me.lblEAN06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblEAN06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN06.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN06.Name = "lblEAN06"
        Me.lblEAN06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN06.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN06.TabIndex = 5
        Me.lblEAN06.Text = "."
        '
        'PanelControl27
        '
        Me.PanelControl27.Controls.Add(Me.GroupControl58)
        Me.PanelControl27.Controls.Add(Me.GroupControl59)
        Me.PanelControl27.Controls.Add(Me.GroupControl60)
        Me.PanelControl27.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl27.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl27.TabIndex = 15
        '
        'GroupControl58
        '
        Me.GroupControl58.Controls.Add(Me.lbllordanor06)
        Me.GroupControl58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl58.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl58.Name = "GroupControl58"
        Me.GroupControl58.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl58.TabIndex = 2
        Me.GroupControl58.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor06
        '
        Me.lbllordanor06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor06.Appearance.Options.UseFont = True
        Me.lbllordanor06.Appearance.Options.UseTextOptions = True
        Me.lbllordanor06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbllordanor06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor06.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor06.Name = "lbllordanor06"
        Me.lbllordanor06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor06.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor06.TabIndex = 6
        Me.lbllordanor06.Text = "."
        '
        'GroupControl59
        '
        Me.GroupControl59.Controls.Add(Me.lblpreco06)
        Me.GroupControl59.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl59.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl59.Name = "GroupControl59"
        Me.GroupControl59.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl59.TabIndex = 1
        Me.GroupControl59.Text = "Preço"
        '
        'lblpreco06
        '
        Me.lblpreco06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco06.Appearance.Options.UseFont = True
        Me.lblpreco06.Appearance.Options.UseTextOptions = True
        Me.lblpreco06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblpreco06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco06.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco06.Name = "lblpreco06"
        Me.lblpreco06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco06.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco06.TabIndex = 6
        Me.lblpreco06.Text = "."
        '
        'GroupControl60
        '
        Me.GroupControl60.Controls.Add(Me.lblsku06)
        Me.GroupControl60.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl60.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl60.Name = "GroupControl60"
        Me.GroupControl60.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl60.TabIndex = 0
        Me.GroupControl60.Text = "SKU"
        '
        'lblsku06
        '
        Me.lblsku06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku06.Appearance.Options.UseFont = True
        Me.lblsku06.Appearance.Options.UseTextOptions = True
        Me.lblsku06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblsku06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku06.Location = New System.Drawing.Point(2, 22)
        Me.lblsku06.Name = "lblsku06"
        Me.lblsku06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku06.Size = New System.Drawing.Size(158, 34)
        Me.lblsku06.TabIndex = 5
        Me.lblsku06.Text = "."
        '
        'PanelControl28
        '
        Me.PanelControl28.Controls.Add(Me.GroupControl61)
        Me.PanelControl28.Controls.Add(Me.GroupControl62)
        Me.PanelControl28.Controls.Add(Me.GroupControl63)
        Me.PanelControl28.Controls.Add(Me.GroupControl64)
        Me.PanelControl28.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl28.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl28.Name = "PanelControl28"
        Me.PanelControl28.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl28.TabIndex = 14
        '
        'GroupControl61
        '
        Me.GroupControl61.Controls.Add(Me.lblgenerocategoria06)
        Me.GroupControl61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl61.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl61.Name = "GroupControl61"
        Me.GroupControl61.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl61.TabIndex = 2
        Me.GroupControl61.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria06
        '
        Me.lblgenerocategoria06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria06.Appearance.Options.UseFont = True
        Me.lblgenerocategoria06.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblgenerocategoria06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria06.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria06.Name = "lblgenerocategoria06"
        Me.lblgenerocategoria06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria06.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria06.TabIndex = 6
        Me.lblgenerocategoria06.Text = "."
        '
        'GroupControl62
        '
        Me.GroupControl62.Controls.Add(Me.lblmarca06)
        Me.GroupControl62.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl62.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl62.Name = "GroupControl62"
        Me.GroupControl62.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl62.TabIndex = 2
        Me.GroupControl62.Text = "Marca"
        '
        'lblmarca06
        '
        Me.lblmarca06.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca06.Appearance.Options.UseFont = True
        Me.lblmarca06.Appearance.Options.UseTextOptions = True
        Me.lblmarca06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblmarca06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca06.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca06.Name = "lblmarca06"
        Me.lblmarca06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca06.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca06.TabIndex = 6
        Me.lblmarca06.Text = "."
        '
        'GroupControl63
        '
        Me.GroupControl63.Controls.Add(Me.lbltamanho06)
        Me.GroupControl63.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl63.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl63.Name = "GroupControl63"
        Me.GroupControl63.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl63.TabIndex = 1
        Me.GroupControl63.Text = "Tamanho"
        '
        'lbltamanho06
        '
        Me.lbltamanho06.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho06.Appearance.Options.UseFont = True
        Me.lbltamanho06.Appearance.Options.UseTextOptions = True
        Me.lbltamanho06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbltamanho06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho06.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho06.Name = "lbltamanho06"
        Me.lbltamanho06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho06.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho06.TabIndex = 6
        Me.lbltamanho06.Text = "."
        '
        'GroupControl64
        '
        Me.GroupControl64.Controls.Add(Me.lblcor06)
        Me.GroupControl64.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl64.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl64.Name = "GroupControl64"
        Me.GroupControl64.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl64.TabIndex = 0
        Me.GroupControl64.Text = "Cor"
        '
        'lblcor06
        '
        Me.lblcor06.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor06.Appearance.Options.UseFont = True
        Me.lblcor06.Appearance.Options.UseTextOptions = True
        Me.lblcor06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblcor06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor06.Location = New System.Drawing.Point(2, 22)
        Me.lblcor06.Name = "lblcor06"
        Me.lblcor06.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor06.Size = New System.Drawing.Size(158, 34)
        Me.lblcor06.TabIndex = 5
        Me.lblcor06.Text = "."
        '
        'PanelControl29
        '
        Me.PanelControl29.Controls.Add(Me.lbldescricao06)
        Me.PanelControl29.Controls.Add(Me.lblbipado06)
        Me.PanelControl29.Controls.Add(Me.lblqtd06)
        Me.PanelControl29.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl29.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl29.Name = "PanelControl29"
        Me.PanelControl29.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl29.TabIndex = 13
        '
        'lbldescricao06
        '
        Me.lbldescricao06.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao06.Appearance.Options.UseFont = True
        Me.lbldescricao06.Appearance.Options.UseTextOptions = True
        Me.lbldescricao06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbldescricao06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao06.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao06.Name = "lbldescricao06"
        Me.lbldescricao06.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao06.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao06.TabIndex = 4
        Me.lbldescricao06.Text = "."
        '
        'lblbipado06
        '
        Me.lblbipado06.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado06.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado06.Appearance.Options.UseBackColor = True
        Me.lblbipado06.Appearance.Options.UseFont = True
        Me.lblbipado06.Appearance.Options.UseTextOptions = True
        Me.lblbipado06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblbipado06.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado06.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado06.Name = "lblbipado06"
        Me.lblbipado06.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado06.TabIndex = 5
        Me.lblbipado06.Text = "."
        '
        'lblqtd06
        '
        Me.lblqtd06.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd06.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd06.Appearance.Options.UseBackColor = True
        Me.lblqtd06.Appearance.Options.UseFont = True
        Me.lblqtd06.Appearance.Options.UseTextOptions = True
        Me.lblqtd06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblqtd06.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd06.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd06.Name = "lblqtd06"
        Me.lblqtd06.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd06.TabIndex = 3
        Me.lblqtd06.Text = "6"
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox6.ErrorImage = Nothing
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'fra05
        '
        Me.fra05.Controls.Add(Me.PanelControl22)
        Me.fra05.Controls.Add(Me.PanelControl23)
        Me.fra05.Controls.Add(Me.PanelControl24)
        Me.fra05.Controls.Add(Me.PanelControl25)
        Me.fra05.Controls.Add(Me.PictureBox5)
        Me.fra05.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra05.Location = New System.Drawing.Point(0, 976)
        Me.fra05.Name = "fra05"
        Me.fra05.Size = New System.Drawing.Size(833, 244)
        Me.fra05.TabIndex = 19
        '
        'PanelControl22
        '
        Me.PanelControl22.Controls.Add(Me.GroupControl45)
        Me.PanelControl22.Controls.Add(Me.GroupControl46)
        Me.PanelControl22.Controls.Add(Me.GroupControl47)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl22.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl22.TabIndex = 16
        '
        'GroupControl45
        '
        Me.GroupControl45.Controls.Add(Me.lblCodproprio05)
        Me.GroupControl45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl45.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl45.TabIndex = 5
        Me.GroupControl45.Text = "Código Antigo"
        '
        'lblCodproprio05
        '
        Me.lblCodproprio05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio05.Appearance.Options.UseFont = True
        Me.lblCodproprio05.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodproprio05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio05.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio05.Name = "lblCodproprio05"
        Me.lblCodproprio05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio05.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio05.TabIndex = 6
        Me.lblCodproprio05.Text = "."
        '
        'GroupControl46
        '
        Me.GroupControl46.Controls.Add(Me.lblCodbarras05)
        Me.GroupControl46.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl46.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl46.Name = "GroupControl46"
        Me.GroupControl46.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl46.TabIndex = 4
        Me.GroupControl46.Text = "Código LordaNor"
        '
        'lblCodbarras05
        '
        Me.lblCodbarras05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras05.Appearance.Options.UseFont = True
        Me.lblCodbarras05.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCodbarras05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras05.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras05.Name = "lblCodbarras05"
        Me.lblCodbarras05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras05.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras05.TabIndex = 6
        Me.lblCodbarras05.Text = "."
        '
        'GroupControl47
        '
        Me.GroupControl47.Controls.Add(Me.lblEAN05)
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl47.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl47.TabIndex = 3
        Me.GroupControl47.Text = "EAN"
        '
        'lblEAN05
        '
        Me.lblEAN05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN05.Appearance.Options.UseFont = True
        Me.lblEAN05.Appearance.Options.UseTextOptions = True
        Me.lblEAN05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblEAN05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN05.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN05.Name = "lblEAN05"
        Me.lblEAN05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN05.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN05.TabIndex = 5
        Me.lblEAN05.Text = "."
        '
        'PanelControl23
        '
        Me.PanelControl23.Controls.Add(Me.GroupControl48)
        Me.PanelControl23.Controls.Add(Me.GroupControl49)
        Me.PanelControl23.Controls.Add(Me.GroupControl50)
        Me.PanelControl23.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl23.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl23.TabIndex = 15
        '
        'GroupControl48
        '
        Me.GroupControl48.Controls.Add(Me.lbllordanor05)
        Me.GroupControl48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl48.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl48.TabIndex = 2
        Me.GroupControl48.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor05
        '
        Me.lbllordanor05.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor05.Appearance.Options.UseFont = True
        Me.lbllordanor05.Appearance.Options.UseTextOptions = True
        Me.lbllordanor05.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbllordanor05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor05.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor05.Name = "lbllordanor05"
        Me.lbllordanor05.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor05.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor05.TabIndex = 6
        Me.lbllordanor05.Text = "."
        '
        'GroupControl49
        '
        Me.GroupControl49.Controls.Add(Me.lblpreco05)
        Me.GroupControl49.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl49.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(107, 58)
    End Sub

End Class
