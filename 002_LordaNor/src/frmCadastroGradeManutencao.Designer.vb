<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroGradeManutencao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroGradeManutencao))
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        txtNome = New DevExpress.XtraEditors.TextEdit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        CType(GroupControl5, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl5.SuspendLayout()
        CType(txtNome.Properties, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(cmdCancela)
        PanelControl2.Controls.Add(cmdConfirma)
        PanelControl2.Dock = DockStyle.Fill
        PanelControl2.Location = New Point(0, 55)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(284, 69)
        PanelControl2.TabIndex = 4
        ' 
        ' cmdCancela
        ' 
        cmdCancela.Dock = DockStyle.Right
        cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCancela.Location = New Point(217, 2)
        cmdCancela.Name = "cmdCancela"
        cmdCancela.Size = New Size(65, 65)
        cmdCancela.TabIndex = 4
        cmdCancela.Text = "Cancela"
        ' 
        ' cmdConfirma
        ' 
        cmdConfirma.Dock = DockStyle.Left
        cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdConfirma.Location = New Point(2, 2)
        cmdConfirma.Name = "cmdConfirma"
        cmdConfirma.Size = New Size(65, 65)
        cmdConfirma.TabIndex = 3
        cmdConfirma.Text = "Confirma"
        ' 
        ' GroupControl5
        ' 
        GroupControl5.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl5.AppearanceCaption.ForeColor = Color.Navy
        GroupControl5.AppearanceCaption.Options.UseFont = True
        GroupControl5.AppearanceCaption.Options.UseForeColor = True
        GroupControl5.Controls.Add(txtNome)
        GroupControl5.Dock = DockStyle.Top
        GroupControl5.Location = New Point(0, 0)
        GroupControl5.Name = "GroupControl5"
        GroupControl5.Size = New Size(284, 55)
        GroupControl5.TabIndex = 3
        GroupControl5.Text = "Nome"
        ' 
        ' txtNome
        ' 
        txtNome.Dock = DockStyle.Fill
        txtNome.EnterMoveNextControl = True
        txtNome.Location = New Point(2, 22)
        txtNome.Name = "txtNome"
        txtNome.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtNome.Properties.Appearance.Options.UseFont = True
        txtNome.Properties.CharacterCasing = CharacterCasing.Upper
        txtNome.Properties.MaxLength = 15
        txtNome.Size = New Size(280, 28)
        txtNome.TabIndex = 1
        ' 
        ' frmCadastroGradeManutencao
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(284, 124)
        Controls.Add(PanelControl2)
        Controls.Add(GroupControl5)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        Name = "frmCadastroGradeManutencao"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Cadastro de Grades"
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(GroupControl5, ComponentModel.ISupportInitialize).EndInit()
        GroupControl5.ResumeLayout(False)
        CType(txtNome.Properties, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
End Class
