<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLancarHoraExtraManutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLancarHoraExtraManutencao))
        Dim GroupBoxButton1 As DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton = New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFuncionario = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txt4 = New DevExpress.XtraEditors.TextEdit()
        Me.fraAlmoco2 = New DevExpress.XtraEditors.GroupControl()
        Me.txt3 = New DevExpress.XtraEditors.TextEdit()
        Me.fraAlmoco1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt1 = New DevExpress.XtraEditors.TextEdit()
        Me.chkAlmoco = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAlmoco2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAlmoco2.SuspendLayout()
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAlmoco1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAlmoco1.SuspendLayout()
        CType(Me.txt2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAlmoco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 153)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(520, 69)
        Me.PanelControl2.TabIndex = 1
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(453, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 1
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.lblFuncionario)
        Me.GroupControl5.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar o Dia", True, GroupBoxButton1.ImageOptions, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl5.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(520, 59)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Funcionário"
        '
        'lblFuncionario
        '
        Me.lblFuncionario.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuncionario.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblFuncionario.Appearance.Options.UseFont = True
        Me.lblFuncionario.Appearance.Options.UseForeColor = True
        Me.lblFuncionario.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFuncionario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFuncionario.Location = New System.Drawing.Point(2, 22)
        Me.lblFuncionario.Name = "lblFuncionario"
        Me.lblFuncionario.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblFuncionario.Size = New System.Drawing.Size(516, 35)
        Me.lblFuncionario.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.fraAlmoco2)
        Me.PanelControl1.Controls.Add(Me.fraAlmoco1)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 59)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(520, 59)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txt4)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(389, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(129, 55)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Saída"
        '
        'txt4
        '
        Me.txt4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt4.EditValue = ""
        Me.txt4.EnterMoveNextControl = True
        Me.txt4.Location = New System.Drawing.Point(2, 22)
        Me.txt4.Name = "txt4"
        Me.txt4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Properties.Appearance.Options.UseFont = True
        Me.txt4.Properties.Appearance.Options.UseTextOptions = True
        Me.txt4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txt4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt4.Properties.Mask.EditMask = "\d\d:\d\d"
        Me.txt4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt4.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txt4.Properties.MaxLength = 5
        Me.txt4.Size = New System.Drawing.Size(125, 32)
        Me.txt4.TabIndex = 3
        '
        'fraAlmoco2
        '
        Me.fraAlmoco2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAlmoco2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraAlmoco2.AppearanceCaption.Options.UseFont = True
        Me.fraAlmoco2.AppearanceCaption.Options.UseForeColor = True
        Me.fraAlmoco2.Controls.Add(Me.txt3)
        Me.fraAlmoco2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAlmoco2.Location = New System.Drawing.Point(260, 2)
        Me.fraAlmoco2.Name = "fraAlmoco2"
        Me.fraAlmoco2.Size = New System.Drawing.Size(129, 55)
        Me.fraAlmoco2.TabIndex = 2
        Me.fraAlmoco2.Text = "Retorno Almoço"
        '
        'txt3
        '
        Me.txt3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt3.EditValue = ""
        Me.txt3.EnterMoveNextControl = True
        Me.txt3.Location = New System.Drawing.Point(2, 22)
        Me.txt3.Name = "txt3"
        Me.txt3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Properties.Appearance.Options.UseFont = True
        Me.txt3.Properties.Appearance.Options.UseTextOptions = True
        Me.txt3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txt3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt3.Properties.Mask.EditMask = "\d\d:\d\d"
        Me.txt3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txt3.Properties.MaxLength = 5
        Me.txt3.Size = New System.Drawing.Size(125, 32)
        Me.txt3.TabIndex = 3
        '
        'fraAlmoco1
        '
        Me.fraAlmoco1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAlmoco1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraAlmoco1.AppearanceCaption.Options.UseFont = True
        Me.fraAlmoco1.AppearanceCaption.Options.UseForeColor = True
        Me.fraAlmoco1.Controls.Add(Me.txt2)
        Me.fraAlmoco1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAlmoco1.Location = New System.Drawing.Point(131, 2)
        Me.fraAlmoco1.Name = "fraAlmoco1"
        Me.fraAlmoco1.Size = New System.Drawing.Size(129, 55)
        Me.fraAlmoco1.TabIndex = 1
        Me.fraAlmoco1.Text = "Saída Almoço"
        '
        'txt2
        '
        Me.txt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2.EditValue = ""
        Me.txt2.EnterMoveNextControl = True
        Me.txt2.Location = New System.Drawing.Point(2, 22)
        Me.txt2.Name = "txt2"
        Me.txt2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Properties.Appearance.Options.UseFont = True
        Me.txt2.Properties.Appearance.Options.UseTextOptions = True
        Me.txt2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txt2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt2.Properties.Mask.EditMask = "\d\d:\d\d"
        Me.txt2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txt2.Properties.MaxLength = 5
        Me.txt2.Size = New System.Drawing.Size(125, 32)
        Me.txt2.TabIndex = 3
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txt1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(129, 55)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Entrada"
        '
        'txt1
        '
        Me.txt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt1.EditValue = ""
        Me.txt1.EnterMoveNextControl = True
        Me.txt1.Location = New System.Drawing.Point(2, 22)
        Me.txt1.Name = "txt1"
        Me.txt1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Properties.Appearance.Options.UseFont = True
        Me.txt1.Properties.Appearance.Options.UseTextOptions = True
        Me.txt1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txt1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.Properties.Mask.EditMask = "\d\d:\d\d"
        Me.txt1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txt1.Properties.MaxLength = 5
        Me.txt1.Size = New System.Drawing.Size(125, 32)
        Me.txt1.TabIndex = 2
        '
        'chkAlmoco
        '
        Me.chkAlmoco.Location = New System.Drawing.Point(4, 125)
        Me.chkAlmoco.Name = "chkAlmoco"
        Me.chkAlmoco.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAlmoco.Properties.Appearance.Options.UseFont = True
        Me.chkAlmoco.Properties.Caption = "Sem Saída para Almoço"
        Me.chkAlmoco.Size = New System.Drawing.Size(512, 20)
        Me.chkAlmoco.TabIndex = 4
        '
        'frmLancarHoraExtraManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 222)
        Me.Controls.Add(Me.chkAlmoco)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLancarHoraExtraManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lançar Hora Extra"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAlmoco2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAlmoco2.ResumeLayout(False)
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAlmoco1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAlmoco1.ResumeLayout(False)
        CType(Me.txt2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txt1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAlmoco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblFuncionario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAlmoco2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAlmoco1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkAlmoco As DevExpress.XtraEditors.CheckEdit
End Class
