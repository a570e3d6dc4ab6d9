<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLiberarReciboLoja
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLiberarReciboLoja))
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
    Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
    Me.fraTopo = New DevExpress.XtraEditors.PanelControl()
    Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
    Me.cmbAno = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.fraMesAnoPeriodo = New DevExpress.XtraEditors.GroupControl()
    Me.cmbMes = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
    Me.cmbTipoRecibo = New DevExpress.XtraEditors.LookUpEdit()
    Me.TiporecibopagtoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsFolha = New LordaNor.dsFolha()
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.chkTodas = New DevExpress.XtraEditors.CheckEdit()
    Me.cmbLoja = New DevExpress.XtraEditors.LookUpEdit()
    Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsCadastros = New LordaNor.dsCadastros()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.fraTopo.SuspendLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.fraMesAnoPeriodo.SuspendLayout()
    CType(Me.cmbMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl3.SuspendLayout()
    CType(Me.cmbTipoRecibo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TiporecibopagtoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsFolha, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.chkTodas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PanelControl2
    '
    Me.PanelControl2.Controls.Add(Me.cmdCancela)
    Me.PanelControl2.Controls.Add(Me.cmdConfirma)
    Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.PanelControl2.Location = New System.Drawing.Point(0, 57)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(697, 69)
    Me.PanelControl2.TabIndex = 2
    '
    'cmdCancela
    '
    Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
    Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
    Me.cmdCancela.Location = New System.Drawing.Point(630, 2)
    Me.cmdCancela.Name = "cmdCancela"
    Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
    Me.cmdCancela.TabIndex = 1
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
    Me.cmdConfirma.TabIndex = 0
    Me.cmdConfirma.Text = "Liberar"
    '
    'fraTopo
    '
    Me.fraTopo.Controls.Add(Me.GroupControl2)
    Me.fraTopo.Controls.Add(Me.fraMesAnoPeriodo)
    Me.fraTopo.Controls.Add(Me.GroupControl3)
    Me.fraTopo.Controls.Add(Me.GroupControl1)
    Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Fill
    Me.fraTopo.Location = New System.Drawing.Point(0, 0)
    Me.fraTopo.Name = "fraTopo"
    Me.fraTopo.Size = New System.Drawing.Size(697, 57)
    Me.fraTopo.TabIndex = 15
    '
    'GroupControl2
    '
    Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
    Me.GroupControl2.AppearanceCaption.Options.UseFont = True
    Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
    Me.GroupControl2.Controls.Add(Me.cmbAno)
    Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupControl2.Location = New System.Drawing.Point(602, 2)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Size = New System.Drawing.Size(93, 53)
    Me.GroupControl2.TabIndex = 18
    Me.GroupControl2.Text = "Ano"
    '
    'cmbAno
    '
    Me.cmbAno.Dock = System.Windows.Forms.DockStyle.Fill
    Me.cmbAno.Location = New System.Drawing.Point(2, 22)
    Me.cmbAno.Name = "cmbAno"
    Me.cmbAno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbAno.Properties.Appearance.Options.UseFont = True
    Me.cmbAno.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbAno.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cmbAno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbAno.Properties.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
    Me.cmbAno.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbAno.Size = New System.Drawing.Size(89, 28)
    Me.cmbAno.TabIndex = 1
    '
    'fraMesAnoPeriodo
    '
    Me.fraMesAnoPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fraMesAnoPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
    Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseFont = True
    Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseForeColor = True
    Me.fraMesAnoPeriodo.Controls.Add(Me.cmbMes)
    Me.fraMesAnoPeriodo.Dock = System.Windows.Forms.DockStyle.Left
    Me.fraMesAnoPeriodo.Location = New System.Drawing.Point(523, 2)
    Me.fraMesAnoPeriodo.Name = "fraMesAnoPeriodo"
    Me.fraMesAnoPeriodo.Size = New System.Drawing.Size(79, 53)
    Me.fraMesAnoPeriodo.TabIndex = 17
    Me.fraMesAnoPeriodo.Text = "Mês"
    '
    'cmbMes
    '
    Me.cmbMes.Dock = System.Windows.Forms.DockStyle.Fill
    Me.cmbMes.Location = New System.Drawing.Point(2, 22)
    Me.cmbMes.Name = "cmbMes"
    Me.cmbMes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbMes.Properties.Appearance.Options.UseFont = True
    Me.cmbMes.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbMes.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cmbMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbMes.Properties.DropDownRows = 12
    Me.cmbMes.Properties.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
    Me.cmbMes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbMes.Size = New System.Drawing.Size(75, 28)
    Me.cmbMes.TabIndex = 0
    '
    'GroupControl3
    '
    Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
    Me.GroupControl3.AppearanceCaption.Options.UseFont = True
    Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
    Me.GroupControl3.Controls.Add(Me.cmbTipoRecibo)
    Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
    Me.GroupControl3.Location = New System.Drawing.Point(312, 2)
    Me.GroupControl3.Name = "GroupControl3"
    Me.GroupControl3.Size = New System.Drawing.Size(211, 53)
    Me.GroupControl3.TabIndex = 20
    Me.GroupControl3.Text = "Tipo de Recibo"
    '
    'cmbTipoRecibo
    '
    Me.cmbTipoRecibo.Dock = System.Windows.Forms.DockStyle.Fill
    Me.cmbTipoRecibo.Location = New System.Drawing.Point(2, 22)
    Me.cmbTipoRecibo.Name = "cmbTipoRecibo"
    Me.cmbTipoRecibo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbTipoRecibo.Properties.Appearance.Options.UseFont = True
    Me.cmbTipoRecibo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbTipoRecibo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Recibo")})
    Me.cmbTipoRecibo.Properties.DataSource = Me.TiporecibopagtoBindingSource
    Me.cmbTipoRecibo.Properties.DisplayMember = "descricao"
    Me.cmbTipoRecibo.Properties.DropDownRows = 4
    Me.cmbTipoRecibo.Properties.ValueMember = "codigo"
    Me.cmbTipoRecibo.Size = New System.Drawing.Size(207, 28)
    Me.cmbTipoRecibo.TabIndex = 1
    '
    'TiporecibopagtoBindingSource
    '
    Me.TiporecibopagtoBindingSource.DataMember = "tiporecibopagto"
    Me.TiporecibopagtoBindingSource.DataSource = Me.DsFolha
    '
    'DsFolha
    '
    Me.DsFolha.DataSetName = "dsFolha"
    Me.DsFolha.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GroupControl1
    '
    Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
    Me.GroupControl1.AppearanceCaption.Options.UseFont = True
    Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
    Me.GroupControl1.Controls.Add(Me.chkTodas)
    Me.GroupControl1.Controls.Add(Me.cmbLoja)
    Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
    Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(310, 53)
    Me.GroupControl1.TabIndex = 19
    Me.GroupControl1.Text = "Loja"
    '
    'chkTodas
    '
    Me.chkTodas.Dock = System.Windows.Forms.DockStyle.Right
    Me.chkTodas.Location = New System.Drawing.Point(249, 22)
    Me.chkTodas.Name = "chkTodas"
    Me.chkTodas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chkTodas.Properties.Appearance.Options.UseFont = True
    Me.chkTodas.Properties.Caption = "Todas"
    Me.chkTodas.Size = New System.Drawing.Size(59, 29)
    Me.chkTodas.TabIndex = 1
    '
    'cmbLoja
    '
    Me.cmbLoja.Dock = System.Windows.Forms.DockStyle.Left
    Me.cmbLoja.Location = New System.Drawing.Point(2, 22)
    Me.cmbLoja.Name = "cmbLoja"
    Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbLoja.Properties.Appearance.Options.UseFont = True
    Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbLoja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
    Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
    Me.cmbLoja.Properties.DisplayMember = "fantasia"
    Me.cmbLoja.Properties.DropDownRows = 20
    Me.cmbLoja.Properties.ValueMember = "codigo"
    Me.cmbLoja.Size = New System.Drawing.Size(240, 28)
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
    'frmLiberarReciboLoja
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(697, 126)
    Me.Controls.Add(Me.fraTopo)
    Me.Controls.Add(Me.PanelControl2)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.IconOptions.ShowIcon = False
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmLiberarReciboLoja"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Liberar Recibo"
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.fraTopo.ResumeLayout(False)
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.fraMesAnoPeriodo.ResumeLayout(False)
    CType(Me.cmbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl3.ResumeLayout(False)
    CType(Me.cmbTipoRecibo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TiporecibopagtoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsFolha, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.chkTodas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents fraTopo As DevExpress.XtraEditors.PanelControl
  Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents cmbAno As DevExpress.XtraEditors.ComboBoxEdit
  Friend WithEvents fraMesAnoPeriodo As DevExpress.XtraEditors.GroupControl
  Friend WithEvents cmbMes As DevExpress.XtraEditors.ComboBoxEdit
  Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents cmbTipoRecibo As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents chkTodas As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents cmbLoja As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents TiporecibopagtoBindingSource As BindingSource
  Friend WithEvents DsFolha As dsFolha
  Friend WithEvents LojaBindingSource As BindingSource
  Friend WithEvents DsCadastros As dsCadastros
End Class
