<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissoes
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navAtualizar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDetalhe = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbldtInicio = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.lbldtFinal = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_comissao = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navAtualizar, Me.navDetalhe, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 480)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtualizar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDetalhe), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navAtualizar
        '
        Me.navAtualizar.Caption = "Atualizar"
        Me.navAtualizar.Name = "navAtualizar"
        '
        'navDetalhe
        '
        Me.navDetalhe.Caption = "Vendas do Vendedor"
        Me.navDetalhe.Name = "navDetalhe"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'lbldtInicio
        '
        Me.lbldtInicio.Location = New System.Drawing.Point(12, 15)
        Me.lbldtInicio.Name = "lbldtInicio"
        Me.lbldtInicio.Text = "De"
        '
        'dtInicio
        '
        Me.dtInicio.Location = New System.Drawing.Point(150, 12)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Size = New System.Drawing.Size(140, 22)
        Me.dtInicio.TabIndex = 1
        '
        'lbldtFinal
        '
        Me.lbldtFinal.Location = New System.Drawing.Point(12, 47)
        Me.lbldtFinal.Name = "lbldtFinal"
        Me.lbldtFinal.Text = "Até"
        '
        'dtFinal
        '
        Me.dtFinal.Location = New System.Drawing.Point(150, 44)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(140, 22)
        Me.dtFinal.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(680, 80)
        Me.PanelControl1.TabIndex = 2
        '
        'colfantasia
        '
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.OptionsColumn.AllowEdit = False
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Vendedor"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.OptionsColumn.AllowEdit = False
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Vendas"
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 2
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        '
        'coltotal_comissao
        '
        Me.coltotal_comissao.Caption = "Comissão"
        Me.coltotal_comissao.FieldName = "total_comissao"
        Me.coltotal_comissao.Name = "coltotal_comissao"
        Me.coltotal_comissao.Visible = True
        Me.coltotal_comissao.VisibleIndex = 3
        Me.coltotal_comissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_comissao.DisplayFormat.FormatString = "n2"
        Me.coltotal_comissao.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(680, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.coldescricao, Me.colvlliquido, Me.coltotal_comissao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.PanelControl1.Controls.Add(Me.lbldtInicio)
        Me.PanelControl1.Controls.Add(Me.dtInicio)
        Me.PanelControl1.Controls.Add(Me.lbldtFinal)
        Me.PanelControl1.Controls.Add(Me.dtFinal)
        '
        'frmComissoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 480)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmComissoes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comissões"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navAtualizar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDetalhe As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbldtInicio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lbldtFinal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_comissao As DevExpress.XtraGrid.Columns.GridColumn
End Class
