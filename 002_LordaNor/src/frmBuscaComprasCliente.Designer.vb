<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaComprasCliente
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
        Me.navVenda = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAtualizar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.lbldtInicio = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.lbldtFinal = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldtvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvendatipo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navVenda, Me.navAtualizar, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 460)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navVenda), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtualizar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navVenda
        '
        Me.navVenda.Caption = "Ver Venda"
        Me.navVenda.Name = "navVenda"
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
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(12, 12)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(724, 20)
        Me.lblCliente.TabIndex = 1
        Me.lblCliente.Text = ""
        '
        'lbldtInicio
        '
        Me.lbldtInicio.Location = New System.Drawing.Point(12, 45)
        Me.lbldtInicio.Name = "lbldtInicio"
        Me.lbldtInicio.Text = "De"
        '
        'dtInicio
        '
        Me.dtInicio.Location = New System.Drawing.Point(150, 42)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Size = New System.Drawing.Size(140, 22)
        Me.dtInicio.TabIndex = 2
        '
        'lbldtFinal
        '
        Me.lbldtFinal.Location = New System.Drawing.Point(12, 77)
        Me.lbldtFinal.Name = "lbldtFinal"
        Me.lbldtFinal.Text = "Até"
        '
        'dtFinal
        '
        Me.dtFinal.Location = New System.Drawing.Point(150, 74)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(140, 22)
        Me.dtFinal.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(760, 110)
        Me.PanelControl1.TabIndex = 2
        '
        'coldtvenda
        '
        Me.coldtvenda.Caption = "Data"
        Me.coldtvenda.FieldName = "dtvenda"
        Me.coldtvenda.Name = "coldtvenda"
        Me.coldtvenda.Visible = True
        Me.coldtvenda.VisibleIndex = 0
        Me.coldtvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvenda.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.coldtvenda.OptionsColumn.AllowEdit = False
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
        'colestacao
        '
        Me.colestacao.Caption = "Estação"
        Me.colestacao.FieldName = "estacao"
        Me.colestacao.Name = "colestacao"
        Me.colestacao.Visible = True
        Me.colestacao.VisibleIndex = 2
        Me.colestacao.OptionsColumn.AllowEdit = False
        '
        'colpedido
        '
        Me.colpedido.Caption = "Pedido"
        Me.colpedido.FieldName = "pedido"
        Me.colpedido.Name = "colpedido"
        Me.colpedido.Visible = True
        Me.colpedido.VisibleIndex = 3
        Me.colpedido.OptionsColumn.AllowEdit = False
        '
        'colvendatipo_descricao
        '
        Me.colvendatipo_descricao.Caption = "Operação"
        Me.colvendatipo_descricao.FieldName = "vendatipo_descricao"
        Me.colvendatipo_descricao.Name = "colvendatipo_descricao"
        Me.colvendatipo_descricao.Visible = True
        Me.colvendatipo_descricao.VisibleIndex = 4
        Me.colvendatipo_descricao.OptionsColumn.AllowEdit = False
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Valor"
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 5
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtvenda, Me.colfantasia, Me.colestacao, Me.colpedido, Me.colvendatipo_descricao, Me.colvlliquido})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.PanelControl1.Controls.Add(Me.lblCliente)
        Me.PanelControl1.Controls.Add(Me.lbldtInicio)
        Me.PanelControl1.Controls.Add(Me.dtInicio)
        Me.PanelControl1.Controls.Add(Me.lbldtFinal)
        Me.PanelControl1.Controls.Add(Me.dtFinal)
        '
        'frmBuscaComprasCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 460)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmBuscaComprasCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compras do Cliente"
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
    Friend WithEvents navVenda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAtualizar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbldtInicio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lbldtFinal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvendatipo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
End Class
