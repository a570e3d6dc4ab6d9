<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscolherCaixa
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscolherCaixa))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CaixadiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixa = New LordaNor.dsCaixa()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colestacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtabre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrabre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navBar1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaixadiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CaixadiaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(126, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(637, 611)
        Me.GridControl1.TabIndex = 25
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'CaixadiaBindingSource
        '
        Me.CaixadiaBindingSource.DataMember = "caixa_dia"
        Me.CaixadiaBindingSource.DataSource = Me.DsCaixa
        '
        'DsCaixa
        '
        Me.DsCaixa.DataSetName = "dsCaixa"
        Me.DsCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colestacao, Me.coldtabre, Me.colhrabre, Me.coldtfecha, Me.colhrfecha})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 27
        '
        'colestacao
        '
        Me.colestacao.AppearanceCell.Options.UseTextOptions = True
        Me.colestacao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colestacao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestacao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestacao.AppearanceHeader.Options.UseTextOptions = True
        Me.colestacao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colestacao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestacao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestacao.Caption = "Estação"
        Me.colestacao.FieldName = "estacao"
        Me.colestacao.Name = "colestacao"
        Me.colestacao.OptionsColumn.AllowEdit = False
        Me.colestacao.OptionsColumn.AllowFocus = False
        Me.colestacao.Visible = True
        Me.colestacao.VisibleIndex = 0
        '
        'coldtabre
        '
        Me.coldtabre.AppearanceCell.Options.UseTextOptions = True
        Me.coldtabre.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.coldtabre.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtabre.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtabre.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtabre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.coldtabre.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtabre.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtabre.Caption = "Data de Abertura"
        Me.coldtabre.DisplayFormat.FormatString = "d"
        Me.coldtabre.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtabre.FieldName = "dtabre"
        Me.coldtabre.Name = "coldtabre"
        Me.coldtabre.OptionsColumn.AllowEdit = False
        Me.coldtabre.OptionsColumn.AllowFocus = False
        Me.coldtabre.Visible = True
        Me.coldtabre.VisibleIndex = 1
        '
        'colhrabre
        '
        Me.colhrabre.AppearanceCell.Options.UseTextOptions = True
        Me.colhrabre.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colhrabre.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrabre.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrabre.AppearanceHeader.Options.UseTextOptions = True
        Me.colhrabre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colhrabre.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrabre.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrabre.Caption = "Hora de Abertura"
        Me.colhrabre.FieldName = "hrabre"
        Me.colhrabre.Name = "colhrabre"
        Me.colhrabre.OptionsColumn.AllowEdit = False
        Me.colhrabre.OptionsColumn.AllowFocus = False
        Me.colhrabre.Visible = True
        Me.colhrabre.VisibleIndex = 2
        '
        'coldtfecha
        '
        Me.coldtfecha.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfecha.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.coldtfecha.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfecha.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfecha.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfecha.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.coldtfecha.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfecha.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfecha.Caption = "Data de Fechamento"
        Me.coldtfecha.FieldName = "dtfecha"
        Me.coldtfecha.Name = "coldtfecha"
        Me.coldtfecha.OptionsColumn.AllowEdit = False
        Me.coldtfecha.OptionsColumn.AllowFocus = False
        Me.coldtfecha.Visible = True
        Me.coldtfecha.VisibleIndex = 3
        '
        'colhrfecha
        '
        Me.colhrfecha.AppearanceCell.Options.UseTextOptions = True
        Me.colhrfecha.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colhrfecha.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrfecha.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrfecha.AppearanceHeader.Options.UseTextOptions = True
        Me.colhrfecha.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colhrfecha.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrfecha.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrfecha.Caption = "Hora de Fechamento"
        Me.colhrfecha.DisplayFormat.FormatString = "d"
        Me.colhrfecha.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colhrfecha.FieldName = "hrfecha"
        Me.colhrfecha.Name = "colhrfecha"
        Me.colhrfecha.OptionsColumn.AllowEdit = False
        Me.colhrfecha.OptionsColumn.AllowFocus = False
        Me.colhrfecha.Visible = True
        Me.colhrfecha.VisibleIndex = 4
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navBar1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navBar1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSelecionar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 126
        Me.NavBarControl1.Size = New System.Drawing.Size(126, 611)
        Me.NavBarControl1.TabIndex = 26
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navBar1
        '
        Me.navBar1.Caption = "Home"
        Me.navBar1.Expanded = True
        Me.navBar1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navBar1.Name = "navBar1"
        '
        'navSelecionar
        '
        Me.navSelecionar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSelecionar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navSelecionar.Appearance.Options.UseFont = True
        Me.navSelecionar.Appearance.Options.UseForeColor = True
        Me.navSelecionar.Appearance.Options.UseTextOptions = True
        Me.navSelecionar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSelecionar.Caption = "Selecionar Caixa"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmEscolherCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 611)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmEscolherCaixa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Escolher Caixa"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaixadiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navBar1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents CaixadiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCaixa As LordaNor.dsCaixa
    Friend WithEvents colestacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtabre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrabre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrfecha As DevExpress.XtraGrid.Columns.GridColumn
End Class
