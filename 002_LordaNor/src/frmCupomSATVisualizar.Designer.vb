<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCupomSATVisualizar
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GroupBoxButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCupomSATVisualizar))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValor = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEmissao = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblChaveAcesso = New DevExpress.XtraEditors.LabelControl()
        Me.fraSAT = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblExtrato = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraNFCe = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNFCe = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNFCeSerie = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNFCeEmissor = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.fraSAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSAT.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraNFCe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNFCe.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(480, 69)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblValor)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(242, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(236, 65)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Valor Total"
        '
        'lblValor
        '
        Me.lblValor.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValor.Appearance.Options.UseFont = True
        Me.lblValor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValor.Location = New System.Drawing.Point(2, 22)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblValor.Size = New System.Drawing.Size(232, 41)
        Me.lblValor.TabIndex = 1
        Me.lblValor.Text = "lblValor"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblEmissao)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 65)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Data da Emissão"
        '
        'lblEmissao
        '
        Me.lblEmissao.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmissao.Appearance.Options.UseFont = True
        Me.lblEmissao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEmissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmissao.Location = New System.Drawing.Point(2, 22)
        Me.lblEmissao.Name = "lblEmissao"
        Me.lblEmissao.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblEmissao.Size = New System.Drawing.Size(236, 41)
        Me.lblEmissao.TabIndex = 1
        Me.lblEmissao.Text = "lblEmissao"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblChaveAcesso)
        Me.GroupControl3.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Copiar", True, GroupBoxButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl3.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 207)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(480, 65)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Chave de Acesso"
        '
        'lblChaveAcesso
        '
        Me.lblChaveAcesso.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChaveAcesso.Appearance.Options.UseFont = True
        Me.lblChaveAcesso.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblChaveAcesso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChaveAcesso.Location = New System.Drawing.Point(2, 22)
        Me.lblChaveAcesso.Name = "lblChaveAcesso"
        Me.lblChaveAcesso.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblChaveAcesso.Size = New System.Drawing.Size(476, 41)
        Me.lblChaveAcesso.TabIndex = 0
        Me.lblChaveAcesso.Text = "lblChaveAcesso"
        '
        'fraSAT
        '
        Me.fraSAT.Controls.Add(Me.GroupControl4)
        Me.fraSAT.Controls.Add(Me.GroupControl5)
        Me.fraSAT.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraSAT.Location = New System.Drawing.Point(0, 69)
        Me.fraSAT.Name = "fraSAT"
        Me.fraSAT.Size = New System.Drawing.Size(480, 69)
        Me.fraSAT.TabIndex = 2
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.lblExtrato)
        Me.GroupControl4.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Copiar", True, GroupBoxButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl4.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(242, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(236, 65)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Nº do Extrato"
        '
        'lblExtrato
        '
        Me.lblExtrato.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtrato.Appearance.Options.UseFont = True
        Me.lblExtrato.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblExtrato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtrato.Location = New System.Drawing.Point(2, 22)
        Me.lblExtrato.Name = "lblExtrato"
        Me.lblExtrato.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblExtrato.Size = New System.Drawing.Size(232, 41)
        Me.lblExtrato.TabIndex = 1
        Me.lblExtrato.Text = "lblExtrato"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.lblSerie)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(240, 65)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Nº Série SAT"
        '
        'lblSerie
        '
        Me.lblSerie.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Appearance.Options.UseFont = True
        Me.lblSerie.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSerie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSerie.Location = New System.Drawing.Point(2, 22)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblSerie.Size = New System.Drawing.Size(236, 41)
        Me.lblSerie.TabIndex = 1
        Me.lblSerie.Text = "lblSerie"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton6)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 273)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(480, 71)
        Me.PanelControl3.TabIndex = 3
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(388, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(90, 67)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Sair"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(90, 67)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Visualizar XML"
        '
        'fraNFCe
        '
        Me.fraNFCe.Controls.Add(Me.GroupControl8)
        Me.fraNFCe.Controls.Add(Me.GroupControl6)
        Me.fraNFCe.Controls.Add(Me.GroupControl7)
        Me.fraNFCe.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNFCe.Location = New System.Drawing.Point(0, 138)
        Me.fraNFCe.Name = "fraNFCe"
        Me.fraNFCe.Size = New System.Drawing.Size(480, 69)
        Me.fraNFCe.TabIndex = 4
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.lblNFCe)
        Me.GroupControl6.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(92, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(150, 65)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Nº da NFC-e"
        '
        'lblNFCe
        '
        Me.lblNFCe.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNFCe.Appearance.Options.UseFont = True
        Me.lblNFCe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNFCe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNFCe.Location = New System.Drawing.Point(2, 22)
        Me.lblNFCe.Name = "lblNFCe"
        Me.lblNFCe.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNFCe.Size = New System.Drawing.Size(146, 41)
        Me.lblNFCe.TabIndex = 1
        Me.lblNFCe.Text = "lblNFCe"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.lblNFCeSerie)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(90, 65)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Nº Série"
        '
        'lblNFCeSerie
        '
        Me.lblNFCeSerie.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNFCeSerie.Appearance.Options.UseFont = True
        Me.lblNFCeSerie.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNFCeSerie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNFCeSerie.Location = New System.Drawing.Point(2, 22)
        Me.lblNFCeSerie.Name = "lblNFCeSerie"
        Me.lblNFCeSerie.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNFCeSerie.Size = New System.Drawing.Size(86, 41)
        Me.lblNFCeSerie.TabIndex = 1
        Me.lblNFCeSerie.Text = "lblNFCeSerie"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.lblNFCeEmissor)
        Me.GroupControl8.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(242, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(236, 65)
        Me.GroupControl8.TabIndex = 2
        Me.GroupControl8.Text = "CNPJ Emissor"
        '
        'lblNFCeEmissor
        '
        Me.lblNFCeEmissor.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNFCeEmissor.Appearance.Options.UseFont = True
        Me.lblNFCeEmissor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNFCeEmissor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNFCeEmissor.Location = New System.Drawing.Point(2, 22)
        Me.lblNFCeEmissor.Name = "lblNFCeEmissor"
        Me.lblNFCeEmissor.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNFCeEmissor.Size = New System.Drawing.Size(232, 41)
        Me.lblNFCeEmissor.TabIndex = 1
        Me.lblNFCeEmissor.Text = "lblNFCeEmissor"
        '
        'frmCupomSATVisualizar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 344)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.fraNFCe)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.fraSAT)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCupomSATVisualizar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dados do Cupom Fiscal SAT"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.fraSAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSAT.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraNFCe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNFCe.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblValor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmissao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblChaveAcesso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraSAT As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblExtrato As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraNFCe As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNFCeEmissor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNFCe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNFCeSerie As DevExpress.XtraEditors.LabelControl
End Class
