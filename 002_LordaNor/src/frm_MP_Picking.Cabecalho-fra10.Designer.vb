Partial Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_MP_Picking))
        '
        'cmdPendente
        '
        Me.cmdPendente.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPendente.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdPendente.ImageOptions.SvgImage = CType(resources.GetObject("cmdPendente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPendente.Location = New System.Drawing.Point(2, 2)
        Me.cmdPendente.Name = "cmdPendente"
        Me.cmdPendente.Size = New System.Drawing.Size(76, 76)
        Me.cmdPendente.TabIndex = 5
        Me.cmdPendente.Text = "Resolver Depois"
        '
        'cmdAbandonar
        '
        Me.cmdAbandonar.Appearance.Options.UseTextOptions = True
        Me.cmdAbandonar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAbandonar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdAbandonar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAbandonar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAbandonar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAbandonar.Location = New System.Drawing.Point(730, 2)
        Me.cmdAbandonar.Name = "cmdAbandonar"
        Me.cmdAbandonar.Size = New System.Drawing.Size(119, 58)
        Me.cmdAbandonar.TabIndex = 4
        Me.cmdAbandonar.Text = "Abandonar Processo"
        '
        'PdfViewer1
        '
        Me.PdfViewer1.DetachStreamAfterLoadComplete = True
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PdfViewer1.Location = New System.Drawing.Point(2, 244)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Visible
        Me.PdfViewer1.Size = New System.Drawing.Size(239, 300)
        Me.PdfViewer1.TabIndex = 41
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl24.Controls.Add(Me.lblLojaAtende)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl24.Location = New System.Drawing.Point(2, 192)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(239, 52)
        Me.GroupControl24.TabIndex = 3
        Me.GroupControl24.Text = "Loja de Atendimento"
        '
        'lblLojaAtende
        '
        Me.lblLojaAtende.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblLojaAtende.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLojaAtende.Appearance.Options.UseBackColor = True
        Me.lblLojaAtende.Appearance.Options.UseFont = True
        Me.lblLojaAtende.Appearance.Options.UseTextOptions = True
        Me.lblLojaAtende.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLojaAtende.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLojaAtende.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLojaAtende.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblLojaAtende.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLojaAtende.Location = New System.Drawing.Point(2, 22)
        Me.lblLojaAtende.Name = "lblLojaAtende"
        Me.lblLojaAtende.Size = New System.Drawing.Size(235, 28)
        Me.lblLojaAtende.TabIndex = 4
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.lblTipoEntrega)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl23.Location = New System.Drawing.Point(2, 140)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(239, 52)
        Me.GroupControl23.TabIndex = 2
        Me.GroupControl23.Text = "Tipo de Entrega"
        '
        'lblTipoEntrega
        '
        Me.lblTipoEntrega.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoEntrega.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoEntrega.Appearance.Options.UseBackColor = True
        Me.lblTipoEntrega.Appearance.Options.UseFont = True
        Me.lblTipoEntrega.Appearance.Options.UseTextOptions = True
        Me.lblTipoEntrega.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTipoEntrega.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTipoEntrega.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTipoEntrega.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTipoEntrega.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTipoEntrega.Location = New System.Drawing.Point(2, 22)
        Me.lblTipoEntrega.Name = "lblTipoEntrega"
        Me.lblTipoEntrega.Size = New System.Drawing.Size(235, 28)
        Me.lblTipoEntrega.TabIndex = 4
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.lblCanal)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl22.Location = New System.Drawing.Point(2, 88)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(239, 52)
        Me.GroupControl22.TabIndex = 1
        Me.GroupControl22.Text = "Canal de Vendas"
        '
        'lblCanal
        '
        Me.lblCanal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCanal.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCanal.Appearance.Options.UseBackColor = True
        Me.lblCanal.Appearance.Options.UseFont = True
        Me.lblCanal.Appearance.Options.UseTextOptions = True
        Me.lblCanal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCanal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCanal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCanal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCanal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCanal.Location = New System.Drawing.Point(2, 22)
        Me.lblCanal.Name = "lblCanal"
        Me.lblCanal.Size = New System.Drawing.Size(235, 28)
        Me.lblCanal.TabIndex = 4
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl9)
        Me.PanelControl8.Controls.Add(Me.GroupControl8)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(239, 86)
        Me.PanelControl8.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.lblbipadotot)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(120, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(117, 82)
        Me.GroupControl9.TabIndex = 1
        Me.GroupControl9.Text = "Total Coletado"
        '
        'lblbipadotot
        '
        Me.lblbipadotot.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipadotot.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipadotot.Appearance.Options.UseBackColor = True
        Me.lblbipadotot.Appearance.Options.UseFont = True
        Me.lblbipadotot.Appearance.Options.UseTextOptions = True
        Me.lblbipadotot.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipadotot.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipadotot.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipadotot.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblbipadotot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblbipadotot.Location = New System.Drawing.Point(2, 22)
        Me.lblbipadotot.Name = "lblbipadotot"
        Me.lblbipadotot.Size = New System.Drawing.Size(113, 58)
        Me.lblbipadotot.TabIndex = 6
        Me.lblbipadotot.Text = "."
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.lblqtdtot)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(118, 82)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Total de Itens"
        '
        'lblqtdtot
        '
        Me.lblqtdtot.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtdtot.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtdtot.Appearance.Options.UseBackColor = True
        Me.lblqtdtot.Appearance.Options.UseFont = True
        Me.lblqtdtot.Appearance.Options.UseTextOptions = True
        Me.lblqtdtot.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtdtot.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtdtot.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtdtot.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblqtdtot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblqtdtot.Location = New System.Drawing.Point(2, 22)
        Me.lblqtdtot.Name = "lblqtdtot"
        Me.lblqtdtot.Size = New System.Drawing.Size(114, 58)
        Me.lblqtdtot.TabIndex = 4
        Me.lblqtdtot.Text = "."
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XtraScrollableControl1.Appearance.Options.UseBackColor = True
        Me.XtraScrollableControl1.Controls.Add(Me.fra10)
        Me.XtraScrollableControl1.Controls.Add(Me.fra09)
        Me.XtraScrollableControl1.Controls.Add(Me.fra08)
        Me.XtraScrollableControl1.Controls.Add(Me.fra07)
        Me.XtraScrollableControl1.Controls.Add(Me.fra06)
        Me.XtraScrollableControl1.Controls.Add(Me.fra05)
        Me.XtraScrollableControl1.Controls.Add(Me.fra04)
        Me.XtraScrollableControl1.Controls.Add(Me.fra03)
        Me.XtraScrollableControl1.Controls.Add(Me.fra02)
        Me.XtraScrollableControl1.Controls.Add(Me.fra01)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(2, 2)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(850, 650)
        Me.XtraScrollableControl1.TabIndex = 0
        '
        'fra10
        '
        Me.fra10.Controls.Add(Me.PanelControl42)
        Me.fra10.Controls.Add(Me.PanelControl43)
        Me.fra10.Controls.Add(Me.PanelControl44)
        Me.fra10.Controls.Add(Me.PanelControl45)
        Me.fra10.Controls.Add(Me.PictureBox10)
        Me.fra10.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra10.Location = New System.Drawing.Point(0, 2196)
        Me.fra10.Name = "fra10"
        Me.fra10.Size = New System.Drawing.Size(833, 244)
        Me.fra10.TabIndex = 20
        '
        'PanelControl42
        '
        Me.PanelControl42.Controls.Add(Me.GroupControl99)
        Me.PanelControl42.Controls.Add(Me.GroupControl100)
        Me.PanelControl42.Controls.Add(Me.GroupControl101)
        Me.PanelControl42.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl42.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl42.Name = "PanelControl42"
        Me.PanelControl42.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl42.TabIndex = 16
        '
        'GroupControl99
        '
        Me.GroupControl99.Controls.Add(Me.lblCodproprio10)
        Me.GroupControl99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl99.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl99.Name = "GroupControl99"
        Me.GroupControl99.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl99.TabIndex = 5
        Me.GroupControl99.Text = "Código Antigo"
        '
        'lblCodproprio10
        '
        Me.lblCodproprio10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio10.Appearance.Options.UseFont = True
        Me.lblCodproprio10.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodproprio10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio10.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio10.Name = "lblCodproprio10"
        Me.lblCodproprio10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio10.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio10.TabIndex = 6
        Me.lblCodproprio10.Text = "."
        '
        'GroupControl100
        '
        Me.GroupControl100.Controls.Add(Me.lblCodbarras10)
        Me.GroupControl100.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl100.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl100.Name = "GroupControl100"
        Me.GroupControl100.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl100.TabIndex = 4
        Me.GroupControl100.Text = "Código LordaNor"
        '
        'lblCodbarras10
        '
        Me.lblCodbarras10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras10.Appearance.Options.UseFont = True
        Me.lblCodbarras10.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodbarras10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras10.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras10.Name = "lblCodbarras10"
        Me.lblCodbarras10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras10.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras10.TabIndex = 6
        Me.lblCodbarras10.Text = "."
        '
        'GroupControl101
        '
        Me.GroupControl101.Controls.Add(Me.lblEAN10)
        Me.GroupControl101.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl101.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl101.Name = "GroupControl101"
        Me.GroupControl101.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl101.TabIndex = 3
        Me.GroupControl101.Text = "EAN"
        '
        'lblEAN10
        '
        Me.lblEAN10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN10.Appearance.Options.UseFont = True
        Me.lblEAN10.Appearance.Options.UseTextOptions = True
        Me.lblEAN10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEAN10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN10.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN10.Name = "lblEAN10"
        Me.lblEAN10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN10.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN10.TabIndex = 5
        Me.lblEAN10.Text = "."
        '
        'PanelControl43
        '
        Me.PanelControl43.Controls.Add(Me.GroupControl102)
        Me.PanelControl43.Controls.Add(Me.GroupControl103)
        Me.PanelControl43.Controls.Add(Me.GroupControl104)
        Me.PanelControl43.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl43.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl43.Name = "PanelControl43"
        Me.PanelControl43.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl43.TabIndex = 15
        '
        'GroupControl102
        '
        Me.GroupControl102.Controls.Add(Me.lbllordanor10)
        Me.GroupControl102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl102.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl102.Name = "GroupControl102"
        Me.GroupControl102.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl102.TabIndex = 2
        Me.GroupControl102.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor10
        '
        Me.lbllordanor10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor10.Appearance.Options.UseFont = True
        Me.lbllordanor10.Appearance.Options.UseTextOptions = True
        Me.lbllordanor10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbllordanor10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor10.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor10.Name = "lbllordanor10"
        Me.lbllordanor10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor10.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor10.TabIndex = 6
        Me.lbllordanor10.Text = "."
        '
        'GroupControl103
        '
        Me.GroupControl103.Controls.Add(Me.lblpreco10)
        Me.GroupControl103.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl103.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl103.Name = "GroupControl103"
        Me.GroupControl103.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl103.TabIndex = 1
        Me.GroupControl103.Text = "Preço"
        '
        'lblpreco10
        '
        Me.lblpreco10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco10.Appearance.Options.UseFont = True
        Me.lblpreco10.Appearance.Options.UseTextOptions = True
        Me.lblpreco10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblpreco10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblpreco10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblpreco10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblpreco10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpreco10.Location = New System.Drawing.Point(2, 22)
        Me.lblpreco10.Name = "lblpreco10"
        Me.lblpreco10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblpreco10.Size = New System.Drawing.Size(103, 34)
        Me.lblpreco10.TabIndex = 6
        Me.lblpreco10.Text = "."
        '
        'GroupControl104
        '
        Me.GroupControl104.Controls.Add(Me.lblsku10)
        Me.GroupControl104.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl104.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl104.Name = "GroupControl104"
        Me.GroupControl104.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl104.TabIndex = 0
        Me.GroupControl104.Text = "SKU"
        '
        'lblsku10
        '
        Me.lblsku10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsku10.Appearance.Options.UseFont = True
        Me.lblsku10.Appearance.Options.UseTextOptions = True
        Me.lblsku10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblsku10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblsku10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblsku10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblsku10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsku10.Location = New System.Drawing.Point(2, 22)
        Me.lblsku10.Name = "lblsku10"
        Me.lblsku10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblsku10.Size = New System.Drawing.Size(158, 34)
        Me.lblsku10.TabIndex = 5
        Me.lblsku10.Text = "."
        '
        'PanelControl44
        '
        Me.PanelControl44.Controls.Add(Me.GroupControl105)
        Me.PanelControl44.Controls.Add(Me.GroupControl106)
        Me.PanelControl44.Controls.Add(Me.GroupControl107)
        Me.PanelControl44.Controls.Add(Me.GroupControl108)
        Me.PanelControl44.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl44.Location = New System.Drawing.Point(242, 56)
        Me.PanelControl44.Name = "PanelControl44"
        Me.PanelControl44.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl44.TabIndex = 14
        '
        'GroupControl105
        '
        Me.GroupControl105.Controls.Add(Me.lblgenerocategoria10)
        Me.GroupControl105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl105.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl105.Name = "GroupControl105"
        Me.GroupControl105.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl105.TabIndex = 2
        Me.GroupControl105.Text = "Gênero/Categoria"
        '
        'lblgenerocategoria10
        '
        Me.lblgenerocategoria10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgenerocategoria10.Appearance.Options.UseFont = True
        Me.lblgenerocategoria10.Appearance.Options.UseTextOptions = True
        Me.lblgenerocategoria10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblgenerocategoria10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblgenerocategoria10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblgenerocategoria10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblgenerocategoria10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblgenerocategoria10.Location = New System.Drawing.Point(2, 22)
        Me.lblgenerocategoria10.Name = "lblgenerocategoria10"
        Me.lblgenerocategoria10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblgenerocategoria10.Size = New System.Drawing.Size(212, 34)
        Me.lblgenerocategoria10.TabIndex = 6
        Me.lblgenerocategoria10.Text = "."
        '
        'GroupControl106
        '
        Me.GroupControl106.Controls.Add(Me.lblmarca10)
        Me.GroupControl106.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl106.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl106.Name = "GroupControl106"
        Me.GroupControl106.Size = New System.Drawing.Size(100, 58)
        Me.GroupControl106.TabIndex = 2
        Me.GroupControl106.Text = "Marca"
        '
        'lblmarca10
        '
        Me.lblmarca10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmarca10.Appearance.Options.UseFont = True
        Me.lblmarca10.Appearance.Options.UseTextOptions = True
        Me.lblmarca10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblmarca10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblmarca10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblmarca10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblmarca10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblmarca10.Location = New System.Drawing.Point(2, 22)
        Me.lblmarca10.Name = "lblmarca10"
        Me.lblmarca10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblmarca10.Size = New System.Drawing.Size(96, 34)
        Me.lblmarca10.TabIndex = 6
        Me.lblmarca10.Text = "."
        '
        'GroupControl107
        '
        Me.GroupControl107.Controls.Add(Me.lbltamanho10)
        Me.GroupControl107.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl107.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl107.Name = "GroupControl107"
        Me.GroupControl107.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl107.TabIndex = 1
        Me.GroupControl107.Text = "Tamanho"
        '
        'lbltamanho10
        '
        Me.lbltamanho10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltamanho10.Appearance.Options.UseFont = True
        Me.lbltamanho10.Appearance.Options.UseTextOptions = True
        Me.lbltamanho10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbltamanho10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbltamanho10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbltamanho10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbltamanho10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltamanho10.Location = New System.Drawing.Point(2, 22)
        Me.lbltamanho10.Name = "lbltamanho10"
        Me.lbltamanho10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbltamanho10.Size = New System.Drawing.Size(103, 34)
        Me.lbltamanho10.TabIndex = 6
        Me.lbltamanho10.Text = "."
        '
        'GroupControl108
        '
        Me.GroupControl108.Controls.Add(Me.lblcor10)
        Me.GroupControl108.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl108.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl108.Name = "GroupControl108"
        Me.GroupControl108.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl108.TabIndex = 0
        Me.GroupControl108.Text = "Cor"
        '
        'lblcor10
        '
        Me.lblcor10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcor10.Appearance.Options.UseFont = True
        Me.lblcor10.Appearance.Options.UseTextOptions = True
        Me.lblcor10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblcor10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblcor10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblcor10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcor10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblcor10.Location = New System.Drawing.Point(2, 22)
        Me.lblcor10.Name = "lblcor10"
        Me.lblcor10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblcor10.Size = New System.Drawing.Size(158, 34)
        Me.lblcor10.TabIndex = 5
        Me.lblcor10.Text = "."
        '
        'PanelControl45
        '
        Me.PanelControl45.Controls.Add(Me.lbldescricao10)
        Me.PanelControl45.Controls.Add(Me.lblbipado10)
        Me.PanelControl45.Controls.Add(Me.lblqtd10)
        Me.PanelControl45.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl45.Location = New System.Drawing.Point(242, 2)
        Me.PanelControl45.Name = "PanelControl45"
        Me.PanelControl45.Size = New System.Drawing.Size(589, 54)
        Me.PanelControl45.TabIndex = 13
        '
        'lbldescricao10
        '
        Me.lbldescricao10.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescricao10.Appearance.Options.UseFont = True
        Me.lbldescricao10.Appearance.Options.UseTextOptions = True
        Me.lbldescricao10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbldescricao10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbldescricao10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbldescricao10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbldescricao10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldescricao10.Location = New System.Drawing.Point(44, 2)
        Me.lbldescricao10.Name = "lbldescricao10"
        Me.lbldescricao10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbldescricao10.Size = New System.Drawing.Size(501, 50)
        Me.lbldescricao10.TabIndex = 4
        Me.lbldescricao10.Text = "."
        '
        'lblbipado10
        '
        Me.lblbipado10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblbipado10.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbipado10.Appearance.Options.UseBackColor = True
        Me.lblbipado10.Appearance.Options.UseFont = True
        Me.lblbipado10.Appearance.Options.UseTextOptions = True
        Me.lblbipado10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbipado10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblbipado10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbipado10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblbipado10.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblbipado10.Location = New System.Drawing.Point(545, 2)
        Me.lblbipado10.Name = "lblbipado10"
        Me.lblbipado10.Size = New System.Drawing.Size(42, 50)
        Me.lblbipado10.TabIndex = 5
        Me.lblbipado10.Text = "."
        '
        'lblqtd10
        '
        Me.lblqtd10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblqtd10.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqtd10.Appearance.Options.UseBackColor = True
        Me.lblqtd10.Appearance.Options.UseFont = True
        Me.lblqtd10.Appearance.Options.UseTextOptions = True
        Me.lblqtd10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblqtd10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblqtd10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblqtd10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblqtd10.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblqtd10.Location = New System.Drawing.Point(2, 2)
        Me.lblqtd10.Name = "lblqtd10"
        Me.lblqtd10.Size = New System.Drawing.Size(42, 50)
        Me.lblqtd10.TabIndex = 3
        Me.lblqtd10.Text = "10"
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox10.ErrorImage = Nothing
        Me.PictureBox10.InitialImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'fra09
        '
        Me.fra09.Controls.Add(Me.PanelControl38)
        Me.fra09.Controls.Add(Me.PanelControl39)
        Me.fra09.Controls.Add(Me.PanelControl40)
        Me.fra09.Controls.Add(Me.PanelControl41)
        Me.fra09.Controls.Add(Me.PictureBox9)
        Me.fra09.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra09.Location = New System.Drawing.Point(0, 1952)
        Me.fra09.Name = "fra09"
        Me.fra09.Size = New System.Drawing.Size(833, 244)
        Me.fra09.TabIndex = 20
        '
        'PanelControl38
        '
        Me.PanelControl38.Controls.Add(Me.GroupControl89)
        Me.PanelControl38.Controls.Add(Me.GroupControl90)
        Me.PanelControl38.Controls.Add(Me.GroupControl91)
        Me.PanelControl38.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl38.Location = New System.Drawing.Point(242, 180)
        Me.PanelControl38.Name = "PanelControl38"
        Me.PanelControl38.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl38.TabIndex = 16
        '
        'GroupControl89
        '
        Me.GroupControl89.Controls.Add(Me.lblCodproprio09)
        Me.GroupControl89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl89.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl89.Name = "GroupControl89"
        Me.GroupControl89.Size = New System.Drawing.Size(216, 58)
        Me.GroupControl89.TabIndex = 5
        Me.GroupControl89.Text = "Código Antigo"
        '
        'lblCodproprio09
        '
        Me.lblCodproprio09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodproprio09.Appearance.Options.UseFont = True
        Me.lblCodproprio09.Appearance.Options.UseTextOptions = True
        Me.lblCodproprio09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodproprio09.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodproprio09.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodproprio09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodproprio09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodproprio09.Location = New System.Drawing.Point(2, 22)
        Me.lblCodproprio09.Name = "lblCodproprio09"
        Me.lblCodproprio09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodproprio09.Size = New System.Drawing.Size(212, 34)
        Me.lblCodproprio09.TabIndex = 6
        Me.lblCodproprio09.Text = "."
        '
        'GroupControl90
        '
        Me.GroupControl90.Controls.Add(Me.lblCodbarras09)
        Me.GroupControl90.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl90.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl90.Name = "GroupControl90"
        Me.GroupControl90.Size = New System.Drawing.Size(207, 58)
        Me.GroupControl90.TabIndex = 4
        Me.GroupControl90.Text = "Código LordaNor"
        '
        'lblCodbarras09
        '
        Me.lblCodbarras09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodbarras09.Appearance.Options.UseFont = True
        Me.lblCodbarras09.Appearance.Options.UseTextOptions = True
        Me.lblCodbarras09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCodbarras09.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCodbarras09.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCodbarras09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodbarras09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodbarras09.Location = New System.Drawing.Point(2, 22)
        Me.lblCodbarras09.Name = "lblCodbarras09"
        Me.lblCodbarras09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCodbarras09.Size = New System.Drawing.Size(203, 34)
        Me.lblCodbarras09.TabIndex = 6
        Me.lblCodbarras09.Text = "."
        '
        'GroupControl91
        '
        Me.GroupControl91.Controls.Add(Me.lblEAN09)
        Me.GroupControl91.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl91.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl91.Name = "GroupControl91"
        Me.GroupControl91.Size = New System.Drawing.Size(162, 58)
        Me.GroupControl91.TabIndex = 3
        Me.GroupControl91.Text = "EAN"
        '
        'lblEAN09
        '
        Me.lblEAN09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEAN09.Appearance.Options.UseFont = True
        Me.lblEAN09.Appearance.Options.UseTextOptions = True
        Me.lblEAN09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEAN09.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEAN09.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEAN09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEAN09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEAN09.Location = New System.Drawing.Point(2, 22)
        Me.lblEAN09.Name = "lblEAN09"
        Me.lblEAN09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEAN09.Size = New System.Drawing.Size(158, 34)
        Me.lblEAN09.TabIndex = 5
        Me.lblEAN09.Text = "."
        '
        'PanelControl39
        '
        Me.PanelControl39.Controls.Add(Me.GroupControl92)
        Me.PanelControl39.Controls.Add(Me.GroupControl93)
        Me.PanelControl39.Controls.Add(Me.GroupControl94)
        Me.PanelControl39.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl39.Location = New System.Drawing.Point(242, 118)
        Me.PanelControl39.Name = "PanelControl39"
        Me.PanelControl39.Size = New System.Drawing.Size(589, 62)
        Me.PanelControl39.TabIndex = 15
        '
        'GroupControl92
        '
        Me.GroupControl92.Controls.Add(Me.lbllordanor09)
        Me.GroupControl92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl92.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl92.Name = "GroupControl92"
        Me.GroupControl92.Size = New System.Drawing.Size(316, 58)
        Me.GroupControl92.TabIndex = 2
        Me.GroupControl92.Text = "Descrição LordaNor / Cor"
        '
        'lbllordanor09
        '
        Me.lbllordanor09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllordanor09.Appearance.Options.UseFont = True
        Me.lbllordanor09.Appearance.Options.UseTextOptions = True
        Me.lbllordanor09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbllordanor09.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbllordanor09.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbllordanor09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbllordanor09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbllordanor09.Location = New System.Drawing.Point(2, 22)
        Me.lbllordanor09.Name = "lbllordanor09"
        Me.lbllordanor09.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbllordanor09.Size = New System.Drawing.Size(312, 34)
        Me.lbllordanor09.TabIndex = 6
        Me.lbllordanor09.Text = "."
        '
        'GroupControl93
        '
        Me.GroupControl93.Controls.Add(Me.lblpreco09)
        Me.GroupControl93.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl93.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl93.Name = "GroupControl93"
        Me.GroupControl93.Size = New System.Drawing.Size(107, 58)
        Me.GroupControl93.TabIndex = 1
        Me.GroupControl93.Text = "Preço"
        '
        'lblpreco09
        '
        Me.lblpreco09.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreco09.Appearance.Options.UseFont = True
        Me.lblpreco09.Appearance.Options.UseTextOptions = True
        Me.lblpreco09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    End Sub

End Class
