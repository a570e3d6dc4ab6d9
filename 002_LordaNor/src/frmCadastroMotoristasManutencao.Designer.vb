<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroMotoristasManutencao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroMotoristasManutencao))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(335, 69)
        Me.PanelControl2.TabIndex = 2
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(268, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 4
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 3
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.txtDescricao)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(335, 55)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Nome"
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
        Me.txtDescricao.Properties.MaxLength = 15
        Me.txtDescricao.Size = New System.Drawing.Size(331, 28)
        Me.txtDescricao.TabIndex = 1
        '
        'frmCadastroMotoristasManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 125)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCadastroMotoristasManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cadastro de Motoristas"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
End Class
