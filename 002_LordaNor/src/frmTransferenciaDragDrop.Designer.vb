<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferenciaDragDrop
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransferenciaDragDrop))
        Me.fraOrigem = New DevExpress.XtraEditors.GroupControl()
        Me.lblOrigem = New DevExpress.XtraEditors.LabelControl()
        Me.fraDestino = New DevExpress.XtraEditors.GroupControl()
        Me.lblDestino = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDestinoOrigem = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOrigemDestino = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTamanho = New DevExpress.XtraEditors.LabelControl()
        Me.lblModeloCor = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraOrigem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOrigem.SuspendLayout()
        CType(Me.fraDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDestino.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraOrigem
        '
        Me.fraOrigem.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOrigem.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraOrigem.AppearanceCaption.Options.UseFont = True
        Me.fraOrigem.AppearanceCaption.Options.UseForeColor = True
        Me.fraOrigem.Controls.Add(Me.lblOrigem)
        Me.fraOrigem.Location = New System.Drawing.Point(8, 71)
        Me.fraOrigem.Name = "fraOrigem"
        Me.fraOrigem.Size = New System.Drawing.Size(130, 86)
        Me.fraOrigem.TabIndex = 1
        Me.fraOrigem.Text = "Origem"
        '
        'lblOrigem
        '
        Me.lblOrigem.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigem.Appearance.Options.UseFont = True
        Me.lblOrigem.Appearance.Options.UseTextOptions = True
        Me.lblOrigem.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOrigem.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOrigem.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOrigem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrigem.Location = New System.Drawing.Point(2, 22)
        Me.lblOrigem.Name = "lblOrigem"
        Me.lblOrigem.Size = New System.Drawing.Size(126, 62)
        Me.lblOrigem.TabIndex = 0
        Me.lblOrigem.Text = "99"
        '
        'fraDestino
        '
        Me.fraDestino.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDestino.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDestino.AppearanceCaption.Options.UseFont = True
        Me.fraDestino.AppearanceCaption.Options.UseForeColor = True
        Me.fraDestino.Controls.Add(Me.lblDestino)
        Me.fraDestino.Location = New System.Drawing.Point(190, 71)
        Me.fraDestino.Name = "fraDestino"
        Me.fraDestino.Size = New System.Drawing.Size(130, 86)
        Me.fraDestino.TabIndex = 2
        Me.fraDestino.Text = "Destino"
        '
        'lblDestino
        '
        Me.lblDestino.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDestino.Appearance.Options.UseFont = True
        Me.lblDestino.Appearance.Options.UseTextOptions = True
        Me.lblDestino.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDestino.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDestino.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDestino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDestino.Location = New System.Drawing.Point(2, 22)
        Me.lblDestino.Name = "lblDestino"
        Me.lblDestino.Size = New System.Drawing.Size(126, 62)
        Me.lblDestino.TabIndex = 1
        Me.lblDestino.Text = "99"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(8, 164)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(53, 53)
        Me.SimpleButton4.TabIndex = 5
        '
        'cmdDestinoOrigem
        '
        Me.cmdDestinoOrigem.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdDestinoOrigem.ImageOptions.SvgImage = CType(resources.GetObject("cmdDestinoOrigem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDestinoOrigem.Location = New System.Drawing.Point(144, 117)
        Me.cmdDestinoOrigem.Name = "cmdDestinoOrigem"
        Me.cmdDestinoOrigem.Size = New System.Drawing.Size(40, 40)
        Me.cmdDestinoOrigem.TabIndex = 4
        '
        'cmdOrigemDestino
        '
        Me.cmdOrigemDestino.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdOrigemDestino.ImageOptions.SvgImage = CType(resources.GetObject("cmdOrigemDestino.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOrigemDestino.Location = New System.Drawing.Point(144, 71)
        Me.cmdOrigemDestino.Name = "cmdOrigemDestino"
        Me.cmdOrigemDestino.Size = New System.Drawing.Size(40, 40)
        Me.cmdOrigemDestino.TabIndex = 3
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(267, 164)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(53, 53)
        Me.SimpleButton1.TabIndex = 0
        '
        'lblTamanho
        '
        Me.lblTamanho.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTamanho.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTamanho.Appearance.Options.UseFont = True
        Me.lblTamanho.Appearance.Options.UseForeColor = True
        Me.lblTamanho.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTamanho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTamanho.Location = New System.Drawing.Point(2, 22)
        Me.lblTamanho.Name = "lblTamanho"
        Me.lblTamanho.Padding = New System.Windows.Forms.Padding(5)
        Me.lblTamanho.Size = New System.Drawing.Size(126, 25)
        Me.lblTamanho.TabIndex = 6
        Me.lblTamanho.Text = "Tamanho:"
        '
        'lblModeloCor
        '
        Me.lblModeloCor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeloCor.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblModeloCor.Appearance.Options.UseFont = True
        Me.lblModeloCor.Appearance.Options.UseForeColor = True
        Me.lblModeloCor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblModeloCor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblModeloCor.Location = New System.Drawing.Point(2, 22)
        Me.lblModeloCor.Name = "lblModeloCor"
        Me.lblModeloCor.Padding = New System.Windows.Forms.Padding(5)
        Me.lblModeloCor.Size = New System.Drawing.Size(172, 25)
        Me.lblModeloCor.TabIndex = 7
        Me.lblModeloCor.Text = "LabelControl3"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblModeloCor)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 16)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(176, 49)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Text = "Cor"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblTamanho)
        Me.GroupControl2.Location = New System.Drawing.Point(190, 16)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(130, 49)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Tamanho"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SimpleButton2.Location = New System.Drawing.Point(-1, -1)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(15, 16)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "X"
        '
        'frmTransferenciaDragDrop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 224)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.cmdDestinoOrigem)
        Me.Controls.Add(Me.cmdOrigemDestino)
        Me.Controls.Add(Me.fraDestino)
        Me.Controls.Add(Me.fraOrigem)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmTransferenciaDragDrop"
        Me.ShowInTaskbar = False
        CType(Me.fraOrigem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOrigem.ResumeLayout(False)
        CType(Me.fraDestino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDestino.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraOrigem As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDestino As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdOrigemDestino As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDestinoOrigem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblOrigem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDestino As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTamanho As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblModeloCor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
