<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissoesPremiosDetalhe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComissoesPremiosDetalhe))
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.AgrupadovendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceito = New LordaNor.dsFinanceito()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.rowcod_vendedor = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpecas = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowatendimentos = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowvendas = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowvalor_PA = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowvalor_TM = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowmeta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpercentualmeta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcolocacao = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowsalariobase = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowptotal = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpremio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpremioe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowppa = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowppae = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowptm = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowptme = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowppecas = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowppecase = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpatende = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpatendee = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpponta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowppontae = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowvalorpagar = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowmediacomissao = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowValorComissao = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowComplementoSalarial = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowComplementoComissao = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navOcultar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgrupadovendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VGridControl1
        '
        Me.VGridControl1.Appearance.FixedLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VGridControl1.Appearance.FixedLine.Options.UseFont = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseFont = True
        Me.VGridControl1.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.VGridControl1.DataSource = Me.AgrupadovendedorBindingSource
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VGridControl1.Location = New System.Drawing.Point(121, 0)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.VGridControl1.RowHeaderWidth = 274
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowcod_vendedor, Me.rowsalariobase, Me.rowptotal, Me.rowvalorpagar, Me.rowmediacomissao, Me.rowValorComissao, Me.rowComplementoSalarial, Me.rowComplementoComissao})
        Me.VGridControl1.Size = New System.Drawing.Size(511, 652)
        Me.VGridControl1.TabIndex = 0
        '
        'AgrupadovendedorBindingSource
        '
        Me.AgrupadovendedorBindingSource.DataMember = "agrupado_vendedor"
        Me.AgrupadovendedorBindingSource.DataSource = Me.DsFinanceito
        '
        'DsFinanceito
        '
        Me.DsFinanceito.DataSetName = "dsFinanceito"
        Me.DsFinanceito.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Vendedor", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendedorBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'VendedorBindingSource
        '
        Me.VendedorBindingSource.DataMember = "vendedor"
        Me.VendedorBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rowcod_vendedor
        '
        Me.rowcod_vendedor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcod_vendedor.AppearanceCell.Options.UseFont = True
        Me.rowcod_vendedor.ChildRows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowpecas, Me.rowatendimentos, Me.rowvendas, Me.rowvalor_PA, Me.rowvalor_TM, Me.rowmeta, Me.rowpercentualmeta, Me.rowcolocacao})
        Me.rowcod_vendedor.Height = 30
        Me.rowcod_vendedor.Name = "rowcod_vendedor"
        Me.rowcod_vendedor.OptionsRow.AllowFocus = False
        Me.rowcod_vendedor.Properties.Caption = "Vendedor"
        Me.rowcod_vendedor.Properties.FieldName = "cod_vendedor"
        Me.rowcod_vendedor.Properties.RowEdit = Me.RepositoryItemLookUpEdit1
        '
        'rowpecas
        '
        Me.rowpecas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpecas.AppearanceCell.Options.UseFont = True
        Me.rowpecas.Height = 20
        Me.rowpecas.Name = "rowpecas"
        Me.rowpecas.OptionsRow.AllowFocus = False
        Me.rowpecas.Properties.Caption = "Peças Vendidas"
        Me.rowpecas.Properties.DisplayFormat.FormatString = "n0"
        Me.rowpecas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpecas.Properties.FieldName = "pecas"
        '
        'rowatendimentos
        '
        Me.rowatendimentos.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowatendimentos.AppearanceCell.Options.UseFont = True
        Me.rowatendimentos.Height = 20
        Me.rowatendimentos.Name = "rowatendimentos"
        Me.rowatendimentos.OptionsRow.AllowFocus = False
        Me.rowatendimentos.Properties.Caption = "Atendimentos"
        Me.rowatendimentos.Properties.DisplayFormat.FormatString = "n0"
        Me.rowatendimentos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowatendimentos.Properties.FieldName = "atendimentos"
        '
        'rowvendas
        '
        Me.rowvendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowvendas.AppearanceCell.Options.UseFont = True
        Me.rowvendas.Height = 20
        Me.rowvendas.Name = "rowvendas"
        Me.rowvendas.OptionsRow.AllowFocus = False
        Me.rowvendas.Properties.Caption = "Vendas"
        Me.rowvendas.Properties.DisplayFormat.FormatString = "n2"
        Me.rowvendas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowvendas.Properties.FieldName = "vendas"
        '
        'rowvalor_PA
        '
        Me.rowvalor_PA.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowvalor_PA.AppearanceCell.Options.UseFont = True
        Me.rowvalor_PA.Height = 20
        Me.rowvalor_PA.Name = "rowvalor_PA"
        Me.rowvalor_PA.OptionsRow.AllowFocus = False
        Me.rowvalor_PA.Properties.Caption = "PA"
        Me.rowvalor_PA.Properties.DisplayFormat.FormatString = "n2"
        Me.rowvalor_PA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowvalor_PA.Properties.FieldName = "valor_PA"
        '
        'rowvalor_TM
        '
        Me.rowvalor_TM.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowvalor_TM.AppearanceCell.Options.UseFont = True
        Me.rowvalor_TM.Height = 20
        Me.rowvalor_TM.Name = "rowvalor_TM"
        Me.rowvalor_TM.OptionsRow.AllowFocus = False
        Me.rowvalor_TM.Properties.Caption = "Ticket Médio"
        Me.rowvalor_TM.Properties.DisplayFormat.FormatString = "n2"
        Me.rowvalor_TM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowvalor_TM.Properties.FieldName = "valor_TM"
        '
        'rowmeta
        '
        Me.rowmeta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowmeta.AppearanceCell.Options.UseFont = True
        Me.rowmeta.Height = 20
        Me.rowmeta.Name = "rowmeta"
        Me.rowmeta.OptionsRow.AllowFocus = False
        Me.rowmeta.Properties.Caption = "Meta"
        Me.rowmeta.Properties.DisplayFormat.FormatString = "n2"
        Me.rowmeta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowmeta.Properties.FieldName = "meta"
        '
        'rowpercentualmeta
        '
        Me.rowpercentualmeta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpercentualmeta.AppearanceCell.Options.UseFont = True
        Me.rowpercentualmeta.Height = 20
        Me.rowpercentualmeta.Name = "rowpercentualmeta"
        Me.rowpercentualmeta.OptionsRow.AllowFocus = False
        Me.rowpercentualmeta.Properties.Caption = "% Meta Atingido"
        Me.rowpercentualmeta.Properties.DisplayFormat.FormatString = "n2"
        Me.rowpercentualmeta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpercentualmeta.Properties.FieldName = "percentualmeta"
        '
        'rowcolocacao
        '
        Me.rowcolocacao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowcolocacao.AppearanceCell.Options.UseFont = True
        Me.rowcolocacao.Height = 20
        Me.rowcolocacao.Name = "rowcolocacao"
        Me.rowcolocacao.OptionsRow.AllowFocus = False
        Me.rowcolocacao.Properties.Caption = "Colocação"
        Me.rowcolocacao.Properties.DisplayFormat.FormatString = "n0"
        Me.rowcolocacao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowcolocacao.Properties.FieldName = "colocacao"
        '
        'rowsalariobase
        '
        Me.rowsalariobase.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowsalariobase.AppearanceCell.Options.UseFont = True
        Me.rowsalariobase.Height = 30
        Me.rowsalariobase.Name = "rowsalariobase"
        Me.rowsalariobase.OptionsRow.AllowFocus = False
        Me.rowsalariobase.Properties.Caption = "Salário Base"
        Me.rowsalariobase.Properties.DisplayFormat.FormatString = "n2"
        Me.rowsalariobase.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowsalariobase.Properties.FieldName = "salariobase"
        '
        'rowptotal
        '
        Me.rowptotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowptotal.AppearanceCell.Options.UseFont = True
        Me.rowptotal.ChildRows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowpremio, Me.rowpremioe, Me.rowppa, Me.rowppae, Me.rowptm, Me.rowptme, Me.rowppecas, Me.rowppecase, Me.rowpatende, Me.rowpatendee, Me.rowpponta, Me.rowppontae})
        Me.rowptotal.Height = 30
        Me.rowptotal.Name = "rowptotal"
        Me.rowptotal.OptionsRow.AllowFocus = False
        Me.rowptotal.Properties.Caption = "Premiação Total"
        Me.rowptotal.Properties.DisplayFormat.FormatString = "n2"
        Me.rowptotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowptotal.Properties.FieldName = "ptotal"
        '
        'rowpremio
        '
        Me.rowpremio.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpremio.AppearanceCell.Options.UseFont = True
        Me.rowpremio.Height = 20
        Me.rowpremio.Name = "rowpremio"
        Me.rowpremio.OptionsRow.AllowFocus = False
        Me.rowpremio.Properties.Caption = "Prêmio"
        Me.rowpremio.Properties.DisplayFormat.FormatString = "n2"
        Me.rowpremio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpremio.Properties.FieldName = "premio"
        '
        'rowpremioe
        '
        Me.rowpremioe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpremioe.AppearanceCell.Options.UseFont = True
        Me.rowpremioe.Height = 20
        Me.rowpremioe.Name = "rowpremioe"
        Me.rowpremioe.OptionsRow.AllowFocus = False
        Me.rowpremioe.Properties.Caption = "Prêmio Especial"
        Me.rowpremioe.Properties.DisplayFormat.FormatString = "n2"
        Me.rowpremioe.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpremioe.Properties.FieldName = "premioe"
        '
        'rowppa
        '
        Me.rowppa.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowppa.AppearanceCell.Options.UseFont = True
        Me.rowppa.Height = 20
        Me.rowppa.Name = "rowppa"
        Me.rowppa.OptionsRow.AllowFocus = False
        Me.rowppa.Properties.Caption = "Prêmio PA"
        Me.rowppa.Properties.DisplayFormat.FormatString = "n2"
        Me.rowppa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowppa.Properties.FieldName = "ppa"
        '
        'rowppae
        '
        Me.rowppae.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowppae.AppearanceCell.Options.UseFont = True
        Me.rowppae.Height = 20
        Me.rowppae.Name = "rowppae"
        Me.rowppae.OptionsRow.AllowFocus = False
        Me.rowppae.Properties.Caption = "Prêmio PA Especial"
        Me.rowppae.Properties.DisplayFormat.FormatString = "n2"
        Me.rowppae.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowppae.Properties.FieldName = "ppae"
        '
        'rowptm
        '
        Me.rowptm.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowptm.AppearanceCell.Options.UseFont = True
        Me.rowptm.Height = 20
        Me.rowptm.Name = "rowptm"
        Me.rowptm.OptionsRow.AllowFocus = False
        Me.rowptm.Properties.Caption = "Prêmio Ticket Médio"
        Me.rowptm.Properties.DisplayFormat.FormatString = "n2"
        Me.rowptm.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowptm.Properties.FieldName = "ptm"
        '
        'rowptme
        '
        Me.rowptme.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowptme.AppearanceCell.Options.UseFont = True
        Me.rowptme.Height = 20
        Me.rowptme.Name = "rowptme"
        Me.rowptme.OptionsRow.AllowFocus = False
        Me.rowptme.Properties.Caption = "Prêmio Ticket Médio Especial"
        Me.rowptme.Properties.DisplayFormat.FormatString = "n2"
        Me.rowptme.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowptme.Properties.FieldName = "ptme"
        '
        'rowppecas
        '
        Me.rowppecas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowppecas.AppearanceCell.Options.UseFont = True
        Me.rowppecas.Height = 20
        Me.rowppecas.Name = "rowppecas"
        Me.rowppecas.OptionsRow.AllowFocus = False
        Me.rowppecas.Properties.Caption = "Prêmio por Peças"
        Me.rowppecas.Properties.DisplayFormat.FormatString = "n2"
        Me.rowppecas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowppecas.Properties.FieldName = "ppecas"
        '
        'rowppecase
        '
        Me.rowppecase.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowppecase.AppearanceCell.Options.UseFont = True
        Me.rowppecase.Height = 20
        Me.rowppecase.Name = "rowppecase"
        Me.rowppecase.OptionsRow.AllowFocus = False
        Me.rowppecase.Properties.Caption = "Prêmio por Peças Especial"
        Me.rowppecase.Properties.DisplayFormat.FormatString = "n2"
        Me.rowppecase.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowppecase.Properties.FieldName = "ppecase"
        '
        'rowpatende
        '
        Me.rowpatende.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpatende.AppearanceCell.Options.UseFont = True
        Me.rowpatende.Height = 20
        Me.rowpatende.Name = "rowpatende"
        Me.rowpatende.OptionsRow.AllowFocus = False
        Me.rowpatende.Properties.Caption = "Prêmio por Atendimentos"
        Me.rowpatende.Properties.DisplayFormat.FormatString = "n2"
        Me.rowpatende.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpatende.Properties.FieldName = "patende"
        '
        'rowpatendee
        '
        Me.rowpatendee.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpatendee.AppearanceCell.Options.UseFont = True
        Me.rowpatendee.Height = 20
        Me.rowpatendee.Name = "rowpatendee"
        Me.rowpatendee.OptionsRow.AllowFocus = False
        Me.rowpatendee.Properties.Caption = "Prêmio por Atendimentos Especial"
        Me.rowpatendee.Properties.DisplayFormat.FormatString = "n2"
        Me.rowpatendee.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpatendee.Properties.FieldName = "patendee"
        '
        'rowpponta
        '
        Me.rowpponta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowpponta.AppearanceCell.Options.UseFont = True
        Me.rowpponta.Height = 20
        Me.rowpponta.Name = "rowpponta"
        Me.rowpponta.OptionsRow.AllowFocus = False
        Me.rowpponta.Properties.Caption = "Prêmio Ponta"
        Me.rowpponta.Properties.DisplayFormat.FormatString = "n2"
        Me.rowpponta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowpponta.Properties.FieldName = "pponta"
        '
        'rowppontae
        '
        Me.rowppontae.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rowppontae.AppearanceCell.Options.UseFont = True
        Me.rowppontae.Height = 20
        Me.rowppontae.Name = "rowppontae"
        Me.rowppontae.OptionsRow.AllowFocus = False
        Me.rowppontae.Properties.Caption = "Prêmio Ponta Especial"
        Me.rowppontae.Properties.DisplayFormat.FormatString = "n2"
        Me.rowppontae.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowppontae.Properties.FieldName = "ppontae"
        '
        'rowvalorpagar
        '
        Me.rowvalorpagar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowvalorpagar.AppearanceCell.Options.UseFont = True
        Me.rowvalorpagar.Height = 40
        Me.rowvalorpagar.Name = "rowvalorpagar"
        Me.rowvalorpagar.OptionsRow.AllowFocus = False
        Me.rowvalorpagar.Properties.Caption = "Valor a Pagar"
        Me.rowvalorpagar.Properties.DisplayFormat.FormatString = "n2"
        Me.rowvalorpagar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowvalorpagar.Properties.FieldName = "valorpagar"
        '
        'rowmediacomissao
        '
        Me.rowmediacomissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowmediacomissao.AppearanceCell.Options.UseFont = True
        Me.rowmediacomissao.Height = 20
        Me.rowmediacomissao.Name = "rowmediacomissao"
        Me.rowmediacomissao.OptionsRow.AllowFocus = False
        Me.rowmediacomissao.Properties.Caption = "% Médio de Comissão"
        Me.rowmediacomissao.Properties.DisplayFormat.FormatString = "n2"
        Me.rowmediacomissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowmediacomissao.Properties.FieldName = "mediacomissao"
        '
        'rowValorComissao
        '
        Me.rowValorComissao.Height = 20
        Me.rowValorComissao.Name = "rowValorComissao"
        Me.rowValorComissao.Properties.Caption = "Valor Comissão"
        Me.rowValorComissao.Properties.DisplayFormat.FormatString = "n2"
        Me.rowValorComissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowValorComissao.Properties.FieldName = "valor_comissao"
        '
        'rowComplementoSalarial
        '
        Me.rowComplementoSalarial.Height = 20
        Me.rowComplementoSalarial.Name = "rowComplementoSalarial"
        Me.rowComplementoSalarial.Properties.Caption = "Complemento Salarial"
        Me.rowComplementoSalarial.Properties.DisplayFormat.FormatString = "n2"
        Me.rowComplementoSalarial.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowComplementoSalarial.Properties.FieldName = "complemento_salarial"
        '
        'rowComplementoComissao
        '
        Me.rowComplementoComissao.Height = 20
        Me.rowComplementoComissao.Name = "rowComplementoComissao"
        Me.rowComplementoComissao.Properties.Caption = "Complemento Comissão"
        Me.rowComplementoComissao.Properties.DisplayFormat.FormatString = "n2"
        Me.rowComplementoComissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowComplementoComissao.Properties.FieldName = "complemento_comissao"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navOcultar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 652)
        Me.NavBarControl1.TabIndex = 18
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navOcultar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navOcultar
        '
        Me.navOcultar.Appearance.Options.UseTextOptions = True
        Me.navOcultar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navOcultar.Caption = "Ocultar Prêmios Zero"
        Me.navOcultar.ImageOptions.SvgImage = CType(resources.GetObject("navOcultar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navOcultar.Name = "navOcultar"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Exportar"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmComissoesPremiosDetalhe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 652)
        Me.Controls.Add(Me.VGridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmComissoesPremiosDetalhe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalhe Prêmios Vendedor"
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgrupadovendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents AgrupadovendedorBindingSource As BindingSource
    Friend WithEvents DsFinanceito As dsFinanceito
    Friend WithEvents rowcod_vendedor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmeta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowatendimentos As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowvalor_PA As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowvendas As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowvalor_TM As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpecas As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsalariobase As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpremio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpremioe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowppa As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowppae As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowptm As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowptme As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowppecas As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowppecase As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpatende As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpatendee As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpponta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowppontae As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowptotal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowvalorpagar As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmediacomissao As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolocacao As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpercentualmeta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendedorBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents navOcultar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents rowValorComissao As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowComplementoSalarial As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowComplementoComissao As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
