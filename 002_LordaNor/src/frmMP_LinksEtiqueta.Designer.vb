<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_LinksEtiqueta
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
        Me.fraDoc1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDoc1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.fraDoc2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDoc2 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.fraDoc3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDoc3 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        CType(Me.fraDoc1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDoc1.SuspendLayout()
        CType(Me.fraDoc2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDoc2.SuspendLayout()
        CType(Me.fraDoc3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDoc3.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraDoc1
        '
        Me.fraDoc1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDoc1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDoc1.AppearanceCaption.Options.UseFont = True
        Me.fraDoc1.AppearanceCaption.Options.UseForeColor = True
        Me.fraDoc1.Controls.Add(Me.lblDoc1)
        Me.fraDoc1.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDoc1.Location = New System.Drawing.Point(0, 0)
        Me.fraDoc1.Name = "fraDoc1"
        Me.fraDoc1.Size = New System.Drawing.Size(784, 65)
        Me.fraDoc1.TabIndex = 24
        Me.fraDoc1.Text = "Documento 1"
        '
        'lblDoc1
        '
        Me.lblDoc1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoc1.Appearance.Options.UseFont = True
        Me.lblDoc1.Appearance.Options.UseTextOptions = True
        Me.lblDoc1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDoc1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDoc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDoc1.Location = New System.Drawing.Point(2, 25)
        Me.lblDoc1.Name = "lblDoc1"
        Me.lblDoc1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblDoc1.Size = New System.Drawing.Size(780, 38)
        Me.lblDoc1.TabIndex = 0
        Me.lblDoc1.Text = "link1"
        '
        'fraDoc2
        '
        Me.fraDoc2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDoc2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDoc2.AppearanceCaption.Options.UseFont = True
        Me.fraDoc2.AppearanceCaption.Options.UseForeColor = True
        Me.fraDoc2.Controls.Add(Me.lblDoc2)
        Me.fraDoc2.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDoc2.Location = New System.Drawing.Point(0, 65)
        Me.fraDoc2.Name = "fraDoc2"
        Me.fraDoc2.Size = New System.Drawing.Size(784, 65)
        Me.fraDoc2.TabIndex = 25
        Me.fraDoc2.Text = "Documento 2"
        '
        'lblDoc2
        '
        Me.lblDoc2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoc2.Appearance.Options.UseFont = True
        Me.lblDoc2.Appearance.Options.UseTextOptions = True
        Me.lblDoc2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDoc2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDoc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDoc2.Location = New System.Drawing.Point(2, 25)
        Me.lblDoc2.Name = "lblDoc2"
        Me.lblDoc2.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblDoc2.Size = New System.Drawing.Size(780, 38)
        Me.lblDoc2.TabIndex = 0
        Me.lblDoc2.Text = "link2"
        '
        'fraDoc3
        '
        Me.fraDoc3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDoc3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDoc3.AppearanceCaption.Options.UseFont = True
        Me.fraDoc3.AppearanceCaption.Options.UseForeColor = True
        Me.fraDoc3.Controls.Add(Me.lblDoc3)
        Me.fraDoc3.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDoc3.Location = New System.Drawing.Point(0, 130)
        Me.fraDoc3.Name = "fraDoc3"
        Me.fraDoc3.Size = New System.Drawing.Size(784, 65)
        Me.fraDoc3.TabIndex = 26
        Me.fraDoc3.Text = "Documento 3"
        '
        'lblDoc3
        '
        Me.lblDoc3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoc3.Appearance.Options.UseFont = True
        Me.lblDoc3.Appearance.Options.UseTextOptions = True
        Me.lblDoc3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDoc3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDoc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDoc3.Location = New System.Drawing.Point(2, 25)
        Me.lblDoc3.Name = "lblDoc3"
        Me.lblDoc3.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblDoc3.Size = New System.Drawing.Size(780, 38)
        Me.lblDoc3.TabIndex = 0
        Me.lblDoc3.Text = "link2"
        '
        'frmMP_LinksEtiqueta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 197)
        Me.Controls.Add(Me.fraDoc3)
        Me.Controls.Add(Me.fraDoc2)
        Me.Controls.Add(Me.fraDoc1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_LinksEtiqueta"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Documentos para Download"
        CType(Me.fraDoc1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDoc1.ResumeLayout(False)
        CType(Me.fraDoc2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDoc2.ResumeLayout(False)
        CType(Me.fraDoc3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDoc3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraDoc1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDoc1 As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents fraDoc2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDoc2 As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents fraDoc3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDoc3 As DevExpress.XtraEditors.HyperlinkLabelControl
End Class
