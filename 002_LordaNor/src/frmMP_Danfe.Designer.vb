<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_Danfe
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
        Dim ButtonImageOptions4 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions5 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblChave = New DevExpress.XtraEditors.LabelControl()
        Me.fraPDF = New DevExpress.XtraEditors.GroupControl()
        Me.lblPDF = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraNota = New DevExpress.XtraEditors.GroupControl()
        Me.lblNota = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCopia = New System.Windows.Forms.RichTextBox()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPDF.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraNota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNota.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblChave)
        Me.GroupControl2.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Copiar Chave de Acesso", True, ButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl2.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(469, 69)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Chave de Acesso"
        '
        'lblChave
        '
        Me.lblChave.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChave.Appearance.Options.UseFont = True
        Me.lblChave.Appearance.Options.UseTextOptions = True
        Me.lblChave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblChave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblChave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblChave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChave.Location = New System.Drawing.Point(2, 22)
        Me.lblChave.Name = "lblChave"
        Me.lblChave.Size = New System.Drawing.Size(465, 45)
        Me.lblChave.TabIndex = 1
        '
        'fraPDF
        '
        Me.fraPDF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPDF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPDF.AppearanceCaption.Options.UseFont = True
        Me.fraPDF.AppearanceCaption.Options.UseForeColor = True
        Me.fraPDF.Controls.Add(Me.lblPDF)
        Me.fraPDF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPDF.Location = New System.Drawing.Point(0, 147)
        Me.fraPDF.Name = "fraPDF"
        Me.fraPDF.Size = New System.Drawing.Size(473, 73)
        Me.fraPDF.TabIndex = 23
        Me.fraPDF.Text = "DownLoad PDF"
        '
        'lblPDF
        '
        Me.lblPDF.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDF.Appearance.Options.UseFont = True
        Me.lblPDF.Appearance.Options.UseTextOptions = True
        Me.lblPDF.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPDF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPDF.Location = New System.Drawing.Point(2, 22)
        Me.lblPDF.Name = "lblPDF"
        Me.lblPDF.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblPDF.Size = New System.Drawing.Size(469, 49)
        Me.lblPDF.TabIndex = 0
        Me.lblPDF.Text = "HyperlinkLabelControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 74)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(473, 73)
        Me.PanelControl1.TabIndex = 25
        '
        'fraNota
        '
        Me.fraNota.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNota.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNota.AppearanceCaption.Options.UseFont = True
        Me.fraNota.AppearanceCaption.Options.UseForeColor = True
        Me.fraNota.Controls.Add(Me.lblNota)
        Me.fraNota.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Copiar Dados", True, ButtonImageOptions5, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraNota.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraNota.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNota.Location = New System.Drawing.Point(0, 0)
        Me.fraNota.Name = "fraNota"
        Me.fraNota.Size = New System.Drawing.Size(473, 74)
        Me.fraNota.TabIndex = 26
        Me.fraNota.Text = "Nº da Nota"
        '
        'lblNota
        '
        Me.lblNota.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNota.Appearance.Options.UseFont = True
        Me.lblNota.Appearance.Options.UseTextOptions = True
        Me.lblNota.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNota.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNota.Location = New System.Drawing.Point(2, 22)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNota.Size = New System.Drawing.Size(469, 50)
        Me.lblNota.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.txtCopia)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 220)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(473, 0)
        Me.GroupControl3.TabIndex = 27
        Me.GroupControl3.Text = "Copiar Dados"
        '
        'txtCopia
        '
        Me.txtCopia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCopia.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopia.Location = New System.Drawing.Point(2, 22)
        Me.txtCopia.Name = "txtCopia"
        Me.txtCopia.Size = New System.Drawing.Size(469, 0)
        Me.txtCopia.TabIndex = 0
        Me.txtCopia.Text = ""
        '
        'frmMP_Danfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 220)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.fraPDF)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraNota)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_Danfe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nota Fiscal"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPDF.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraNota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNota.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPDF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPDF As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents lblChave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraNota As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCopia As RichTextBox
End Class
