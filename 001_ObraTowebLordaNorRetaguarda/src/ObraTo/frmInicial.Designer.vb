Imports ObraTo.webLordaNorRetaguarda
Namespace Global.ObraTo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInicial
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInicial))
        GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        ParametrosBindingSource = New BindingSource(components)
        DsLocal = New ObraTo.dsLocal()
        GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        fraServidor = New DevExpress.XtraEditors.PanelControl()
        FolderBrowserDialog1 = New FolderBrowserDialog()
        GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(GroupControl4, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl4.SuspendLayout()
        CType(TextEdit5.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(ParametrosBindingSource, ComponentModel.ISupportInitialize).BeginInit()
        CType(DsLocal, ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl5, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl5.SuspendLayout()
        CType(TextEdit4.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl3, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl3.SuspendLayout()
        CType(TextEdit3.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl2, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl2.SuspendLayout()
        CType(TextEdit1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl1, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl1.SuspendLayout()
        CType(TextEdit2.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        CType(fraServidor, ComponentModel.ISupportInitialize).BeginInit()
        fraServidor.SuspendLayout()
        CType(GroupControl8, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl8.SuspendLayout()
        CType(RadioGroup1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupControl4
        ' 
        GroupControl4.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl4.AppearanceCaption.ForeColor = Color.Navy
        GroupControl4.AppearanceCaption.Options.UseFont = True
        GroupControl4.AppearanceCaption.Options.UseForeColor = True
        GroupControl4.Controls.Add(TextEdit5)
        GroupControl4.Dock = DockStyle.Left
        GroupControl4.Location = New Point(430, 2)
        GroupControl4.Name = "GroupControl4"
        GroupControl4.Size = New Size(170, 53)
        GroupControl4.TabIndex = 10
        GroupControl4.Text = "Senha"
        ' 
        ' TextEdit5
        ' 
        TextEdit5.DataBindings.Add(New Binding("Text", ParametrosBindingSource, "senha_banco", True))
        TextEdit5.Dock = DockStyle.Fill
        TextEdit5.EnterMoveNextControl = True
        TextEdit5.Location = New Point(2, 22)
        TextEdit5.Name = "TextEdit5"
        TextEdit5.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextEdit5.Properties.Appearance.Options.UseFont = True
        TextEdit5.Properties.MaxLength = 30
        TextEdit5.Properties.PasswordChar = "*"c
        TextEdit5.Size = New Size(166, 28)
        TextEdit5.TabIndex = 11
        ' 
        ' ParametrosBindingSource
        ' 
        ParametrosBindingSource.DataMember = "parametros"
        ParametrosBindingSource.DataSource = DsLocal
        ' 
        ' DsLocal
        ' 
        DsLocal.DataSetName = "dsLocal"
        DsLocal.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' 
        ' GroupControl5
        ' 
        GroupControl5.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl5.AppearanceCaption.ForeColor = Color.Navy
        GroupControl5.AppearanceCaption.Options.UseFont = True
        GroupControl5.AppearanceCaption.Options.UseForeColor = True
        GroupControl5.Controls.Add(TextEdit4)
        GroupControl5.Dock = DockStyle.Left
        GroupControl5.Location = New Point(338, 2)
        GroupControl5.Name = "GroupControl5"
        GroupControl5.Size = New Size(92, 53)
        GroupControl5.TabIndex = 8
        GroupControl5.Text = "Usuário"
        ' 
        ' TextEdit4
        ' 
        TextEdit4.DataBindings.Add(New Binding("Text", ParametrosBindingSource, "usuario_banco", True))
        TextEdit4.Dock = DockStyle.Fill
        TextEdit4.EditValue = ""
        TextEdit4.EnterMoveNextControl = True
        TextEdit4.Location = New Point(2, 22)
        TextEdit4.Name = "TextEdit4"
        TextEdit4.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextEdit4.Properties.Appearance.Options.UseFont = True
        TextEdit4.Properties.MaxLength = 15
        TextEdit4.Size = New Size(88, 28)
        TextEdit4.TabIndex = 9
        ' 
        ' GroupControl3
        ' 
        GroupControl3.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl3.AppearanceCaption.ForeColor = Color.Navy
        GroupControl3.AppearanceCaption.Options.UseFont = True
        GroupControl3.AppearanceCaption.Options.UseForeColor = True
        GroupControl3.Controls.Add(TextEdit3)
        GroupControl3.Dock = DockStyle.Right
        GroupControl3.Location = New Point(338, 2)
        GroupControl3.Name = "GroupControl3"
        GroupControl3.Size = New Size(331, 79)
        GroupControl3.TabIndex = 3
        GroupControl3.Text = "Número de Registro do Cliente"
        ' 
        ' TextEdit3
        ' 
        TextEdit3.DataBindings.Add(New Binding("Text", ParametrosBindingSource, "nome_banco", True))
        TextEdit3.EditValue = ""
        TextEdit3.EnterMoveNextControl = True
        TextEdit3.Location = New Point(6, 26)
        TextEdit3.Name = "TextEdit3"
        TextEdit3.Properties.Appearance.Font = New Font("Tahoma", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextEdit3.Properties.Appearance.Options.UseFont = True
        TextEdit3.Properties.MaxLength = 7
        TextEdit3.Size = New Size(320, 48)
        TextEdit3.TabIndex = 4
        ' 
        ' GroupControl2
        ' 
        GroupControl2.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl2.AppearanceCaption.ForeColor = Color.Navy
        GroupControl2.AppearanceCaption.Options.UseFont = True
        GroupControl2.AppearanceCaption.Options.UseForeColor = True
        GroupControl2.Controls.Add(TextEdit1)
        GroupControl2.Dock = DockStyle.Fill
        GroupControl2.Location = New Point(600, 2)
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Size = New Size(69, 53)
        GroupControl2.TabIndex = 12
        GroupControl2.Text = "Porta"
        ' 
        ' TextEdit1
        ' 
        TextEdit1.DataBindings.Add(New Binding("Text", ParametrosBindingSource, "porta_banco", True))
        TextEdit1.Dock = DockStyle.Fill
        TextEdit1.EditValue = ""
        TextEdit1.EnterMoveNextControl = True
        TextEdit1.Location = New Point(2, 22)
        TextEdit1.Name = "TextEdit1"
        TextEdit1.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextEdit1.Properties.Appearance.Options.UseFont = True
        TextEdit1.Properties.MaxLength = 10
        TextEdit1.Size = New Size(65, 28)
        TextEdit1.TabIndex = 13
        ' 
        ' GroupControl1
        ' 
        GroupControl1.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl1.AppearanceCaption.ForeColor = Color.Navy
        GroupControl1.AppearanceCaption.Options.UseFont = True
        GroupControl1.AppearanceCaption.Options.UseForeColor = True
        GroupControl1.Controls.Add(TextEdit2)
        GroupControl1.Dock = DockStyle.Left
        GroupControl1.Location = New Point(2, 2)
        GroupControl1.Name = "GroupControl1"
        GroupControl1.Size = New Size(336, 53)
        GroupControl1.TabIndex = 6
        GroupControl1.Text = "Nome do Servidor SQL"
        ' 
        ' TextEdit2
        ' 
        TextEdit2.DataBindings.Add(New Binding("Text", ParametrosBindingSource, "endereco_banco", True))
        TextEdit2.Dock = DockStyle.Fill
        TextEdit2.EditValue = ""
        TextEdit2.EnterMoveNextControl = True
        TextEdit2.Location = New Point(2, 22)
        TextEdit2.Name = "TextEdit2"
        TextEdit2.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextEdit2.Properties.Appearance.Options.UseFont = True
        TextEdit2.Properties.MaxLength = 100
        TextEdit2.Size = New Size(332, 28)
        TextEdit2.TabIndex = 7
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(SimpleButton1)
        PanelControl2.Controls.Add(SimpleButton2)
        PanelControl2.Dock = DockStyle.Bottom
        PanelControl2.Location = New Point(0, 141)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(671, 80)
        PanelControl2.TabIndex = 18
        ' 
        ' SimpleButton1
        ' 
        SimpleButton1.Appearance.Options.UseTextOptions = True
        SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SimpleButton1.Dock = DockStyle.Right
        SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton1.Location = New Point(599, 2)
        SimpleButton1.Name = "SimpleButton1"
        SimpleButton1.Size = New Size(70, 76)
        SimpleButton1.TabIndex = 20
        SimpleButton1.Text = "Sair"
        ' 
        ' SimpleButton2
        ' 
        SimpleButton2.Appearance.Options.UseTextOptions = True
        SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SimpleButton2.Dock = DockStyle.Left
        SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton2.Location = New Point(2, 2)
        SimpleButton2.Name = "SimpleButton2"
        SimpleButton2.Size = New Size(70, 76)
        SimpleButton2.TabIndex = 19
        SimpleButton2.Text = "Salvar"
        ' 
        ' fraServidor
        ' 
        fraServidor.Controls.Add(GroupControl2)
        fraServidor.Controls.Add(GroupControl4)
        fraServidor.Controls.Add(GroupControl5)
        fraServidor.Controls.Add(GroupControl1)
        fraServidor.Dock = DockStyle.Top
        fraServidor.Location = New Point(0, 83)
        fraServidor.Name = "fraServidor"
        fraServidor.Size = New Size(671, 57)
        fraServidor.TabIndex = 5
        ' 
        ' GroupControl8
        ' 
        GroupControl8.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl8.AppearanceCaption.ForeColor = Color.Navy
        GroupControl8.AppearanceCaption.Options.UseFont = True
        GroupControl8.AppearanceCaption.Options.UseForeColor = True
        GroupControl8.Controls.Add(RadioGroup1)
        GroupControl8.Dock = DockStyle.Fill
        GroupControl8.Location = New Point(2, 2)
        GroupControl8.Name = "GroupControl8"
        GroupControl8.Size = New Size(336, 79)
        GroupControl8.TabIndex = 1
        GroupControl8.Text = "Tipo de Conexão"
        ' 
        ' RadioGroup1
        ' 
        RadioGroup1.DataBindings.Add(New Binding("EditValue", ParametrosBindingSource, "tipo_conexao", True))
        RadioGroup1.Dock = DockStyle.Fill
        RadioGroup1.EnterMoveNextControl = True
        RadioGroup1.Location = New Point(2, 22)
        RadioGroup1.Name = "RadioGroup1"
        RadioGroup1.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RadioGroup1.Properties.Appearance.ForeColor = Color.Navy
        RadioGroup1.Properties.Appearance.Options.UseFont = True
        RadioGroup1.Properties.Appearance.Options.UseForeColor = True
        RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Conexão Direta"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Via WebService")})
        RadioGroup1.Size = New Size(332, 55)
        RadioGroup1.TabIndex = 2
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(GroupControl8)
        PanelControl1.Controls.Add(GroupControl3)
        PanelControl1.Dock = DockStyle.Top
        PanelControl1.Location = New Point(0, 0)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(671, 83)
        PanelControl1.TabIndex = 0
        ' 
        ' frmInicial
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(671, 221)
        Controls.Add(fraServidor)
        Controls.Add(PanelControl1)
        Controls.Add(PanelControl2)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmInicial"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Configurações de Conexão LordaNor (Retaguarda)"
        CType(GroupControl4, ComponentModel.ISupportInitialize).EndInit()
        GroupControl4.ResumeLayout(False)
        CType(TextEdit5.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(ParametrosBindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(DsLocal, ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl5, ComponentModel.ISupportInitialize).EndInit()
        GroupControl5.ResumeLayout(False)
        CType(TextEdit4.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl3, ComponentModel.ISupportInitialize).EndInit()
        GroupControl3.ResumeLayout(False)
        CType(TextEdit3.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl2, ComponentModel.ISupportInitialize).EndInit()
        GroupControl2.ResumeLayout(False)
        CType(TextEdit1.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl1, ComponentModel.ISupportInitialize).EndInit()
        GroupControl1.ResumeLayout(False)
        CType(TextEdit2.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(fraServidor, ComponentModel.ISupportInitialize).EndInit()
        fraServidor.ResumeLayout(False)
        CType(GroupControl8, ComponentModel.ISupportInitialize).EndInit()
        GroupControl8.ResumeLayout(False)
        CType(RadioGroup1.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraServidor As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ParametrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLocal As ObraTo.dsLocal
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
End Namespace
