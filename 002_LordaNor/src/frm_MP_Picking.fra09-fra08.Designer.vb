Partial Class frm_MP_Picking
     Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        CType(Me.lblpreco09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblpreco09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblpreco09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco09.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco09.Name = "lblpreco09"
        Me.lblpreco09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco09.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco09.TabIndex = 6
        Me.lblpreco09.Text = "."
        '
        'GroupControl94
        '
        Me.GroupControl94.Controls.Add(Me.lblsku09)
        Me.GroupControl94.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl94.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl94.Name = "GroupControl94"
        Me.GroupControl94.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl94.TabIndex = 0
        Me.GroupControl94.Text = "SKU"
        '
        'lblsku09
        '
        Me.lblsku09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku09.Appearance.Options.UseFont = True
        Me.lblsku09.Appearance.Options.UseTextOptions = True
        CType(Me.lblsku09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblsku09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblsku09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblsku09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku09.Location = New System.Drawing.Point(2, 22)
        Me.lblsku09.Name = "lblsku09"
        Me.lblsku09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku09.Size = New System.Drawing.Size(158, 34)
        Me.lblsku09.TabIndex = 5
        Me.lblsku09.Text = "."
        '
        'PanelControl40
        '
        Me.PanelControl40.Controls.Add(Me.GroupControl95)
        Me.PanelControl40.Controls.Add(Me.GroupControl96)
        Me.PanelControl40.Controls.Add(Me.GroupControl97)
        Me.PanelControl40.Controls.Add(Me.GroupControl98)
        Me.PanelControl40.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl40.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl40.Name = "PanelControl40"
        Me.PanelControl40.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl40.TabIndex = 14
        '
        'GroupControl95
        '
        Me.GroupControl95.Controls.Add(Me.lblgenerocategoria09)
        Me.GroupControl95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl95.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl95.Name = "GroupControl95"
        Me.GroupControl95.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl95.TabIndex = 2
        Me.GroupControl95.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria09
        '
        Me.lblgenerocategoria09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria09.Appearance.Options.UseFont = True
        Me.lblgenerocategoria09.Appearance.Options.UseTextOptions = True
        CType(Me.lblgenerocategoria09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblgenerocategoria09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblgenerocategoria09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblgenerocategoria09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria09.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria09.Name = "lblgenerocategoria09"
        Me.lblgenerocategoria09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria09.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria09.TabIndex = 6
        Me.lblgenerocategoria09.Text = "."
        '
        'GroupControl96
        '
        Me.GroupControl96.Controls.Add(Me.lblmarca09)
        Me.GroupControl96.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl96.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl96.Name = "GroupControl96"
        Me.GroupControl96.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl96.TabIndex = 2
        Me.GroupControl96.Text = "Marca"
        '
        'lblmarca09
        '
        Me.lblmarca09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca09.Appearance.Options.UseFont = True
        Me.lblmarca09.Appearance.Options.UseTextOptions = True
        CType(Me.lblmarca09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblmarca09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblmarca09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblmarca09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca09.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca09.Name = "lblmarca09"
        Me.lblmarca09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca09.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca09.TabIndex = 6
        Me.lblmarca09.Text = "."
        '
        'GroupControl97
        '
        Me.GroupControl97.Controls.Add(Me.lbltamanho09)
        Me.GroupControl97.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl97.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl97.Name = "GroupControl97"
        Me.GroupControl97.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl97.TabIndex = 1
        Me.GroupControl97.Text = "Tamanho"
        '
        'lbltamanho09
        '
        Me.lbltamanho09.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho09.Appearance.Options.UseFont = True
        Me.lbltamanho09.Appearance.Options.UseTextOptions = True
        CType(Me.lbltamanho09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lbltamanho09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lbltamanho09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbltamanho09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho09.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho09.Name = "lbltamanho09"
        Me.lbltamanho09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho09.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho09.TabIndex = 6
        Me.lbltamanho09.Text = "."
        '
        'GroupControl98
        '
        Me.GroupControl98.Controls.Add(Me.lblcor09)
        Me.GroupControl98.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl98.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl98.Name = "GroupControl98"
        Me.GroupControl98.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl98.TabIndex = 0
        Me.GroupControl98.Text = "Cor"
        '
        'lblcor09
        '
        Me.lblcor09.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor09.Appearance.Options.UseFont = True
        Me.lblcor09.Appearance.Options.UseTextOptions = True
        CType(Me.lblcor09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblcor09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblcor09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblcor09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor09.Location = New System.Drawing.Point(2, 22)
        Me.lblcor09.Name = "lblcor09"
        Me.lblcor09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor09.Size = New System.Drawing.Size(158, 34)
        Me.lblcor09.TabIndex = 5
        Me.lblcor09.Text = "."
        '
        'PanelControl41
        '
        Me.PanelControl41.Controls.Add(Me.lbldescricao09)
        Me.PanelControl41.Controls.Add(Me.lblbipado09)
        Me.PanelControl41.Controls.Add(Me.lblqtd09)
        Me.PanelControl41.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl41.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl41.Name = "PanelControl41"
        Me.PanelControl41.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl41.TabIndex = 13
        '
        'lbldescricao09
        '
        Me.lbldescricao09.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao09.Appearance.Options.UseFont = True
        Me.lbldescricao09.Appearance.Options.UseTextOptions = True
        CType(Me.lbldescricao09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lbldescricao09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lbldescricao09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbldescricao09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao09.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao09.Name = "lbldescricao09"
        Me.lbldescricao09.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao09.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao09.TabIndex = 4
        Me.lbldescricao09.Text = "."
        '
        'lblbipado09
        '
        Me.lblbipado09.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado09.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado09.Appearance.Options.UseBackColor = True
        Me.lblbipado09.Appearance.Options.UseFont = True
        Me.lblbipado09.Appearance.Options.UseTextOptions = True
        CType(Me.lblbipado09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.lblbipado09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblbipado09.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado09.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado09.Name = "lblbipado09"
        Me.lblbipado09.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado09.TabIndex = 5
        Me.lblbipado09.Text = "."
        '
        'lblqtd09
        '
        Me.lblqtd09.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd09.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd09.Appearance.Options.UseBackColor = True
        Me.lblqtd09.Appearance.Options.UseFont = True
        Me.lblqtd09.Appearance.Options.UseTextOptions = True
        CType(Me.lblqtd09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.lblqtd09.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblqtd09.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd09.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd09.Name = "lblqtd09"
        Me.lblqtd09.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd09.TabIndex = 3
        Me.lblqtd09.Text = "9"
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 3
        Me.PictureBox9.TabStop = False
        '
        'fra08
        '
        Me.fra08.Controls.Add(Me.PanelControl34)
        Me.fra08.Controls.Add(Me.PanelControl35)
        Me.fra08.Controls.Add(Me.PanelControl36)
        Me.fra08.Controls.Add(Me.PanelControl37)
        Me.fra08.Controls.Add(Me.PictureBox8)
        Me.fra08.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra08.Location = New System.Drawing.Point(0, 1708)
        Me.fra08.Name = "fra08"
        Me.fra08.Size = New System.Drawing.Size(833, 244)
        Me.fra08.TabIndex = 20
        '
        'PanelControl34
        '
        Me.PanelControl34.Controls.Add(Me.GroupControl79)
        Me.PanelControl34.Controls.Add(Me.GroupControl80)
        Me.PanelControl34.Controls.Add(Me.GroupControl81)
        Me.PanelControl34.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl34.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl34.Name = "PanelControl34"
        Me.PanelControl34.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl34.TabIndex = 16
        '
        'GroupControl79
        '
        Me.GroupControl79.Controls.Add(Me.lblCodproprio08)
        Me.GroupControl79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl79.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl79.Name = "GroupControl79"
        Me.GroupControl79.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl79.TabIndex = 5
        Me.GroupControl79.Text = "Código Antigo"
        '
        'lblCodproprio08
        '
        Me.lblCodproprio08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio08.Appearance.Options.UseFont = True
        Me.lblCodproprio08.Appearance.Options.UseTextOptions = True
        CType(Me.lblCodproprio08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblCodproprio08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblCodproprio08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodproprio08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio08.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio08.Name = "lblCodproprio08"
        Me.lblCodproprio08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio08.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio08.TabIndex = 6
        Me.lblCodproprio08.Text = "."
        '
        'GroupControl80
        '
        Me.GroupControl80.Controls.Add(Me.lblCodbarras08)
        Me.GroupControl80.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl80.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl80.Name = "GroupControl80"
        Me.GroupControl80.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl80.TabIndex = 4
        Me.GroupControl80.Text = "Código LordaNor"
        '
        'lblCodbarras08
        '
        Me.lblCodbarras08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras08.Appearance.Options.UseFont = True
        Me.lblCodbarras08.Appearance.Options.UseTextOptions = True
        CType(Me.lblCodbarras08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblCodbarras08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblCodbarras08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodbarras08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras08.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras08.Name = "lblCodbarras08"
        Me.lblCodbarras08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras08.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras08.TabIndex = 6
        Me.lblCodbarras08.Text = "."
        '
        'GroupControl81
        '
        Me.GroupControl81.Controls.Add(Me.lblEAN08)
        Me.GroupControl81.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl81.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl81.Name = "GroupControl81"
        Me.GroupControl81.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl81.TabIndex = 3
        Me.GroupControl81.Text = "EAN"
        '
        'lblEAN08
        '
        Me.lblEAN08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN08.Appearance.Options.UseFont = True
        Me.lblEAN08.Appearance.Options.UseTextOptions = True
        CType(Me.lblEAN08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblEAN08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblEAN08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEAN08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN08.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN08.Name = "lblEAN08"
        Me.lblEAN08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN08.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN08.TabIndex = 5
        Me.lblEAN08.Text = "."
        '
        'PanelControl35
        '
        Me.PanelControl35.Controls.Add(Me.GroupControl82)
        Me.PanelControl35.Controls.Add(Me.GroupControl83)
        Me.PanelControl35.Controls.Add(Me.GroupControl84)
        Me.PanelControl35.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl35.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl35.Name = "PanelControl35"
        Me.PanelControl35.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl35.TabIndex = 15
        '
        'GroupControl82
        '
        Me.GroupControl82.Controls.Add(Me.lbllordanor08)
        Me.GroupControl82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl82.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl82.Name = "GroupControl82"
        Me.GroupControl82.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl82.TabIndex = 2
        Me.GroupControl82.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor08
        '
        Me.lbllordanor08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor08.Appearance.Options.UseFont = True
        Me.lbllordanor08.Appearance.Options.UseTextOptions = True
        CType(Me.lbllordanor08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lbllordanor08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lbllordanor08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbllordanor08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor08.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor08.Name = "lbllordanor08"
        Me.lbllordanor08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor08.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor08.TabIndex = 6
        Me.lbllordanor08.Text = "."
        '
        'GroupControl83
        '
        Me.GroupControl83.Controls.Add(Me.lblpreco08)
        Me.GroupControl83.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl83.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl83.Name = "GroupControl83"
        Me.GroupControl83.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl83.TabIndex = 1
        Me.GroupControl83.Text = "Preço"
        '
        'lblpreco08
        '
        Me.lblpreco08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco08.Appearance.Options.UseFont = True
        Me.lblpreco08.Appearance.Options.UseTextOptions = True
        CType(Me.lblpreco08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblpreco08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblpreco08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblpreco08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco08.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco08.Name = "lblpreco08"
        Me.lblpreco08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco08.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco08.TabIndex = 6
        Me.lblpreco08.Text = "."
        '
        'GroupControl84
        '
        Me.GroupControl84.Controls.Add(Me.lblsku08)
        Me.GroupControl84.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl84.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl84.Name = "GroupControl84"
        Me.GroupControl84.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl84.TabIndex = 0
        Me.GroupControl84.Text = "SKU"
        '
        'lblsku08
        '
        Me.lblsku08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku08.Appearance.Options.UseFont = True
        Me.lblsku08.Appearance.Options.UseTextOptions = True
        CType(Me.lblsku08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblsku08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblsku08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblsku08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku08.Location = New System.Drawing.Point(2, 22)
        Me.lblsku08.Name = "lblsku08"
        Me.lblsku08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku08.Size = New System.Drawing.Size(158, 34)
        Me.lblsku08.TabIndex = 5
        Me.lblsku08.Text = "."
        '
        'PanelControl36
        '
        Me.PanelControl36.Controls.Add(Me.GroupControl85)
        Me.PanelControl36.Controls.Add(Me.GroupControl86)
        Me.PanelControl36.Controls.Add(Me.GroupControl87)
        Me.PanelControl36.Controls.Add(Me.GroupControl88)
        Me.PanelControl36.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl36.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl36.Name = "PanelControl36"
        Me.PanelControl36.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl36.TabIndex = 14
        '
        'GroupControl85
        '
        Me.GroupControl85.Controls.Add(Me.lblgenerocategoria08)
        Me.GroupControl85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl85.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl85.Name = "GroupControl85"
        Me.GroupControl85.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl85.TabIndex = 2
        Me.GroupControl85.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria08
        '
        Me.lblgenerocategoria08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria08.Appearance.Options.UseFont = True
        Me.lblgenerocategoria08.Appearance.Options.UseTextOptions = True
        CType(Me.lblgenerocategoria08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblgenerocategoria08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblgenerocategoria08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblgenerocategoria08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria08.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria08.Name = "lblgenerocategoria08"
        Me.lblgenerocategoria08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria08.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria08.TabIndex = 6
        Me.lblgenerocategoria08.Text = "."
        '
        'GroupControl86
        '
        Me.GroupControl86.Controls.Add(Me.lblmarca08)
        Me.GroupControl86.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl86.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl86.Name = "GroupControl86"
        Me.GroupControl86.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl86.TabIndex = 2
        Me.GroupControl86.Text = "Marca"
        '
        'lblmarca08
        '
        Me.lblmarca08.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca08.Appearance.Options.UseFont = True
        Me.lblmarca08.Appearance.Options.UseTextOptions = True
        CType(Me.lblmarca08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblmarca08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblmarca08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblmarca08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca08.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca08.Name = "lblmarca08"
        Me.lblmarca08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca08.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca08.TabIndex = 6
        Me.lblmarca08.Text = "."
        '
        'GroupControl87
        '
        Me.GroupControl87.Controls.Add(Me.lbltamanho08)
        Me.GroupControl87.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl87.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl87.Name = "GroupControl87"
        Me.GroupControl87.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl87.TabIndex = 1
        Me.GroupControl87.Text = "Tamanho"
        '
        'lbltamanho08
        '
        Me.lbltamanho08.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho08.Appearance.Options.UseFont = True
        Me.lbltamanho08.Appearance.Options.UseTextOptions = True
        CType(Me.lbltamanho08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lbltamanho08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lbltamanho08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbltamanho08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho08.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho08.Name = "lbltamanho08"
        Me.lbltamanho08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho08.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho08.TabIndex = 6
        Me.lbltamanho08.Text = "."
        '
        'GroupControl88
        '
        Me.GroupControl88.Controls.Add(Me.lblcor08)
        Me.GroupControl88.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl88.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl88.Name = "GroupControl88"
        Me.GroupControl88.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl88.TabIndex = 0
        Me.GroupControl88.Text = "Cor"
        '
        'lblcor08
        '
        Me.lblcor08.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor08.Appearance.Options.UseFont = True
        Me.lblcor08.Appearance.Options.UseTextOptions = True
        CType(Me.lblcor08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblcor08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblcor08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblcor08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor08.Location = New System.Drawing.Point(2, 22)
        Me.lblcor08.Name = "lblcor08"
        Me.lblcor08.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor08.Size = New System.Drawing.Size(158, 34)
        Me.lblcor08.TabIndex = 5
        Me.lblcor08.Text = "."
        '
        'PanelControl37
        '
        Me.PanelControl37.Controls.Add(Me.lbldescricao08)
        Me.PanelControl37.Controls.Add(Me.lblbipado08)
        Me.PanelControl37.Controls.Add(Me.lblqtd08)
        Me.PanelControl37.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl37.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl37.Name = "PanelControl37"
        Me.PanelControl37.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl37.TabIndex = 13
        '
        'lbldescricao08
        '
        Me.lbldescricao08.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao08.Appearance.Options.UseFont = True
        Me.lbldescricao08.Appearance.Options.UseTextOptions = True
        CType(Me.lbldescricao08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lbldescricao08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lbldescricao08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbldescricao08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao08.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao08.Name = "lbldescricao08"
        Me.lbldescricao08.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao08.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao08.TabIndex = 4
        Me.lbldescricao08.Text = "."
        '
        'lblbipado08
        '
        Me.lblbipado08.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado08.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado08.Appearance.Options.UseBackColor = True
        Me.lblbipado08.Appearance.Options.UseFont = True
        Me.lblbipado08.Appearance.Options.UseTextOptions = True
        CType(Me.lblbipado08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.lblbipado08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblbipado08.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado08.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado08.Name = "lblbipado08"
        Me.lblbipado08.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado08.TabIndex = 5
        Me.lblbipado08.Text = "."
        '
        'lblqtd08
        '
        Me.lblqtd08.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd08.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd08.Appearance.Options.UseBackColor = True
        Me.lblqtd08.Appearance.Options.UseFont = True
        Me.lblqtd08.Appearance.Options.UseTextOptions = True
        CType(Me.lblqtd08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.lblqtd08.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblqtd08.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd08.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd08.Name = "lblqtd08"
        Me.lblqtd08.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd08.TabIndex = 3
        Me.lblqtd08.Text = "8"
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'fra07
        '
        Me.fra07.Controls.Add(Me.PanelControl30)
        Me.fra07.Controls.Add(Me.PanelControl31)
        Me.fra07.Controls.Add(Me.PanelControl32)
        Me.fra07.Controls.Add(Me.PanelControl33)
        Me.fra07.Controls.Add(Me.PictureBox7)
        Me.fra07.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra07.Location = New System.Drawing.Point(0, 1464)
        Me.fra07.Name = "fra07"
        Me.fra07.Size = New System.Drawing.Size(833, 244)
        Me.fra07.TabIndex = 21
        '
        'PanelControl30
        '
        Me.PanelControl30.Controls.Add(Me.GroupControl65)
        Me.PanelControl30.Controls.Add(Me.GroupControl66)
        Me.PanelControl30.Controls.Add(Me.GroupControl67)
        Me.PanelControl30.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl30.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl30.Name = "PanelControl30"
        Me.PanelControl30.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl30.TabIndex = 16
        '
        'GroupControl65
        '
        Me.GroupControl65.Controls.Add(Me.lblCodproprio07)
        Me.GroupControl65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl65.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl65.Name = "GroupControl65"
        Me.GroupControl65.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl65.TabIndex = 5
        Me.GroupControl65.Text = "Código Antigo"
        '
        'lblCodproprio07
        '
        Me.lblCodproprio07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio07.Appearance.Options.UseFont = True
        Me.lblCodproprio07.Appearance.Options.UseTextOptions = True
        CType(Me.lblCodproprio07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblCodproprio07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblCodproprio07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodproprio07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio07.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio07.Name = "lblCodproprio07"
        Me.lblCodproprio07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio07.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio07.TabIndex = 6
        Me.lblCodproprio07.Text = "."
        '
        'GroupControl66
        '
        Me.GroupControl66.Controls.Add(Me.lblCodbarras07)
        Me.GroupControl66.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl66.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl66.Name = "GroupControl66"
        Me.GroupControl66.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl66.TabIndex = 4
        Me.GroupControl66.Text = "Código LordaNor"
        '
        'lblCodbarras07
        '
        Me.lblCodbarras07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras07.Appearance.Options.UseFont = True
        Me.lblCodbarras07.Appearance.Options.UseTextOptions = True
        CType(Me.lblCodbarras07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblCodbarras07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblCodbarras07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodbarras07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras07.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras07.Name = "lblCodbarras07"
        Me.lblCodbarras07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras07.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras07.TabIndex = 6
        Me.lblCodbarras07.Text = "."
        '
        'GroupControl67
        '
        Me.GroupControl67.Controls.Add(Me.lblEAN07)
        Me.GroupControl67.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl67.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl67.Name = "GroupControl67"
        Me.GroupControl67.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl67.TabIndex = 3
        Me.GroupControl67.Text = "EAN"
        '
        'lblEAN07
        '
        Me.lblEAN07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN07.Appearance.Options.UseFont = True
        Me.lblEAN07.Appearance.Options.UseTextOptions = True
        CType(Me.lblEAN07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lblEAN07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lblEAN07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEAN07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN07.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN07.Name = "lblEAN07"
        Me.lblEAN07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN07.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN07.TabIndex = 5
        Me.lblEAN07.Text = "."
        '
        'PanelControl31
        '
        Me.PanelControl31.Controls.Add(Me.GroupControl68)
        Me.PanelControl31.Controls.Add(Me.GroupControl69)
        Me.PanelControl31.Controls.Add(Me.GroupControl70)
        Me.PanelControl31.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl31.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl31.Name = "PanelControl31"
        Me.PanelControl31.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl31.TabIndex = 15
        '
        'GroupControl68
        '
        Me.GroupControl68.Controls.Add(Me.lbllordanor07)
        Me.GroupControl68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl68.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl68.Name = "GroupControl68"
        Me.GroupControl68.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl68.TabIndex = 2
        Me.GroupControl68.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor07
        '
        Me.lbllordanor07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor07.Appearance.Options.UseFont = True
        Me.lbllordanor07.Appearance.Options.UseTextOptions = True
        CType(Me.lbllordanor07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.lbllordanor07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.lbllordanor07.Appearance.TextOptions, DevExpress.Utils.AppearanceTextOptions).WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbllordanor07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor07.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor07.Name = "lbllordanor07"
        Me.lbllordanor07.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor07.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor07.TabIndex = 6
        Me.lbllordanor07.Text = "."
        '
        'GroupControl69
        '
        Me.GroupControl69.Controls.Add(Me.lblpreco07)
        Me.GroupControl69.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl69.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl69.Name = "GroupControl69"
        Me.GroupControl69.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl69.TabIndex = 1
        Me.GroupControl69.Text = "Preço"
        '
        'lblpreco07
        '
        Me.lblpreco07.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
