<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompraXML_StatusEscolher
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompraXML_StatusEscolher))
        Me.cmdIgnorar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRecusar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPendente = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'cmdIgnorar
        '
        Me.cmdIgnorar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIgnorar.Appearance.Options.UseFont = True
        Me.cmdIgnorar.Appearance.Options.UseTextOptions = True
        Me.cmdIgnorar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdIgnorar.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.cmdIgnorar.ImageOptions.SvgImage = CType(resources.GetObject("cmdIgnorar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIgnorar.Location = New System.Drawing.Point(88, 12)
        Me.cmdIgnorar.Name = "cmdIgnorar"
        Me.cmdIgnorar.Size = New System.Drawing.Size(70, 95)
        Me.cmdIgnorar.TabIndex = 2
        Me.cmdIgnorar.Text = "Ignorar XML"
        '
        'cmdRecusar
        '
        Me.cmdRecusar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRecusar.Appearance.Options.UseFont = True
        Me.cmdRecusar.Appearance.Options.UseTextOptions = True
        Me.cmdRecusar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdRecusar.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.cmdRecusar.ImageOptions.SvgImage = CType(resources.GetObject("cmdRecusar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRecusar.Location = New System.Drawing.Point(164, 12)
        Me.cmdRecusar.Name = "cmdRecusar"
        Me.cmdRecusar.Size = New System.Drawing.Size(70, 95)
        Me.cmdRecusar.TabIndex = 3
        Me.cmdRecusar.Text = "Recusar XML"
        '
        'cmdSair
        '
        Me.cmdSair.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.Appearance.Options.UseFont = True
        Me.cmdSair.Appearance.Options.UseTextOptions = True
        Me.cmdSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdSair.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Location = New System.Drawing.Point(254, 12)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(70, 95)
        Me.cmdSair.TabIndex = 0
        Me.cmdSair.Text = "Sair"
        '
        'cmdPendente
        '
        Me.cmdPendente.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPendente.Appearance.Options.UseFont = True
        Me.cmdPendente.Appearance.Options.UseTextOptions = True
        Me.cmdPendente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdPendente.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.cmdPendente.ImageOptions.SvgImage = CType(resources.GetObject("cmdPendente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPendente.Location = New System.Drawing.Point(12, 12)
        Me.cmdPendente.Name = "cmdPendente"
        Me.cmdPendente.Size = New System.Drawing.Size(70, 95)
        Me.cmdPendente.TabIndex = 1
        Me.cmdPendente.Text = "XML Pendente"
        '
        'frmCompraXML_StatusEscolher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 127)
        Me.Controls.Add(Me.cmdPendente)
        Me.Controls.Add(Me.cmdSair)
        Me.Controls.Add(Me.cmdRecusar)
        Me.Controls.Add(Me.cmdIgnorar)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCompraXML_StatusEscolher"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trocar Status"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdIgnorar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRecusar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPendente As DevExpress.XtraEditors.SimpleButton
End Class
