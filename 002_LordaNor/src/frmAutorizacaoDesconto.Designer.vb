<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutorizacaoDesconto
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
        Me.navItens = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAtualizar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsolicitacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvloriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvldesconto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaprovacao = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navItens, Me.navAtualizar, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 440)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navItens), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtualizar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navItens
        '
        Me.navItens.Caption = "Itens do Pedido"
        Me.navItens.Name = "navItens"
        '
        'navAtualizar
        '
        Me.navAtualizar.Caption = "Atualizar"
        Me.navAtualizar.Name = "navAtualizar"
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
        'coldata
        '
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        Me.coldata.OptionsColumn.AllowEdit = False
        '
        'colfantasia
        '
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 1
        Me.colfantasia.OptionsColumn.AllowEdit = False
        '
        'colsolicitacao
        '
        Me.colsolicitacao.Caption = "Solicitação"
        Me.colsolicitacao.FieldName = "solicitacao"
        Me.colsolicitacao.Name = "colsolicitacao"
        Me.colsolicitacao.Visible = True
        Me.colsolicitacao.VisibleIndex = 2
        Me.colsolicitacao.OptionsColumn.AllowEdit = False
        '
        'colvloriginal
        '
        Me.colvloriginal.Caption = "Original"
        Me.colvloriginal.FieldName = "vloriginal"
        Me.colvloriginal.Name = "colvloriginal"
        Me.colvloriginal.Visible = True
        Me.colvloriginal.VisibleIndex = 3
        Me.colvloriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvloriginal.DisplayFormat.FormatString = "n2"
        Me.colvloriginal.OptionsColumn.AllowEdit = False
        '
        'colvldesconto
        '
        Me.colvldesconto.Caption = "Desconto"
        Me.colvldesconto.FieldName = "vldesconto"
        Me.colvldesconto.Name = "colvldesconto"
        Me.colvldesconto.Visible = True
        Me.colvldesconto.VisibleIndex = 4
        Me.colvldesconto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvldesconto.DisplayFormat.FormatString = "n2"
        Me.colvldesconto.OptionsColumn.AllowEdit = False
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Líquido"
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 5
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        '
        'colaprovacao
        '
        Me.colaprovacao.Caption = "Aprovação"
        Me.colaprovacao.FieldName = "aprovacao"
        Me.colaprovacao.Name = "colaprovacao"
        Me.colaprovacao.Visible = True
        Me.colaprovacao.VisibleIndex = 6
        Me.colaprovacao.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.colfantasia, Me.colsolicitacao, Me.colvloriginal, Me.colvldesconto, Me.colvlliquido, Me.colaprovacao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'frmAutorizacaoDesconto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 440)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmAutorizacaoDesconto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autorização de Desconto"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navItens As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAtualizar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsolicitacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvloriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvldesconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaprovacao As DevExpress.XtraGrid.Columns.GridColumn
End Class
