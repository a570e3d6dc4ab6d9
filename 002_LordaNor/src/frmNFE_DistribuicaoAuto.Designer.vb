<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmNFE_DistribuicaoAuto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_DistribuicaoAuto))
        Me.fraTopo = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.btnParar = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnIniciar = New DevExpress.XtraEditors.SimpleButton()
        Me.fraVermelho = New DevExpress.XtraEditors.PanelControl()
        Me.lblInicio = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTopo
        '
        Me.fraTopo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fraTopo.Appearance.Options.UseBackColor = True
        Me.fraTopo.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.fraTopo.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraTopo.AppearanceCaption.Options.UseFont = True
        Me.fraTopo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTopo.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.fraTopo.AppearanceDescription.ForeColor = System.Drawing.Color.Black
        Me.fraTopo.AppearanceDescription.Options.UseFont = True
        Me.fraTopo.AppearanceDescription.Options.UseForeColor = True
        Me.fraTopo.Caption = "Distribuição DF-e em Sincronização Automática com Sefaz"
        Me.fraTopo.Description = "Processando..."
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraTopo.ImageHorzOffset = 20
        Me.fraTopo.Location = New System.Drawing.Point(0, 0)
        Me.fraTopo.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(598, 164)
        Me.fraTopo.TabIndex = 1
        Me.fraTopo.Text = "progressPanel1"
        '
        'btnParar
        '
        Me.btnParar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParar.Appearance.Options.UseFont = True
        Me.btnParar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnParar.ImageOptions.SvgImage = CType(resources.GetObject("btnParar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnParar.Location = New System.Drawing.Point(465, 2)
        Me.btnParar.Name = "btnParar"
        Me.btnParar.Size = New System.Drawing.Size(131, 52)
        Me.btnParar.TabIndex = 2
        Me.btnParar.Text = "Interromper"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnIniciar)
        Me.PanelControl1.Controls.Add(Me.btnParar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 164)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(598, 56)
        Me.PanelControl1.TabIndex = 3
        '
        'btnIniciar
        '
        Me.btnIniciar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIniciar.Appearance.Options.UseFont = True
        Me.btnIniciar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnIniciar.ImageOptions.SvgImage = CType(resources.GetObject("btnIniciar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnIniciar.Location = New System.Drawing.Point(2, 2)
        Me.btnIniciar.Name = "btnIniciar"
        Me.btnIniciar.Size = New System.Drawing.Size(131, 52)
        Me.btnIniciar.TabIndex = 3
        Me.btnIniciar.Text = "Iniciar"
        '
        'fraVermelho
        '
        Me.fraVermelho.Appearance.BackColor = System.Drawing.Color.RoyalBlue
        Me.fraVermelho.Appearance.Options.UseBackColor = True
        Me.fraVermelho.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraVermelho.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraVermelho.Location = New System.Drawing.Point(0, 159)
        Me.fraVermelho.Name = "fraVermelho"
        Me.fraVermelho.Size = New System.Drawing.Size(598, 5)
        Me.fraVermelho.TabIndex = 4
        '
        'lblInicio
        '
        Me.lblInicio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInicio.Appearance.Options.UseFont = True
        Me.lblInicio.Appearance.Options.UseTextOptions = True
        Me.lblInicio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblInicio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblInicio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInicio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInicio.Location = New System.Drawing.Point(0, 0)
        Me.lblInicio.Name = "lblInicio"
        Me.lblInicio.Size = New System.Drawing.Size(598, 159)
        Me.lblInicio.TabIndex = 5
        Me.lblInicio.Text = "Pressione o botão Iniciar para Sincronizar com Sefaz"
        '
        'frmNFE_DistribuicaoAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 220)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblInicio)
        Me.Controls.Add(Me.fraVermelho)
        Me.Controls.Add(Me.fraTopo)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmNFE_DistribuicaoAuto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sincronização Automática DF-e"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents fraTopo As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnParar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraVermelho As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnIniciar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInicio As DevExpress.XtraEditors.LabelControl
End Class
