<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_AjusteImpostosTrocarValor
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_AjusteImpostosTrocarValor))
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        fraNumero = New DevExpress.XtraEditors.GroupControl()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        calICMS2 = New DevExpress.XtraEditors.CalcEdit()
        GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        calICMS1 = New DevExpress.XtraEditors.CalcEdit()
        PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        calPIS2 = New DevExpress.XtraEditors.CalcEdit()
        GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        calPIS1 = New DevExpress.XtraEditors.CalcEdit()
        GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        calCOFINS2 = New DevExpress.XtraEditors.CalcEdit()
        GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        calCOFINS1 = New DevExpress.XtraEditors.CalcEdit()
        CType(fraNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        fraNumero.SuspendLayout()
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl2.SuspendLayout()
        CType(calICMS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl1.SuspendLayout()
        CType(calICMS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl6.SuspendLayout()
        CType(GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl3.SuspendLayout()
        CType(PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        CType(GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl4.SuspendLayout()
        CType(calPIS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl5.SuspendLayout()
        CType(calPIS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl6.SuspendLayout()
        CType(PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl3.SuspendLayout()
        CType(GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl7.SuspendLayout()
        CType(calCOFINS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl8.SuspendLayout()
        CType(calCOFINS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' fraNumero
        ' 
        fraNumero.AppearanceCaption.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        fraNumero.AppearanceCaption.ForeColor = Color.Navy
        fraNumero.AppearanceCaption.Options.UseFont = True
        fraNumero.AppearanceCaption.Options.UseForeColor = True
        fraNumero.Controls.Add(PanelControl1)
        fraNumero.Dock = DockStyle.Top
        fraNumero.Location = New Point(0, 0)
        fraNumero.Name = "fraNumero"
        fraNumero.Size = New Size(268, 83)
        fraNumero.TabIndex = 0
        fraNumero.Text = "ICMS"
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(GroupControl2)
        PanelControl1.Controls.Add(GroupControl1)
        PanelControl1.Dock = DockStyle.Fill
        PanelControl1.Location = New Point(2, 22)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(264, 59)
        PanelControl1.TabIndex = 6
        ' 
        ' GroupControl2
        ' 
        GroupControl2.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl2.AppearanceCaption.ForeColor = Color.Black
        GroupControl2.AppearanceCaption.Options.UseFont = True
        GroupControl2.AppearanceCaption.Options.UseForeColor = True
        GroupControl2.Controls.Add(calICMS2)
        GroupControl2.Dock = DockStyle.Left
        GroupControl2.Location = New Point(132, 2)
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Size = New Size(130, 55)
        GroupControl2.TabIndex = 1
        GroupControl2.Text = "Para"
        ' 
        ' calICMS2
        ' 
        calICMS2.Dock = DockStyle.Fill
        calICMS2.EditValue = 0D
        calICMS2.EnterMoveNextControl = True
        calICMS2.Location = New Point(2, 22)
        calICMS2.Name = "calICMS2"
        calICMS2.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        calICMS2.Properties.Appearance.Options.UseFont = True
        calICMS2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        calICMS2.Properties.DisplayFormat.FormatString = "n2"
        calICMS2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calICMS2.Properties.EditFormat.FormatString = "n2"
        calICMS2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calICMS2.Properties.Mask.EditMask = "n2"
        calICMS2.Size = New Size(126, 28)
        calICMS2.TabIndex = 17
        ' 
        ' GroupControl1
        ' 
        GroupControl1.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl1.AppearanceCaption.ForeColor = Color.Black
        GroupControl1.AppearanceCaption.Options.UseFont = True
        GroupControl1.AppearanceCaption.Options.UseForeColor = True
        GroupControl1.Controls.Add(calICMS1)
        GroupControl1.Dock = DockStyle.Left
        GroupControl1.Location = New Point(2, 2)
        GroupControl1.Name = "GroupControl1"
        GroupControl1.Size = New Size(130, 55)
        GroupControl1.TabIndex = 0
        GroupControl1.Text = "De"
        ' 
        ' calICMS1
        ' 
        calICMS1.Dock = DockStyle.Fill
        calICMS1.EditValue = 0D
        calICMS1.EnterMoveNextControl = True
        calICMS1.Location = New Point(2, 22)
        calICMS1.Name = "calICMS1"
        calICMS1.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        calICMS1.Properties.Appearance.Options.UseFont = True
        calICMS1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        calICMS1.Properties.DisplayFormat.FormatString = "n2"
        calICMS1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calICMS1.Properties.EditFormat.FormatString = "n2"
        calICMS1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calICMS1.Properties.Mask.EditMask = "n2"
        calICMS1.Size = New Size(126, 28)
        calICMS1.TabIndex = 16
        ' 
        ' PanelControl6
        ' 
        PanelControl6.Controls.Add(SimpleButton1)
        PanelControl6.Controls.Add(cmdCancela)
        PanelControl6.Dock = DockStyle.Bottom
        PanelControl6.Location = New Point(0, 250)
        PanelControl6.Name = "PanelControl6"
        PanelControl6.Size = New Size(268, 69)
        PanelControl6.TabIndex = 3
        ' 
        ' SimpleButton1
        ' 
        SimpleButton1.Dock = DockStyle.Left
        SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton1.Location = New Point(2, 2)
        SimpleButton1.Name = "SimpleButton1"
        SimpleButton1.Size = New Size(64, 65)
        SimpleButton1.TabIndex = 0
        SimpleButton1.Text = "Confirma"
        ' 
        ' cmdCancela
        ' 
        cmdCancela.Dock = DockStyle.Right
        cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCancela.Location = New Point(202, 2)
        cmdCancela.Name = "cmdCancela"
        cmdCancela.Size = New Size(64, 65)
        cmdCancela.TabIndex = 1
        cmdCancela.Text = "Cancela"
        ' 
        ' GroupControl3
        ' 
        GroupControl3.AppearanceCaption.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl3.AppearanceCaption.ForeColor = Color.Navy
        GroupControl3.AppearanceCaption.Options.UseFont = True
        GroupControl3.AppearanceCaption.Options.UseForeColor = True
        GroupControl3.Controls.Add(PanelControl2)
        GroupControl3.Dock = DockStyle.Top
        GroupControl3.Location = New Point(0, 83)
        GroupControl3.Name = "GroupControl3"
        GroupControl3.Size = New Size(268, 83)
        GroupControl3.TabIndex = 1
        GroupControl3.Text = "PIS"
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(GroupControl4)
        PanelControl2.Controls.Add(GroupControl5)
        PanelControl2.Dock = DockStyle.Fill
        PanelControl2.Location = New Point(2, 22)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(264, 59)
        PanelControl2.TabIndex = 6
        ' 
        ' GroupControl4
        ' 
        GroupControl4.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl4.AppearanceCaption.ForeColor = Color.Black
        GroupControl4.AppearanceCaption.Options.UseFont = True
        GroupControl4.AppearanceCaption.Options.UseForeColor = True
        GroupControl4.Controls.Add(calPIS2)
        GroupControl4.Dock = DockStyle.Left
        GroupControl4.Location = New Point(132, 2)
        GroupControl4.Name = "GroupControl4"
        GroupControl4.Size = New Size(130, 55)
        GroupControl4.TabIndex = 1
        GroupControl4.Text = "Para"
        ' 
        ' calPIS2
        ' 
        calPIS2.Dock = DockStyle.Fill
        calPIS2.EditValue = 0D
        calPIS2.EnterMoveNextControl = True
        calPIS2.Location = New Point(2, 22)
        calPIS2.Name = "calPIS2"
        calPIS2.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        calPIS2.Properties.Appearance.Options.UseFont = True
        calPIS2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        calPIS2.Properties.DisplayFormat.FormatString = "n2"
        calPIS2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calPIS2.Properties.EditFormat.FormatString = "n2"
        calPIS2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calPIS2.Properties.Mask.EditMask = "n2"
        calPIS2.Size = New Size(126, 28)
        calPIS2.TabIndex = 17
        ' 
        ' GroupControl5
        ' 
        GroupControl5.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl5.AppearanceCaption.ForeColor = Color.Black
        GroupControl5.AppearanceCaption.Options.UseFont = True
        GroupControl5.AppearanceCaption.Options.UseForeColor = True
        GroupControl5.Controls.Add(calPIS1)
        GroupControl5.Dock = DockStyle.Left
        GroupControl5.Location = New Point(2, 2)
        GroupControl5.Name = "GroupControl5"
        GroupControl5.Size = New Size(130, 55)
        GroupControl5.TabIndex = 0
        GroupControl5.Text = "De"
        ' 
        ' calPIS1
        ' 
        calPIS1.Dock = DockStyle.Fill
        calPIS1.EditValue = 0D
        calPIS1.EnterMoveNextControl = True
        calPIS1.Location = New Point(2, 22)
        calPIS1.Name = "calPIS1"
        calPIS1.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        calPIS1.Properties.Appearance.Options.UseFont = True
        calPIS1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        calPIS1.Properties.DisplayFormat.FormatString = "n2"
        calPIS1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calPIS1.Properties.EditFormat.FormatString = "n2"
        calPIS1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calPIS1.Properties.Mask.EditMask = "n2"
        calPIS1.Size = New Size(126, 28)
        calPIS1.TabIndex = 16
        ' 
        ' GroupControl6
        ' 
        GroupControl6.AppearanceCaption.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl6.AppearanceCaption.ForeColor = Color.Navy
        GroupControl6.AppearanceCaption.Options.UseFont = True
        GroupControl6.AppearanceCaption.Options.UseForeColor = True
        GroupControl6.Controls.Add(PanelControl3)
        GroupControl6.Dock = DockStyle.Top
        GroupControl6.Location = New Point(0, 166)
        GroupControl6.Name = "GroupControl6"
        GroupControl6.Size = New Size(268, 83)
        GroupControl6.TabIndex = 2
        GroupControl6.Text = "COFINS"
        ' 
        ' PanelControl3
        ' 
        PanelControl3.Controls.Add(GroupControl7)
        PanelControl3.Controls.Add(GroupControl8)
        PanelControl3.Dock = DockStyle.Fill
        PanelControl3.Location = New Point(2, 22)
        PanelControl3.Name = "PanelControl3"
        PanelControl3.Size = New Size(264, 59)
        PanelControl3.TabIndex = 6
        ' 
        ' GroupControl7
        ' 
        GroupControl7.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl7.AppearanceCaption.ForeColor = Color.Black
        GroupControl7.AppearanceCaption.Options.UseFont = True
        GroupControl7.AppearanceCaption.Options.UseForeColor = True
        GroupControl7.Controls.Add(calCOFINS2)
        GroupControl7.Dock = DockStyle.Left
        GroupControl7.Location = New Point(132, 2)
        GroupControl7.Name = "GroupControl7"
        GroupControl7.Size = New Size(130, 55)
        GroupControl7.TabIndex = 1
        GroupControl7.Text = "Para"
        ' 
        ' calCOFINS2
        ' 
        calCOFINS2.Dock = DockStyle.Fill
        calCOFINS2.EditValue = 0D
        calCOFINS2.EnterMoveNextControl = True
        calCOFINS2.Location = New Point(2, 22)
        calCOFINS2.Name = "calCOFINS2"
        calCOFINS2.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        calCOFINS2.Properties.Appearance.Options.UseFont = True
        calCOFINS2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        calCOFINS2.Properties.DisplayFormat.FormatString = "n2"
        calCOFINS2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calCOFINS2.Properties.EditFormat.FormatString = "n2"
        calCOFINS2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calCOFINS2.Properties.Mask.EditMask = "n2"
        calCOFINS2.Size = New Size(126, 28)
        calCOFINS2.TabIndex = 17
        ' 
        ' GroupControl8
        ' 
        GroupControl8.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl8.AppearanceCaption.ForeColor = Color.Black
        GroupControl8.AppearanceCaption.Options.UseFont = True
        GroupControl8.AppearanceCaption.Options.UseForeColor = True
        GroupControl8.Controls.Add(calCOFINS1)
        GroupControl8.Dock = DockStyle.Left
        GroupControl8.Location = New Point(2, 2)
        GroupControl8.Name = "GroupControl8"
        GroupControl8.Size = New Size(130, 55)
        GroupControl8.TabIndex = 0
        GroupControl8.Text = "De"
        ' 
        ' calCOFINS1
        ' 
        calCOFINS1.Dock = DockStyle.Fill
        calCOFINS1.EditValue = 0D
        calCOFINS1.EnterMoveNextControl = True
        calCOFINS1.Location = New Point(2, 22)
        calCOFINS1.Name = "calCOFINS1"
        calCOFINS1.Properties.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        calCOFINS1.Properties.Appearance.Options.UseFont = True
        calCOFINS1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        calCOFINS1.Properties.DisplayFormat.FormatString = "n2"
        calCOFINS1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calCOFINS1.Properties.EditFormat.FormatString = "n2"
        calCOFINS1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calCOFINS1.Properties.Mask.EditMask = "n2"
        calCOFINS1.Size = New Size(126, 28)
        calCOFINS1.TabIndex = 16
        ' 
        ' frmNFE_AjusteImpostosTrocarValor
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(268, 319)
        Controls.Add(GroupControl6)
        Controls.Add(GroupControl3)
        Controls.Add(fraNumero)
        Controls.Add(PanelControl6)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmNFE_AjusteImpostosTrocarValor"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Trocar Valor"
        CType(fraNumero, System.ComponentModel.ISupportInitialize).EndInit()
        fraNumero.ResumeLayout(False)
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl2.ResumeLayout(False)
        CType(calICMS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl1.ResumeLayout(False)
        CType(calICMS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl6.ResumeLayout(False)
        CType(GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl3.ResumeLayout(False)
        CType(PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl4.ResumeLayout(False)
        CType(calPIS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl5.ResumeLayout(False)
        CType(calPIS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl6.ResumeLayout(False)
        CType(PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl3.ResumeLayout(False)
        CType(GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl7.ResumeLayout(False)
        CType(calCOFINS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl8.ResumeLayout(False)
        CType(calCOFINS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents fraNumero As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents calICMS2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calICMS1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calPIS2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calPIS1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calCOFINS2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calCOFINS1 As DevExpress.XtraEditors.CalcEdit
End Class
