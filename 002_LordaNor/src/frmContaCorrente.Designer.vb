<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContaCorrente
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
        Me.CpcontacorrenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navLancar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navTransferir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbllookConta = New DevExpress.XtraEditors.LabelControl()
        Me.lookConta = New DevExpress.XtraEditors.LookUpEdit()
        Me.lbltxtDescricao = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.lbloptTipoDC = New DevExpress.XtraEditors.LabelControl()
        Me.optTipoDC = New DevExpress.XtraEditors.RadioGroup()
        Me.lblcalValor = New DevExpress.XtraEditors.LabelControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalord = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTipoDC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navLancar, Me.navTransferir, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 480)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navLancar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navTransferir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navLancar
        '
        Me.navLancar.Caption = "Lançar"
        Me.navLancar.Name = "navLancar"
        '
        'navTransferir
        '
        Me.navTransferir.Caption = "Transferência"
        Me.navTransferir.Name = "navTransferir"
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
        'lbllookConta
        '
        Me.lbllookConta.Location = New System.Drawing.Point(12, 15)
        Me.lbllookConta.Name = "lbllookConta"
        Me.lbllookConta.Text = "Conta"
        '
        'lookConta
        '
        Me.lookConta.Location = New System.Drawing.Point(150, 12)
        Me.lookConta.Name = "lookConta"
        Me.lookConta.Size = New System.Drawing.Size(300, 22)
        Me.lookConta.TabIndex = 1
        Me.lookConta.Properties.DataSource = Me.CpcontacorrenteBindingSource
        Me.lookConta.Properties.DisplayMember = "descricao"
        Me.lookConta.Properties.ValueMember = "codigo"
        Me.lookConta.Properties.NullText = ""
        Me.lookConta.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição")})
        '
        'lbltxtDescricao
        '
        Me.lbltxtDescricao.Location = New System.Drawing.Point(12, 47)
        Me.lbltxtDescricao.Name = "lbltxtDescricao"
        Me.lbltxtDescricao.Text = "Descrição do Lançamento"
        '
        'txtDescricao
        '
        Me.txtDescricao.Location = New System.Drawing.Point(150, 44)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(546, 22)
        Me.txtDescricao.TabIndex = 2
        '
        'lbloptTipoDC
        '
        Me.lbloptTipoDC.Location = New System.Drawing.Point(12, 79)
        Me.lbloptTipoDC.Name = "lbloptTipoDC"
        Me.lbloptTipoDC.Text = "Tipo"
        '
        'optTipoDC
        '
        Me.optTipoDC.Location = New System.Drawing.Point(150, 76)
        Me.optTipoDC.Name = "optTipoDC"
        Me.optTipoDC.Size = New System.Drawing.Size(240, 32)
        Me.optTipoDC.TabIndex = 3
        Me.optTipoDC.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Crédito"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Débito")})
        '
        'lblcalValor
        '
        Me.lblcalValor.Location = New System.Drawing.Point(12, 121)
        Me.lblcalValor.Name = "lblcalValor"
        Me.lblcalValor.Text = "Valor"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(150, 118)
        Me.calValor.Name = "calValor"
        Me.calValor.Size = New System.Drawing.Size(140, 22)
        Me.calValor.TabIndex = 4
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(720, 154)
        Me.PanelControl1.TabIndex = 2
        '
        'coldata
        '
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.coldata.OptionsColumn.AllowEdit = False
        '
        'colhora
        '
        Me.colhora.Caption = "Hora"
        Me.colhora.FieldName = "hora"
        Me.colhora.Name = "colhora"
        Me.colhora.Visible = True
        Me.colhora.VisibleIndex = 1
        Me.colhora.OptionsColumn.AllowEdit = False
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 2
        Me.coldescricao.OptionsColumn.AllowEdit = False
        '
        'colvalorc
        '
        Me.colvalorc.Caption = "Crédito"
        Me.colvalorc.FieldName = "valorc"
        Me.colvalorc.Name = "colvalorc"
        Me.colvalorc.Visible = True
        Me.colvalorc.VisibleIndex = 3
        Me.colvalorc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorc.DisplayFormat.FormatString = "n2"
        Me.colvalorc.OptionsColumn.AllowEdit = False
        '
        'colvalord
        '
        Me.colvalord.Caption = "Débito"
        Me.colvalord.FieldName = "valord"
        Me.colvalord.Name = "colvalord"
        Me.colvalord.Visible = True
        Me.colvalord.VisibleIndex = 4
        Me.colvalord.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalord.DisplayFormat.FormatString = "n2"
        Me.colvalord.OptionsColumn.AllowEdit = False
        '
        'colsaldo
        '
        Me.colsaldo.Caption = "Saldo"
        Me.colsaldo.FieldName = "saldo"
        Me.colsaldo.Name = "colsaldo"
        Me.colsaldo.Visible = True
        Me.colsaldo.VisibleIndex = 5
        Me.colsaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsaldo.DisplayFormat.FormatString = "n2"
        Me.colsaldo.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(720, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.colhora, Me.coldescricao, Me.colvalorc, Me.colvalord, Me.colsaldo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.PanelControl1.Controls.Add(Me.lbllookConta)
        Me.PanelControl1.Controls.Add(Me.lookConta)
        Me.PanelControl1.Controls.Add(Me.lbltxtDescricao)
        Me.PanelControl1.Controls.Add(Me.txtDescricao)
        Me.PanelControl1.Controls.Add(Me.lbloptTipoDC)
        Me.PanelControl1.Controls.Add(Me.optTipoDC)
        Me.PanelControl1.Controls.Add(Me.lblcalValor)
        Me.PanelControl1.Controls.Add(Me.calValor)
        '
        'frmContaCorrente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 480)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmContaCorrente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conta Corrente"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optTipoDC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CpcontacorrenteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navLancar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navTransferir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbllookConta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookConta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lbltxtDescricao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbloptTipoDC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optTipoDC As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblcalValor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalord As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaldo As DevExpress.XtraGrid.Columns.GridColumn
End Class
