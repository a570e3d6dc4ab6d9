<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatusRecebe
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
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnumeronf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdrecebida = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 420)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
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
        'colfantasia
        '
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.OptionsColumn.AllowEdit = False
        '
        'coldata
        '
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.coldata.OptionsColumn.AllowEdit = False
        '
        'colnumeronf
        '
        Me.colnumeronf.Caption = "Nota"
        Me.colnumeronf.FieldName = "numeronf"
        Me.colnumeronf.Name = "colnumeronf"
        Me.colnumeronf.Visible = True
        Me.colnumeronf.VisibleIndex = 2
        Me.colnumeronf.OptionsColumn.AllowEdit = False
        '
        'colqtdrecebida
        '
        Me.colqtdrecebida.Caption = "Peças"
        Me.colqtdrecebida.FieldName = "qtdrecebida"
        Me.colqtdrecebida.Name = "colqtdrecebida"
        Me.colqtdrecebida.Visible = True
        Me.colqtdrecebida.VisibleIndex = 3
        Me.colqtdrecebida.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(640, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.coldata, Me.colnumeronf, Me.colqtdrecebida})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'frmStatusRecebe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 420)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmStatusRecebe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Status de Recebimento do Pedido"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumeronf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdrecebida As DevExpress.XtraGrid.Columns.GridColumn
End Class
