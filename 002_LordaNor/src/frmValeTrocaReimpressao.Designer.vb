<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmValeTrocaReimpressao
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmValeTrocaReimpressao))
        GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        optLiberaImp = New DevExpress.XtraEditors.RadioGroup()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        optLiberaComp = New DevExpress.XtraEditors.RadioGroup()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(GroupControl1, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl1.SuspendLayout()
        CType(optLiberaImp.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(GroupControl2, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl2.SuspendLayout()
        CType(optLiberaComp.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupControl1
        ' 
        GroupControl1.AppearanceCaption.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl1.AppearanceCaption.ForeColor = Color.Navy
        GroupControl1.AppearanceCaption.Options.UseFont = True
        GroupControl1.AppearanceCaption.Options.UseForeColor = True
        GroupControl1.Controls.Add(optLiberaImp)
        GroupControl1.Dock = DockStyle.Left
        GroupControl1.Location = New Point(2, 2)
        GroupControl1.Name = "GroupControl1"
        GroupControl1.Size = New Size(320, 60)
        GroupControl1.TabIndex = 6
        GroupControl1.Text = "Liberar Reimpressão do Vale Troca"
        ' 
        ' optLiberaImp
        ' 
        optLiberaImp.Dock = DockStyle.Fill
        optLiberaImp.Location = New Point(2, 22)
        optLiberaImp.Name = "optLiberaImp"
        optLiberaImp.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optLiberaImp.Properties.Appearance.Options.UseFont = True
        optLiberaImp.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim")})
        optLiberaImp.Size = New Size(316, 36)
        optLiberaImp.TabIndex = 6
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(GroupControl2)
        PanelControl1.Controls.Add(GroupControl1)
        PanelControl1.Dock = DockStyle.Top
        PanelControl1.Location = New Point(0, 0)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(644, 64)
        PanelControl1.TabIndex = 7
        ' 
        ' GroupControl2
        ' 
        GroupControl2.AppearanceCaption.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl2.AppearanceCaption.ForeColor = Color.Navy
        GroupControl2.AppearanceCaption.Options.UseFont = True
        GroupControl2.AppearanceCaption.Options.UseForeColor = True
        GroupControl2.Controls.Add(optLiberaComp)
        GroupControl2.Dock = DockStyle.Fill
        GroupControl2.Location = New Point(322, 2)
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Size = New Size(320, 60)
        GroupControl2.TabIndex = 7
        GroupControl2.Text = "Liberar Reimpressão do Comprovante"
        ' 
        ' optLiberaComp
        ' 
        optLiberaComp.Dock = DockStyle.Fill
        optLiberaComp.Location = New Point(2, 22)
        optLiberaComp.Name = "optLiberaComp"
        optLiberaComp.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optLiberaComp.Properties.Appearance.Options.UseFont = True
        optLiberaComp.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim")})
        optLiberaComp.Size = New Size(316, 36)
        optLiberaComp.TabIndex = 6
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(SimpleButton6)
        PanelControl2.Controls.Add(cmdConfirma)
        PanelControl2.Dock = DockStyle.Fill
        PanelControl2.Location = New Point(0, 64)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(644, 69)
        PanelControl2.TabIndex = 9
        ' 
        ' SimpleButton6
        ' 
        SimpleButton6.Appearance.Options.UseTextOptions = True
        SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SimpleButton6.Dock = DockStyle.Right
        SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton6.Location = New Point(577, 2)
        SimpleButton6.Name = "SimpleButton6"
        SimpleButton6.Size = New Size(65, 65)
        SimpleButton6.TabIndex = 9
        SimpleButton6.Text = "Cancela"
        ' 
        ' cmdConfirma
        ' 
        cmdConfirma.Appearance.Options.UseTextOptions = True
        cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        cmdConfirma.Dock = DockStyle.Left
        cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdConfirma.Location = New Point(2, 2)
        cmdConfirma.Name = "cmdConfirma"
        cmdConfirma.Size = New Size(65, 65)
        cmdConfirma.TabIndex = 8
        cmdConfirma.Text = "Confirma"
        ' 
        ' frmValeTrocaReimpressao
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(644, 133)
        Controls.Add(PanelControl2)
        Controls.Add(PanelControl1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmValeTrocaReimpressao"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Reimpressão"
        CType(GroupControl1, ComponentModel.ISupportInitialize).EndInit()
        GroupControl1.ResumeLayout(False)
        CType(optLiberaImp.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(GroupControl2, ComponentModel.ISupportInitialize).EndInit()
        GroupControl2.ResumeLayout(False)
        CType(optLiberaComp.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optLiberaImp As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optLiberaComp As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
