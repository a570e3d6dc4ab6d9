<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCriarCaixaRetaguardaLoja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCriarCaixaRetaguardaLoja))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLoja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEstacao = New DevExpress.XtraEditors.LookUpEdit()
        Me.EstacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixa = New LordaNor.dsCaixa()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.dtData = New DevExpress.XtraEditors.DateEdit()
        Me.fra3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fra2 = New DevExpress.XtraEditors.PanelControl()
        Me.fra1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbEstacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.dtData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fra3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra3.SuspendLayout()
        CType(Me.fra2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra2.SuspendLayout()
        CType(Me.fra1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmbLoja)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(245, 59)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "Loja"
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(5, 28)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(234, 28)
        Me.cmbLoja.TabIndex = 0
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(247, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 59)
        Me.SimpleButton5.TabIndex = 20
        Me.SimpleButton5.Text = "Próximo"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.cmbEstacao)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(151, 59)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Estação"
        '
        'cmbEstacao
        '
        Me.cmbEstacao.Location = New System.Drawing.Point(5, 28)
        Me.cmbEstacao.Name = "cmbEstacao"
        Me.cmbEstacao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstacao.Properties.Appearance.Options.UseFont = True
        Me.cmbEstacao.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstacao.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbEstacao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEstacao.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estação", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEstacao.Properties.DataSource = Me.EstacaoBindingSource
        Me.cmbEstacao.Properties.DisplayMember = "descricao"
        Me.cmbEstacao.Properties.DropDownRows = 15
        Me.cmbEstacao.Properties.ValueMember = "descricao"
        Me.cmbEstacao.Size = New System.Drawing.Size(140, 28)
        Me.cmbEstacao.TabIndex = 0
        '
        'EstacaoBindingSource
        '
        Me.EstacaoBindingSource.DataMember = "estacao"
        Me.EstacaoBindingSource.DataSource = Me.DsCaixa
        '
        'DsCaixa
        '
        Me.DsCaixa.DataSetName = "dsCaixa"
        Me.DsCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.dtData)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(153, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(154, 59)
        Me.GroupControl3.TabIndex = 22
        Me.GroupControl3.Text = "Data"
        '
        'dtData
        '
        Me.dtData.EditValue = Nothing
        Me.dtData.EnterMoveNextControl = True
        Me.dtData.Location = New System.Drawing.Point(5, 28)
        Me.dtData.Name = "dtData"
        Me.dtData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtData.Properties.Appearance.Options.UseFont = True
        Me.dtData.Properties.Appearance.Options.UseTextOptions = True
        Me.dtData.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dtData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtData.Size = New System.Drawing.Size(144, 28)
        Me.dtData.TabIndex = 7
        '
        'fra3
        '
        Me.fra3.Controls.Add(Me.cmdCancela)
        Me.fra3.Controls.Add(Me.cmdConfirma)
        Me.fra3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fra3.Location = New System.Drawing.Point(0, 127)
        Me.fra3.Name = "fra3"
        Me.fra3.Size = New System.Drawing.Size(309, 69)
        Me.fra3.TabIndex = 23
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(242, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 20
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 19
        Me.cmdConfirma.Text = "Confirma"
        '
        'fra2
        '
        Me.fra2.Controls.Add(Me.GroupControl3)
        Me.fra2.Controls.Add(Me.GroupControl2)
        Me.fra2.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra2.Location = New System.Drawing.Point(0, 63)
        Me.fra2.Name = "fra2"
        Me.fra2.Size = New System.Drawing.Size(309, 63)
        Me.fra2.TabIndex = 24
        '
        'fra1
        '
        Me.fra1.Controls.Add(Me.SimpleButton5)
        Me.fra1.Controls.Add(Me.GroupControl1)
        Me.fra1.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra1.Location = New System.Drawing.Point(0, 0)
        Me.fra1.Name = "fra1"
        Me.fra1.Size = New System.Drawing.Size(309, 63)
        Me.fra1.TabIndex = 25
        '
        'frmCriarCaixaRetaguardaLoja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 196)
        Me.Controls.Add(Me.fra2)
        Me.Controls.Add(Me.fra1)
        Me.Controls.Add(Me.fra3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCriarCaixaRetaguardaLoja"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Criar Caixa Retaguarda e Loja"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbEstacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.dtData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra3.ResumeLayout(False)
        CType(Me.fra2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra2.ResumeLayout(False)
        CType(Me.fra1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LojaBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEstacao As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents fra3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fra2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fra1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents EstacaoBindingSource As BindingSource
    Friend WithEvents DsCaixa As dsCaixa
End Class
