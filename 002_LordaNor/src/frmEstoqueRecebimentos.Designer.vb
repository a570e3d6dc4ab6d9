<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEstoqueRecebimentos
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEstoqueRecebimentos))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RecebeestqoueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstoque = New LordaNor.dsEstoque()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimirA4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecebeestqoueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstoque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RecebeestqoueBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(102, 58)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(450, 567)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'RecebeestqoueBindingSource
        '
        Me.RecebeestqoueBindingSource.DataMember = "recebe_estqoue"
        Me.RecebeestqoueBindingSource.DataSource = Me.DsEstoque
        '
        'DsEstoque
        '
        Me.DsEstoque.DataSetName = "dsEstoque"
        Me.DsEstoque.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcor_aux, Me.colfantasia, Me.coldata})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 30
        Me.GridView1.Name = "GridView1"
        Me.GridView1.RowHeight = 25
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcor_aux, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcor_aux
        '
        Me.colcor_aux.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceCell.Options.UseFont = True
        Me.colcor_aux.AppearanceCell.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor_aux.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceHeader.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor_aux.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.OptionsColumn.AllowFocus = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 0
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceCell.Options.UseTextOptions = True
        Me.colfantasia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfantasia.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.Width = 196
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceCell.Options.UseFont = True
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceHeader.Options.UseFont = True
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.Caption = "Último Recebimento"
        Me.coldata.DisplayFormat.FormatString = "d"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 187
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimirA4, Me.navSair})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 102
        Me.NavBarControl1.Size = New System.Drawing.Size(102, 625)
        Me.NavBarControl1.TabIndex = 31
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup2.Caption = "Home"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirA4), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navImprimirA4
        '
        Me.navImprimirA4.Appearance.Options.UseTextOptions = True
        Me.navImprimirA4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirA4.Caption = "Imprimir"
        Me.navImprimirA4.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirA4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirA4.Name = "navImprimirA4"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(102, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(450, 58)
        Me.GroupControl1.TabIndex = 32
        Me.GroupControl1.Text = "Marca/Referência"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(446, 34)
        Me.LabelControl1.TabIndex = 0
        '
        'frmEstoqueRecebimentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 625)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmEstoqueRecebimentos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Últimos Recebimentos"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecebeestqoueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstoque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RecebeestqoueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEstoque As LordaNor.dsEstoque
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimirA4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
