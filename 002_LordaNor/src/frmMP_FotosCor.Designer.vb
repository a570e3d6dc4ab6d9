<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_FotosCor : Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_FotosCor))
        Dim GroupBoxButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions4 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions5 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions6 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions7 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions8 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions9 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions10 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions11 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions12 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions13 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions14 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions15 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions16 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions17 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions18 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions19 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GroupBoxButtonImageOptions20 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLink01 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.pctFoto = New System.Windows.Forms.PictureBox()
        Me.fraLink02 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit2 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink03 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit3 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink04 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit4 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink05 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit5 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink06 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit6 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink07 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit7 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink08 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit8 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink09 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit9 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLink10 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit10 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto10 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.fraFoto09 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto08 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.fraFoto07 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto06 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.fraFoto05 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto04 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.fraFoto03 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto02 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.fraFoto01 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink01.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink02.SuspendLayout()
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink03.SuspendLayout()
        CType(Me.MemoEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink04.SuspendLayout()
        CType(Me.MemoEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink05.SuspendLayout()
        CType(Me.MemoEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink06.SuspendLayout()
        CType(Me.MemoEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink07.SuspendLayout()
        CType(Me.MemoEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink08.SuspendLayout()
        CType(Me.MemoEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink09.SuspendLayout()
        CType(Me.MemoEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLink10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLink10.SuspendLayout()
        CType(Me.MemoEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.fraFoto10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto09.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraFoto08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto08.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto07.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraFoto06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto06.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto05.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraFoto04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto04.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto03.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraFoto02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto02.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto01.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSalvar, Me.navCancelar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 101
        Me.NavBarControl1.Size = New System.Drawing.Size(101, 684)
        Me.NavBarControl1.TabIndex = 21
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar"
        Me.navCancelar.ImageOptions.SvgImage = CType(resources.GetObject("navCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelar.Name = "navCancelar"
        '
        'fraLink01
        '
        Me.fraLink01.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink01.AppearanceCaption.Options.UseFont = True
        Me.fraLink01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink01.Controls.Add(Me.MemoEdit1)
        Me.fraLink01.Controls.Add(Me.SimpleButton1)
        Me.fraLink01.Controls.Add(Me.pctFoto)
        Me.fraLink01.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink01.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink01.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink01.Location = New System.Drawing.Point(2, 2)
        Me.fraLink01.Name = "fraLink01"
        Me.fraLink01.Size = New System.Drawing.Size(655, 68)
        Me.fraLink01.TabIndex = 0
        Me.fraLink01.Text = "Link Imagem 01"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.EditValue = ""
        Me.MemoEdit1.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.MaxLength = 750
        Me.MemoEdit1.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit1.TabIndex = 23
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton1.TabIndex = 63
        '
        'pctFoto
        '
        Me.pctFoto.Location = New System.Drawing.Point(5, 28)
        Me.pctFoto.Name = "pctFoto"
        Me.pctFoto.Size = New System.Drawing.Size(39, 37)
        Me.pctFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctFoto.TabIndex = 62
        Me.pctFoto.TabStop = False
        Me.pctFoto.Visible = False
        '
        'fraLink02
        '
        Me.fraLink02.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink02.AppearanceCaption.Options.UseFont = True
        Me.fraLink02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink02.Controls.Add(Me.MemoEdit2)
        Me.fraLink02.Controls.Add(Me.SimpleButton2)
        Me.fraLink02.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink02.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink02.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink02.Location = New System.Drawing.Point(2, 70)
        Me.fraLink02.Name = "fraLink02"
        Me.fraLink02.Size = New System.Drawing.Size(655, 68)
        Me.fraLink02.TabIndex = 1
        Me.fraLink02.Text = "Link Imagem 02"
        '
        'MemoEdit2
        '
        Me.MemoEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit2.EditValue = ""
        Me.MemoEdit2.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit2.Name = "MemoEdit2"
        Me.MemoEdit2.Properties.MaxLength = 750
        Me.MemoEdit2.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit2.TabIndex = 23
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton2.TabIndex = 64
        '
        'fraLink03
        '
        Me.fraLink03.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink03.AppearanceCaption.Options.UseFont = True
        Me.fraLink03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink03.Controls.Add(Me.MemoEdit3)
        Me.fraLink03.Controls.Add(Me.SimpleButton3)
        Me.fraLink03.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink03.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink03.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink03.Location = New System.Drawing.Point(2, 138)
        Me.fraLink03.Name = "fraLink03"
        Me.fraLink03.Size = New System.Drawing.Size(655, 68)
        Me.fraLink03.TabIndex = 2
        Me.fraLink03.Text = "Link Imagem 03"
        '
        'MemoEdit3
        '
        Me.MemoEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit3.EditValue = ""
        Me.MemoEdit3.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit3.Name = "MemoEdit3"
        Me.MemoEdit3.Properties.MaxLength = 750
        Me.MemoEdit3.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit3.TabIndex = 23
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton3.TabIndex = 64
        '
        'fraLink04
        '
        Me.fraLink04.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink04.AppearanceCaption.Options.UseFont = True
        Me.fraLink04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink04.Controls.Add(Me.MemoEdit4)
        Me.fraLink04.Controls.Add(Me.SimpleButton4)
        Me.fraLink04.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink04.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink04.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink04.Location = New System.Drawing.Point(2, 206)
        Me.fraLink04.Name = "fraLink04"
        Me.fraLink04.Size = New System.Drawing.Size(655, 68)
        Me.fraLink04.TabIndex = 3
        Me.fraLink04.Text = "Link Imagem 04"
        '
        'MemoEdit4
        '
        Me.MemoEdit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit4.EditValue = ""
        Me.MemoEdit4.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit4.Name = "MemoEdit4"
        Me.MemoEdit4.Properties.MaxLength = 750
        Me.MemoEdit4.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit4.TabIndex = 23
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton4.TabIndex = 64
        '
        'fraLink05
        '
        Me.fraLink05.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink05.AppearanceCaption.Options.UseFont = True
        Me.fraLink05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink05.Controls.Add(Me.MemoEdit5)
        Me.fraLink05.Controls.Add(Me.SimpleButton5)
        Me.fraLink05.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions5, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink05.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink05.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink05.Location = New System.Drawing.Point(2, 274)
        Me.fraLink05.Name = "fraLink05"
        Me.fraLink05.Size = New System.Drawing.Size(655, 68)
        Me.fraLink05.TabIndex = 4
        Me.fraLink05.Text = "Link Imagem 05"
        '
        'MemoEdit5
        '
        Me.MemoEdit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit5.EditValue = ""
        Me.MemoEdit5.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit5.Name = "MemoEdit5"
        Me.MemoEdit5.Properties.MaxLength = 750
        Me.MemoEdit5.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit5.TabIndex = 23
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton5.TabIndex = 64
        '
        'fraLink06
        '
        Me.fraLink06.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink06.AppearanceCaption.Options.UseFont = True
        Me.fraLink06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink06.Controls.Add(Me.MemoEdit6)
        Me.fraLink06.Controls.Add(Me.SimpleButton6)
        Me.fraLink06.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions6, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink06.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink06.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink06.Location = New System.Drawing.Point(2, 342)
        Me.fraLink06.Name = "fraLink06"
        Me.fraLink06.Size = New System.Drawing.Size(655, 68)
        Me.fraLink06.TabIndex = 5
        Me.fraLink06.Text = "Link Imagem 06"
        '
        'MemoEdit6
        '
        Me.MemoEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit6.EditValue = ""
        Me.MemoEdit6.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit6.Name = "MemoEdit6"
        Me.MemoEdit6.Properties.MaxLength = 750
        Me.MemoEdit6.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit6.TabIndex = 23
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton6.TabIndex = 64
        '
        'fraLink07
        '
        Me.fraLink07.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink07.AppearanceCaption.Options.UseFont = True
        Me.fraLink07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink07.Controls.Add(Me.MemoEdit7)
        Me.fraLink07.Controls.Add(Me.SimpleButton7)
        Me.fraLink07.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions7, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink07.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink07.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink07.Location = New System.Drawing.Point(2, 410)
        Me.fraLink07.Name = "fraLink07"
        Me.fraLink07.Size = New System.Drawing.Size(655, 68)
        Me.fraLink07.TabIndex = 6
        Me.fraLink07.Text = "Link Imagem 07"
        '
        'MemoEdit7
        '
        Me.MemoEdit7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit7.EditValue = ""
        Me.MemoEdit7.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit7.Name = "MemoEdit7"
        Me.MemoEdit7.Properties.MaxLength = 750
        Me.MemoEdit7.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit7.TabIndex = 23
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton7.TabIndex = 65
        '
        'fraLink08
        '
        Me.fraLink08.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink08.AppearanceCaption.Options.UseFont = True
        Me.fraLink08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink08.Controls.Add(Me.MemoEdit8)
        Me.fraLink08.Controls.Add(Me.SimpleButton8)
        Me.fraLink08.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions8, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink08.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink08.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink08.Location = New System.Drawing.Point(2, 478)
        Me.fraLink08.Name = "fraLink08"
        Me.fraLink08.Size = New System.Drawing.Size(655, 68)
        Me.fraLink08.TabIndex = 7
        Me.fraLink08.Text = "Link Imagem 08"
        '
        'MemoEdit8
        '
        Me.MemoEdit8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit8.EditValue = ""
        Me.MemoEdit8.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit8.Name = "MemoEdit8"
        Me.MemoEdit8.Properties.MaxLength = 750
        Me.MemoEdit8.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit8.TabIndex = 23
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton8.TabIndex = 65
        '
        'fraLink09
        '
        Me.fraLink09.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink09.AppearanceCaption.Options.UseFont = True
        Me.fraLink09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink09.Controls.Add(Me.MemoEdit9)
        Me.fraLink09.Controls.Add(Me.SimpleButton9)
        Me.fraLink09.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions9, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink09.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink09.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink09.Location = New System.Drawing.Point(2, 546)
        Me.fraLink09.Name = "fraLink09"
        Me.fraLink09.Size = New System.Drawing.Size(655, 68)
        Me.fraLink09.TabIndex = 8
        Me.fraLink09.Text = "Link Imagem 09"
        '
        'MemoEdit9
        '
        Me.MemoEdit9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit9.EditValue = ""
        Me.MemoEdit9.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit9.Name = "MemoEdit9"
        Me.MemoEdit9.Properties.MaxLength = 750
        Me.MemoEdit9.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit9.TabIndex = 23
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton9.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton9.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton9.TabIndex = 65
        '
        'fraLink10
        '
        Me.fraLink10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLink10.AppearanceCaption.Options.UseFont = True
        Me.fraLink10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraLink10.Controls.Add(Me.MemoEdit10)
        Me.fraLink10.Controls.Add(Me.SimpleButton10)
        Me.fraLink10.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Validar", True, GroupBoxButtonImageOptions10, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraLink10.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraLink10.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLink10.Location = New System.Drawing.Point(2, 614)
        Me.fraLink10.Name = "fraLink10"
        Me.fraLink10.Size = New System.Drawing.Size(655, 68)
        Me.fraLink10.TabIndex = 9
        Me.fraLink10.Text = "Link Imagem 10"
        '
        'MemoEdit10
        '
        Me.MemoEdit10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit10.EditValue = ""
        Me.MemoEdit10.Location = New System.Drawing.Point(36, 22)
        Me.MemoEdit10.Name = "MemoEdit10"
        Me.MemoEdit10.Properties.MaxLength = 750
        Me.MemoEdit10.Size = New System.Drawing.Size(617, 44)
        Me.MemoEdit10.TabIndex = 23
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton10.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton10.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(34, 44)
        Me.SimpleButton10.TabIndex = 65
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraLink10)
        Me.PanelControl1.Controls.Add(Me.fraLink09)
        Me.PanelControl1.Controls.Add(Me.fraLink08)
        Me.PanelControl1.Controls.Add(Me.fraLink07)
        Me.PanelControl1.Controls.Add(Me.fraLink06)
        Me.PanelControl1.Controls.Add(Me.fraLink05)
        Me.PanelControl1.Controls.Add(Me.fraLink04)
        Me.PanelControl1.Controls.Add(Me.fraLink03)
        Me.PanelControl1.Controls.Add(Me.fraLink02)
        Me.PanelControl1.Controls.Add(Me.fraLink01)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(101, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(659, 684)
        Me.PanelControl1.TabIndex = 22
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.PanelControl7)
        Me.PanelControl6.Controls.Add(Me.PanelControl5)
        Me.PanelControl6.Controls.Add(Me.PanelControl4)
        Me.PanelControl6.Controls.Add(Me.PanelControl3)
        Me.PanelControl6.Controls.Add(Me.PanelControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl6.Location = New System.Drawing.Point(760, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(224, 684)
        Me.PanelControl6.TabIndex = 23
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.fraFoto10)
        Me.PanelControl7.Controls.Add(Me.fraFoto09)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 546)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(220, 136)
        Me.PanelControl7.TabIndex = 28
        '
        'fraFoto10
        '
        Me.fraFoto10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto10.AppearanceCaption.Options.UseFont = True
        Me.fraFoto10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto10.Controls.Add(Me.PictureBox10)
        Me.fraFoto10.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions11, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto10.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraFoto10.Location = New System.Drawing.Point(110, 2)
        Me.fraFoto10.Name = "fraFoto10"
        Me.fraFoto10.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto10.TabIndex = 4
        Me.fraFoto10.Text = "Foto 10"
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.ErrorImage = Nothing
        Me.PictureBox10.InitialImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'fraFoto09
        '
        Me.fraFoto09.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto09.AppearanceCaption.Options.UseFont = True
        Me.fraFoto09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto09.Controls.Add(Me.PictureBox9)
        Me.fraFoto09.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions12, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto09.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto09.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto09.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto09.Name = "fraFoto09"
        Me.fraFoto09.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto09.TabIndex = 3
        Me.fraFoto09.Text = "Foto 09"
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 3
        Me.PictureBox9.TabStop = False
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.fraFoto08)
        Me.PanelControl5.Controls.Add(Me.fraFoto07)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 410)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(220, 136)
        Me.PanelControl5.TabIndex = 27
        '
        'fraFoto08
        '
        Me.fraFoto08.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto08.AppearanceCaption.Options.UseFont = True
        Me.fraFoto08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto08.Controls.Add(Me.PictureBox8)
        Me.fraFoto08.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions13, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto08.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraFoto08.Location = New System.Drawing.Point(110, 2)
        Me.fraFoto08.Name = "fraFoto08"
        Me.fraFoto08.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto08.TabIndex = 4
        Me.fraFoto08.Text = "Foto 08"
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'fraFoto07
        '
        Me.fraFoto07.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto07.AppearanceCaption.Options.UseFont = True
        Me.fraFoto07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto07.Controls.Add(Me.PictureBox7)
        Me.fraFoto07.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions14, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto07.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto07.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto07.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto07.Name = "fraFoto07"
        Me.fraFoto07.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto07.TabIndex = 3
        Me.fraFoto07.Text = "Foto 07"
        '
        'PictureBox7
        '
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 3
        Me.PictureBox7.TabStop = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.fraFoto06)
        Me.PanelControl4.Controls.Add(Me.fraFoto05)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 274)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(220, 136)
        Me.PanelControl4.TabIndex = 26
        '
        'fraFoto06
        '
        Me.fraFoto06.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto06.AppearanceCaption.Options.UseFont = True
        Me.fraFoto06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto06.Controls.Add(Me.PictureBox6)
        Me.fraFoto06.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions15, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto06.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraFoto06.Location = New System.Drawing.Point(110, 2)
        Me.fraFoto06.Name = "fraFoto06"
        Me.fraFoto06.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto06.TabIndex = 4
        Me.fraFoto06.Text = "Foto 06"
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.ErrorImage = Nothing
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'fraFoto05
        '
        Me.fraFoto05.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto05.AppearanceCaption.Options.UseFont = True
        Me.fraFoto05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto05.Controls.Add(Me.PictureBox5)
        Me.fraFoto05.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions16, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto05.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto05.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto05.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto05.Name = "fraFoto05"
        Me.fraFoto05.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto05.TabIndex = 3
        Me.fraFoto05.Text = "Foto 05"
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.fraFoto04)
        Me.PanelControl3.Controls.Add(Me.fraFoto03)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 138)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(220, 136)
        Me.PanelControl3.TabIndex = 25
        '
        'fraFoto04
        '
        Me.fraFoto04.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto04.AppearanceCaption.Options.UseFont = True
        Me.fraFoto04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto04.Controls.Add(Me.PictureBox4)
        Me.fraFoto04.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions17, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto04.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraFoto04.Location = New System.Drawing.Point(110, 2)
        Me.fraFoto04.Name = "fraFoto04"
        Me.fraFoto04.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto04.TabIndex = 4
        Me.fraFoto04.Text = "Foto 04"
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'fraFoto03
        '
        Me.fraFoto03.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto03.AppearanceCaption.Options.UseFont = True
        Me.fraFoto03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto03.Controls.Add(Me.PictureBox3)
        Me.fraFoto03.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions18, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto03.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto03.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto03.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto03.Name = "fraFoto03"
        Me.fraFoto03.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto03.TabIndex = 3
        Me.fraFoto03.Text = "Foto 03"
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.fraFoto02)
        Me.PanelControl2.Controls.Add(Me.fraFoto01)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(220, 136)
        Me.PanelControl2.TabIndex = 24
        '
        'fraFoto02
        '
        Me.fraFoto02.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto02.AppearanceCaption.Options.UseFont = True
        Me.fraFoto02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto02.Controls.Add(Me.PictureBox2)
        Me.fraFoto02.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions19, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto02.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraFoto02.Location = New System.Drawing.Point(110, 2)
        Me.fraFoto02.Name = "fraFoto02"
        Me.fraFoto02.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto02.TabIndex = 4
        Me.fraFoto02.Text = "Foto 02"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'fraFoto01
        '
        Me.fraFoto01.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto01.AppearanceCaption.Options.UseFont = True
        Me.fraFoto01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fraFoto01.Controls.Add(Me.PictureBox1)
        Me.fraFoto01.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, GroupBoxButtonImageOptions20, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFoto01.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraFoto01.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto01.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto01.Name = "fraFoto01"
        Me.fraFoto01.Size = New System.Drawing.Size(108, 132)
        Me.fraFoto01.TabIndex = 3
        Me.fraFoto01.Text = "Foto 01"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(2, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 108)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMP_FotosCor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 684)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.NavBarControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_FotosCor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Link para Fotos"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink01.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink02.ResumeLayout(False)
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink03.ResumeLayout(False)
        CType(Me.MemoEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink04.ResumeLayout(False)
        CType(Me.MemoEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink05.ResumeLayout(False)
        CType(Me.MemoEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink06.ResumeLayout(False)
        CType(Me.MemoEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink07.ResumeLayout(False)
        CType(Me.MemoEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink08.ResumeLayout(False)
        CType(Me.MemoEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink09.ResumeLayout(False)
        CType(Me.MemoEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLink10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLink10.ResumeLayout(False)
        CType(Me.MemoEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.fraFoto10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto10.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto09.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraFoto08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto08.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto07.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraFoto06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto06.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto05.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraFoto04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto04.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto03.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraFoto02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto02.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto01.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCancelar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLink01 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink02 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink03 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink04 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit4 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink05 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit5 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink06 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit6 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink07 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit7 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink08 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit8 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink09 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit9 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraLink10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit10 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents fraFoto09 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto08 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents fraFoto07 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto06 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents fraFoto05 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto04 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents fraFoto03 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto02 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents fraFoto01 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents pctFoto As PictureBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
End Class
