<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_EscolherProdutoChave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_EscolherProdutoChave))
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblModelo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCor = New DevExpress.XtraEditors.LookUpEdit()
        Me.CorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFEConsultas = New LordaNor.dsNFEConsultas()
        Me.optCor = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTamanho = New DevExpress.XtraEditors.LookUpEdit()
        Me.TamanhoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.optTamanho = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbCor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFEConsultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbTamanho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTamanho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblModelo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(684, 74)
        Me.GroupControl3.TabIndex = 19
        Me.GroupControl3.Text = "Referência/Modelo"
        '
        'lblModelo
        '
        Me.lblModelo.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.Appearance.Options.UseFont = True
        Me.lblModelo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModelo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblModelo.Location = New System.Drawing.Point(2, 22)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblModelo.Size = New System.Drawing.Size(680, 50)
        Me.lblModelo.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmbCor)
        Me.GroupControl1.Controls.Add(Me.optCor)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(340, 95)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Cor"
        '
        'cmbCor
        '
        Me.cmbCor.Location = New System.Drawing.Point(85, 42)
        Me.cmbCor.Name = "cmbCor"
        Me.cmbCor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCor.Properties.Appearance.Options.UseFont = True
        Me.cmbCor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cor_aux", "Cor", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCor.Properties.DataSource = Me.CorBindingSource
        Me.cmbCor.Properties.DisplayMember = "cor_aux"
        Me.cmbCor.Properties.DropDownRows = 6
        Me.cmbCor.Properties.ValueMember = "codigo"
        Me.cmbCor.Size = New System.Drawing.Size(249, 28)
        Me.cmbCor.TabIndex = 1
        '
        'CorBindingSource
        '
        Me.CorBindingSource.DataMember = "cor"
        Me.CorBindingSource.DataSource = Me.DsNFEConsultas
        '
        'DsNFEConsultas
        '
        Me.DsNFEConsultas.DataSetName = "dsNFEConsultas"
        Me.DsNFEConsultas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optCor
        '
        Me.optCor.Dock = System.Windows.Forms.DockStyle.Left
        Me.optCor.Location = New System.Drawing.Point(2, 22)
        Me.optCor.Name = "optCor"
        Me.optCor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optCor.Size = New System.Drawing.Size(77, 71)
        Me.optCor.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.cmbTamanho)
        Me.GroupControl2.Controls.Add(Me.optTamanho)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(342, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(340, 95)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Tamanho"
        '
        'cmbTamanho
        '
        Me.cmbTamanho.Location = New System.Drawing.Point(85, 42)
        Me.cmbTamanho.Name = "cmbTamanho"
        Me.cmbTamanho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTamanho.Properties.Appearance.Options.UseFont = True
        Me.cmbTamanho.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTamanho.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbTamanho.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTamanho.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tamanho", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbTamanho.Properties.DataSource = Me.TamanhoBindingSource
        Me.cmbTamanho.Properties.DisplayMember = "descricao"
        Me.cmbTamanho.Properties.DropDownRows = 10
        Me.cmbTamanho.Properties.ValueMember = "codigo"
        Me.cmbTamanho.Size = New System.Drawing.Size(250, 28)
        Me.cmbTamanho.TabIndex = 1
        '
        'TamanhoBindingSource
        '
        Me.TamanhoBindingSource.DataMember = "tamanho"
        Me.TamanhoBindingSource.DataSource = Me.DsNFEConsultas
        '
        'optTamanho
        '
        Me.optTamanho.Dock = System.Windows.Forms.DockStyle.Left
        Me.optTamanho.Location = New System.Drawing.Point(2, 22)
        Me.optTamanho.Name = "optTamanho"
        Me.optTamanho.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optTamanho.Size = New System.Drawing.Size(77, 71)
        Me.optTamanho.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 174)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(684, 76)
        Me.PanelControl3.TabIndex = 1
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
        Me.cmdConfirma.Size = New System.Drawing.Size(77, 72)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'cmdCancela
        '
        Me.cmdCancela.Appearance.Options.UseTextOptions = True
        Me.cmdCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(605, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(77, 72)
        Me.cmdCancela.TabIndex = 1
        Me.cmdCancela.Text = "Cancela"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 74)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(684, 99)
        Me.PanelControl1.TabIndex = 0
        '
        'frmNFE_EscolherProdutoChave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 250)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFE_EscolherProdutoChave"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Escolher Produto"
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmbCor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNFEConsultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbTamanho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optTamanho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblModelo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optCor As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTamanho As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optTamanho As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CorBindingSource As BindingSource
    Friend WithEvents DsNFEConsultas As LordaNor.dsNFEConsultas
    Friend WithEvents TamanhoBindingSource As BindingSource
End Class
