<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_ImportarColunas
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_ImportarColunas))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPedidosdeCompra = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navCodigo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDescricao = New DevExpress.XtraNavBar.NavBarItem()
        Me.navNCM = New DevExpress.XtraNavBar.NavBarItem()
        Me.navQuantidade = New DevExpress.XtraNavBar.NavBarItem()
        Me.navPreco = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPedidosdeCompra
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPedidosdeCompra})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navCodigo, Me.navSair, Me.navDescricao, Me.navNCM, Me.navQuantidade, Me.navPreco})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 611)
        Me.NavBarControl1.TabIndex = 5
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPedidosdeCompra
        '
        Me.navPedidosdeCompra.Appearance.Options.UseTextOptions = True
        Me.navPedidosdeCompra.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPedidosdeCompra.Caption = "Home"
        Me.navPedidosdeCompra.Expanded = True
        Me.navPedidosdeCompra.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navCodigo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDescricao), New DevExpress.XtraNavBar.NavBarItemLink(Me.navNCM), New DevExpress.XtraNavBar.NavBarItemLink(Me.navQuantidade), New DevExpress.XtraNavBar.NavBarItemLink(Me.navPreco), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPedidosdeCompra.Name = "navPedidosdeCompra"
        '
        'navCodigo
        '
        Me.navCodigo.Appearance.Options.UseTextOptions = True
        Me.navCodigo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCodigo.Caption = "Código"
        Me.navCodigo.ImageOptions.SvgImage = CType(resources.GetObject("navCodigo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCodigo.Name = "navCodigo"
        Me.navCodigo.Tag = "450240010"
        '
        'navDescricao
        '
        Me.navDescricao.Appearance.Options.UseTextOptions = True
        Me.navDescricao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDescricao.Caption = "Descrição"
        Me.navDescricao.ImageOptions.SvgImage = CType(resources.GetObject("navDescricao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDescricao.Name = "navDescricao"
        Me.navDescricao.Tag = "450240020"
        '
        'navNCM
        '
        Me.navNCM.Appearance.Options.UseTextOptions = True
        Me.navNCM.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navNCM.Caption = "NCM"
        Me.navNCM.ImageOptions.SvgImage = CType(resources.GetObject("navNCM.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navNCM.Name = "navNCM"
        Me.navNCM.Tag = "450240080"
        '
        'navQuantidade
        '
        Me.navQuantidade.Appearance.Options.UseTextOptions = True
        Me.navQuantidade.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navQuantidade.Caption = "Quantidade"
        Me.navQuantidade.ImageOptions.SvgImage = CType(resources.GetObject("navQuantidade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navQuantidade.Name = "navQuantidade"
        Me.navQuantidade.Tag = "450240060"
        '
        'navPreco
        '
        Me.navPreco.Appearance.Options.UseTextOptions = True
        Me.navPreco.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPreco.Caption = "Preço"
        Me.navPreco.ImageOptions.SvgImage = CType(resources.GetObject("navPreco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navPreco.Name = "navPreco"
        Me.navPreco.Tag = "450240040"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(121, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(463, 611)
        Me.TextBox1.TabIndex = 36
        '
        'frmNFE_ImportarColunas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 611)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmNFE_ImportarColunas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Importar Colunas"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPedidosdeCompra As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navCodigo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDescricao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navNCM As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navQuantidade As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navPreco As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents TextBox1 As TextBox
End Class
