<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_NumeroNota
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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmNFE_NumeroNota))
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        GridControl1 = New DevExpress.XtraGrid.GridControl()
        NfecopiaritensBindingSource = New BindingSource(components)
        DsNFE = New dsNFE()
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        coldtvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        coltipo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        colusuario_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        CType(GroupControl14, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl14.SuspendLayout()
        CType(GridControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NfecopiaritensBindingSource, ComponentModel.ISupportInitialize).BeginInit()
        CType(DsNFE, ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add([cmdCancela])
        PanelControl2.Controls.Add([cmdConfirma])
        PanelControl2.Dock = DockStyle.Bottom
        PanelControl2.Location = New Point(0, 192)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(624, 69)
        PanelControl2.TabIndex = 1
        ' 
        ' cmdCancela
        ' 
        [cmdCancela].Dock = DockStyle.Right
        [cmdCancela].ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.AboveText
        [cmdCancela].ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        [cmdCancela].Location = New Point(557, 2)
        [cmdCancela].Name = "cmdCancela"
        [cmdCancela].Size = New Size(65, 65)
        [cmdCancela].TabIndex = 1
        [cmdCancela].Text = "Cancela"
        ' 
        ' cmdConfirma
        ' 
        [cmdConfirma].Dock = DockStyle.Left
        [cmdConfirma].ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.AboveText
        [cmdConfirma].ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        [cmdConfirma].Location = New Point(2, 2)
        [cmdConfirma].Name = "cmdConfirma"
        [cmdConfirma].Size = New Size(65, 65)
        [cmdConfirma].TabIndex = 0
        [cmdConfirma].Text = "Confirma"
        ' 
        ' GroupControl14
        ' 
        GroupControl14.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl14.AppearanceCaption.ForeColor = Color.Navy
        GroupControl14.AppearanceCaption.Options.UseFont = True
        GroupControl14.AppearanceCaption.Options.UseForeColor = True
        GroupControl14.Controls.Add(GridControl1)
        GroupControl14.Dock = DockStyle.Fill
        GroupControl14.Location = New Point(0, 0)
        GroupControl14.Name = "GroupControl14"
        GroupControl14.Size = New Size(624, 192)
        GroupControl14.TabIndex = 0
        GroupControl14.Text = "Nota para Cópia"
        ' 
        ' GridControl1
        ' 
        GridControl1.DataSource = NfecopiaritensBindingSource
        GridControl1.Dock = DockStyle.Fill
        GridControl1.Location = New Point(2, 22)
        GridControl1.MainView = GridView1
        GridControl1.Name = "GridControl1"
        GridControl1.Size = New Size(620, 168)
        GridControl1.TabIndex = 31
        GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
        ' 
        ' NfecopiaritensBindingSource
        ' 
        NfecopiaritensBindingSource.DataMember = "nfe_copiaritens"
        NfecopiaritensBindingSource.DataSource = DsNFE
        ' 
        ' DsNFE
        ' 
        DsNFE.DataSetName = "dsNFE"
        DsNFE.SchemaSerializationMode = Data.SchemaSerializationMode.IncludeSchema
        ' 
        ' GridView1
        ' 
        GridView1.Appearance.FooterPanel.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GridView1.Appearance.FooterPanel.Options.UseFont = True
        GridView1.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        GridView1.Appearance.GroupRow.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GridView1.Appearance.GroupRow.ForeColor = Color.Navy
        GridView1.Appearance.GroupRow.Options.UseBackColor = True
        GridView1.Appearance.GroupRow.Options.UseFont = True
        GridView1.Appearance.GroupRow.Options.UseForeColor = True
        GridView1.AppearancePrint.FooterPanel.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GridView1.ColumnPanelRowHeight = 40
        GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {coldtvenda, coltipo_descricao, colusuario_descricao})
        GridView1.GridControl = GridControl1
        GridView1.GroupRowHeight = 28
        GridView1.Name = "GridView1"
        GridView1.OptionsSelection.MultiSelect = True
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.RowHeight = 28
        ' 
        ' coldtvenda
        ' 
        coldtvenda.AppearanceCell.Options.UseTextOptions = True
        coldtvenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        coldtvenda.AppearanceHeader.Options.UseTextOptions = True
        coldtvenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        coldtvenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        coldtvenda.Caption = "Data de Emissão"
        coldtvenda.DisplayFormat.FormatString = "d"
        coldtvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        coldtvenda.FieldName = "dtemissao"
        coldtvenda.Name = "coldtvenda"
        coldtvenda.OptionsColumn.AllowEdit = False
        coldtvenda.OptionsColumn.AllowFocus = False
        coldtvenda.Visible = True
        coldtvenda.VisibleIndex = 0
        coldtvenda.Width = 85
        ' 
        ' coltipo_descricao
        ' 
        coltipo_descricao.AppearanceHeader.Options.UseTextOptions = True
        coltipo_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        coltipo_descricao.Caption = "Emissor"
        coltipo_descricao.FieldName = "fantasia"
        coltipo_descricao.Name = "coltipo_descricao"
        coltipo_descricao.OptionsColumn.AllowEdit = False
        coltipo_descricao.OptionsColumn.AllowFocus = False
        coltipo_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        coltipo_descricao.Visible = True
        coltipo_descricao.VisibleIndex = 1
        coltipo_descricao.Width = 90
        ' 
        ' colusuario_descricao
        ' 
        colusuario_descricao.AppearanceHeader.Options.UseTextOptions = True
        colusuario_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colusuario_descricao.Caption = "Natureza da Operação"
        colusuario_descricao.FieldName = "natop"
        colusuario_descricao.Name = "colusuario_descricao"
        colusuario_descricao.OptionsColumn.AllowEdit = False
        colusuario_descricao.OptionsColumn.AllowFocus = False
        colusuario_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        colusuario_descricao.Visible = True
        colusuario_descricao.VisibleIndex = 2
        colusuario_descricao.Width = 429
        ' 
        ' frmNFE_NumeroNota
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(624, 261)
        Controls.Add(GroupControl14)
        Controls.Add(PanelControl2)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmNFE_NumeroNota"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Itens da Nota"
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(GroupControl14, ComponentModel.ISupportInitialize).EndInit()
        GroupControl14.ResumeLayout(False)
        CType(GridControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(NfecopiaritensBindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(DsNFE, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NfecopiaritensBindingSource As BindingSource
    Friend WithEvents DsNFE As dsNFE
End Class
