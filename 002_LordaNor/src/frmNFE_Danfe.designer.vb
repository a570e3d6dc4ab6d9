<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_Danfe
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
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        Me.fraPDF = New DevExpress.XtraEditors.GroupControl()
        Me.lblPDF = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.fraXML = New DevExpress.XtraEditors.GroupControl()
        Me.lblXML = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPDF.SuspendLayout()
        CType(Me.fraXML, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraXML.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.txtChaveAcesso)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(880, 69)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Chave de Acesso"
        '
        'txtChaveAcesso
        '
        Me.txtChaveAcesso.Location = New System.Drawing.Point(12, 31)
        Me.txtChaveAcesso.Name = "txtChaveAcesso"
        Me.txtChaveAcesso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveAcesso.Properties.Appearance.Options.UseFont = True
        Me.txtChaveAcesso.Size = New System.Drawing.Size(858, 32)
        Me.txtChaveAcesso.TabIndex = 0
        '
        'fraPDF
        '
        Me.fraPDF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPDF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPDF.AppearanceCaption.Options.UseFont = True
        Me.fraPDF.AppearanceCaption.Options.UseForeColor = True
        Me.fraPDF.Controls.Add(Me.lblPDF)
        Me.fraPDF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPDF.Location = New System.Drawing.Point(0, 73)
        Me.fraPDF.Name = "fraPDF"
        Me.fraPDF.Size = New System.Drawing.Size(884, 110)
        Me.fraPDF.TabIndex = 23
        Me.fraPDF.Text = "DownLoad PDF"
        '
        'lblPDF
        '
        Me.lblPDF.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDF.Appearance.Options.UseFont = True
        Me.lblPDF.Appearance.Options.UseTextOptions = True
        Me.lblPDF.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPDF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPDF.Location = New System.Drawing.Point(2, 22)
        Me.lblPDF.Name = "lblPDF"
        Me.lblPDF.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblPDF.Size = New System.Drawing.Size(880, 86)
        Me.lblPDF.TabIndex = 0
        Me.lblPDF.Text = "HyperlinkLabelControl1"
        '
        'fraXML
        '
        Me.fraXML.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraXML.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraXML.AppearanceCaption.Options.UseFont = True
        Me.fraXML.AppearanceCaption.Options.UseForeColor = True
        Me.fraXML.Controls.Add(Me.lblXML)
        Me.fraXML.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraXML.Location = New System.Drawing.Point(0, 183)
        Me.fraXML.Name = "fraXML"
        Me.fraXML.Size = New System.Drawing.Size(884, 110)
        Me.fraXML.TabIndex = 24
        Me.fraXML.Text = "DownLoad XML"
        '
        'lblXML
        '
        Me.lblXML.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXML.Appearance.Options.UseFont = True
        Me.lblXML.Appearance.Options.UseTextOptions = True
        Me.lblXML.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblXML.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblXML.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblXML.Location = New System.Drawing.Point(2, 22)
        Me.lblXML.Name = "lblXML"
        Me.lblXML.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblXML.Size = New System.Drawing.Size(880, 86)
        Me.lblXML.TabIndex = 1
        Me.lblXML.Text = "HyperlinkLabelControl2"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(884, 73)
        Me.PanelControl1.TabIndex = 25
        '
        'frmNFE_Danfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 295)
        Me.Controls.Add(Me.fraXML)
        Me.Controls.Add(Me.fraPDF)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFE_Danfe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DANFE"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPDF.ResumeLayout(False)
        CType(Me.fraXML, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraXML.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPDF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraXML As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPDF As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents lblXML As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
End Class
