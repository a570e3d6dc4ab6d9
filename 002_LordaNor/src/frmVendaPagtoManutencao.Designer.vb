<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendaPagtoManutencao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendaPagtoManutencao))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.VendapagtocupomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New LordaNor.dsVenda()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.VendapagtogrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraID = New DevExpress.XtraEditors.GroupControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optPagaComissao = New DevExpress.XtraEditors.RadioGroup()
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.optPermiteAcumulado = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.calDesconto = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optSolicitaNSU = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbSistemaTef = New DevExpress.XtraEditors.LookUpEdit()
        Me.CoadmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConciliacao = New LordaNor.dsConciliacao()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbAdquirente = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSitef = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendapagtocupomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendapagtogrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraID.SuspendLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optPagaComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.optPermiteAcumulado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.optSolicitaNSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.cmbSistemaTef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoadmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConciliacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbAdquirente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtSitef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton6)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 163)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(677, 70)
        Me.PanelControl2.TabIndex = 3
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(610, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 66)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 66)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(677, 54)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(442, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(233, 50)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Descrição para Cupom Fiscal"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit1.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição Fiscal", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.VendapagtocupomBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "descricao"
        Me.LookUpEdit1.Size = New System.Drawing.Size(229, 28)
        Me.LookUpEdit1.TabIndex = 6
        '
        'VendapagtocupomBindingSource
        '
        Me.VendapagtocupomBindingSource.DataMember = "venda_pagtocupom"
        Me.VendapagtocupomBindingSource.DataSource = Me.DsVenda
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtDescricao)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(222, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(220, 50)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Descrição da Forma"
        '
        'txtDescricao
        '
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(2, 22)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Properties.Appearance.Options.UseFont = True
        Me.txtDescricao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescricao.Properties.MaxLength = 20
        Me.txtDescricao.Size = New System.Drawing.Size(216, 28)
        Me.txtDescricao.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(220, 50)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Grupo"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit2.EnterMoveNextControl = True
        Me.LookUpEdit2.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit2.Properties.DataSource = Me.VendapagtogrupoBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "descricao"
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Size = New System.Drawing.Size(216, 28)
        Me.LookUpEdit2.TabIndex = 2
        '
        'VendapagtogrupoBindingSource
        '
        Me.VendapagtogrupoBindingSource.DataMember = "venda_pagtogrupo"
        Me.VendapagtogrupoBindingSource.DataSource = Me.DsVenda
        '
        'fraID
        '
        Me.fraID.Controls.Add(Me.txtID)
        Me.fraID.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraID.Location = New System.Drawing.Point(610, 2)
        Me.fraID.Name = "fraID"
        Me.fraID.Size = New System.Drawing.Size(65, 50)
        Me.fraID.TabIndex = 3
        Me.fraID.Text = "ID"
        '
        'txtID
        '
        Me.txtID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtID.EnterMoveNextControl = True
        Me.txtID.Location = New System.Drawing.Point(2, 22)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtID.Properties.MaxLength = 2
        Me.txtID.Size = New System.Drawing.Size(61, 28)
        Me.txtID.TabIndex = 2
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.optPagaComissao)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(220, 50)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Paga Comissão"
        '
        'optPagaComissao
        '
        Me.optPagaComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPagaComissao.Location = New System.Drawing.Point(2, 22)
        Me.optPagaComissao.Name = "optPagaComissao"
        Me.optPagaComissao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optPagaComissao.Size = New System.Drawing.Size(216, 26)
        Me.optPagaComissao.TabIndex = 8
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl6)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.fraID)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(677, 54)
        Me.PanelControl3.TabIndex = 1
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.optPermiteAcumulado)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(442, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(168, 50)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Permite Desconto Acumulado"
        '
        'optPermiteAcumulado
        '
        Me.optPermiteAcumulado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPermiteAcumulado.Location = New System.Drawing.Point(2, 22)
        Me.optPermiteAcumulado.Name = "optPermiteAcumulado"
        Me.optPermiteAcumulado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optPermiteAcumulado.Size = New System.Drawing.Size(164, 26)
        Me.optPermiteAcumulado.TabIndex = 9
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.calDesconto)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(222, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(220, 50)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "% Desconto"
        '
        'calDesconto
        '
        Me.calDesconto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calDesconto.Location = New System.Drawing.Point(2, 22)
        Me.calDesconto.Name = "calDesconto"
        Me.calDesconto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDesconto.Properties.Appearance.Options.UseFont = True
        Me.calDesconto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDesconto.Properties.DisplayFormat.FormatString = "n2"
        Me.calDesconto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.EditFormat.FormatString = "n2"
        Me.calDesconto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.Mask.EditMask = "n2"
        Me.calDesconto.Properties.MaxLength = 5
        Me.calDesconto.Size = New System.Drawing.Size(216, 28)
        Me.calDesconto.TabIndex = 0
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl8)
        Me.PanelControl4.Controls.Add(Me.GroupControl10)
        Me.PanelControl4.Controls.Add(Me.GroupControl9)
        Me.PanelControl4.Controls.Add(Me.GroupControl7)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 108)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(677, 54)
        Me.PanelControl4.TabIndex = 2
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.optSolicitaNSU)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(513, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(162, 50)
        Me.GroupControl8.TabIndex = 3
        Me.GroupControl8.Text = "Solicita NSU"
        '
        'optSolicitaNSU
        '
        Me.optSolicitaNSU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optSolicitaNSU.Location = New System.Drawing.Point(2, 22)
        Me.optSolicitaNSU.Name = "optSolicitaNSU"
        Me.optSolicitaNSU.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optSolicitaNSU.Size = New System.Drawing.Size(158, 26)
        Me.optSolicitaNSU.TabIndex = 8
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.cmbSistemaTef)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(335, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(178, 50)
        Me.GroupControl10.TabIndex = 5
        Me.GroupControl10.Text = "Sistema TEF"
        '
        'cmbSistemaTef
        '
        Me.cmbSistemaTef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSistemaTef.Location = New System.Drawing.Point(2, 22)
        Me.cmbSistemaTef.Name = "cmbSistemaTef"
        Me.cmbSistemaTef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSistemaTef.Properties.Appearance.Options.UseFont = True
        Me.cmbSistemaTef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSistemaTef.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Adquirente", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbSistemaTef.Properties.DataSource = Me.CoadmBindingSource
        Me.cmbSistemaTef.Properties.DisplayMember = "descricao"
        Me.cmbSistemaTef.Properties.ValueMember = "codigo"
        Me.cmbSistemaTef.Size = New System.Drawing.Size(174, 28)
        Me.cmbSistemaTef.TabIndex = 6
        '
        'CoadmBindingSource
        '
        Me.CoadmBindingSource.DataMember = "co_adm"
        Me.CoadmBindingSource.DataSource = Me.DsConciliacao
        '
        'DsConciliacao
        '
        Me.DsConciliacao.DataSetName = "dsConciliacao"
        Me.DsConciliacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.cmbAdquirente)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(157, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(178, 50)
        Me.GroupControl9.TabIndex = 4
        Me.GroupControl9.Text = "Adquirente"
        '
        'cmbAdquirente
        '
        Me.cmbAdquirente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbAdquirente.Location = New System.Drawing.Point(2, 22)
        Me.cmbAdquirente.Name = "cmbAdquirente"
        Me.cmbAdquirente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAdquirente.Properties.Appearance.Options.UseFont = True
        Me.cmbAdquirente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdquirente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Adquirente", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbAdquirente.Properties.DataSource = Me.CoadmBindingSource
        Me.cmbAdquirente.Properties.DisplayMember = "descricao"
        Me.cmbAdquirente.Properties.ValueMember = "codigo"
        Me.cmbAdquirente.Size = New System.Drawing.Size(174, 28)
        Me.cmbAdquirente.TabIndex = 6
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.txtSitef)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(155, 50)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Identificação Tabela SiTef"
        '
        'txtSitef
        '
        Me.txtSitef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSitef.EditValue = ""
        Me.txtSitef.EnterMoveNextControl = True
        Me.txtSitef.Location = New System.Drawing.Point(2, 22)
        Me.txtSitef.Name = "txtSitef"
        Me.txtSitef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSitef.Properties.Appearance.Options.UseFont = True
        Me.txtSitef.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSitef.Properties.MaxLength = 5
        Me.txtSitef.Size = New System.Drawing.Size(151, 28)
        Me.txtSitef.TabIndex = 4
        '
        'frmVendaPagtoManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 233)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVendaPagtoManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Formas de Pagamento"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendapagtocupomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendapagtogrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraID.ResumeLayout(False)
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optPagaComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.optPermiteAcumulado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.optSolicitaNSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.cmbSistemaTef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoadmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConciliacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbAdquirente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtSitef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsVenda As LordaNor.dsVenda
    Friend WithEvents VendapagtogrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents VendapagtocupomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optPagaComissao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraID As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optPermiteAcumulado As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents calDesconto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSitef As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optSolicitaNSU As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbAdquirente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CoadmBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConciliacao As LordaNor.dsConciliacao
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbSistemaTef As DevExpress.XtraEditors.LookUpEdit
End Class
