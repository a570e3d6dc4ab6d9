<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_FotosApagar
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
        Me.components = New System.ComponentModel.Container()
        Me.MpmodelocorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto10 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.fraFoto09 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.fraFoto08 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.fraFoto07 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.fraFoto06 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto05 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.fraFoto04 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.fraFoto03 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.fraFoto02 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.fraFoto01 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.MpmodelocorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraFoto10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto09.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto08.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto07.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto06.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraFoto05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto05.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto04.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto03.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto02.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoto01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto01.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MpmodelocorBindingSource
        '
        Me.MpmodelocorBindingSource.DataMember = "mp_modelo_cor"
        Me.MpmodelocorBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.PanelControl4)
        Me.PanelControl6.Controls.Add(Me.PanelControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(666, 324)
        Me.PanelControl6.TabIndex = 24
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.fraFoto10)
        Me.PanelControl4.Controls.Add(Me.fraFoto09)
        Me.PanelControl4.Controls.Add(Me.fraFoto08)
        Me.PanelControl4.Controls.Add(Me.fraFoto07)
        Me.PanelControl4.Controls.Add(Me.fraFoto06)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 162)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(662, 160)
        Me.PanelControl4.TabIndex = 26
        '
        'fraFoto10
        '
        Me.fraFoto10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto10.AppearanceCaption.Options.UseFont = True
        Me.fraFoto10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto10.Controls.Add(Me.PictureBox10)
        Me.fraFoto10.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto10.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto10.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto10.Location = New System.Drawing.Point(530, 2)
        Me.fraFoto10.Name = "fraFoto10"
        Me.fraFoto10.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto10.TabIndex = 4
        Me.fraFoto10.Text = "Foto 10"
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.ErrorImage = Nothing
        Me.PictureBox10.InitialImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'fraFoto09
        '
        Me.fraFoto09.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto09.AppearanceCaption.Options.UseFont = True
        Me.fraFoto09.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto09.Controls.Add(Me.PictureBox9)
        Me.fraFoto09.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto09.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto09.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto09.Location = New System.Drawing.Point(398, 2)
        Me.fraFoto09.Name = "fraFoto09"
        Me.fraFoto09.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto09.TabIndex = 3
        Me.fraFoto09.Text = "Foto 09"
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 3
        Me.PictureBox9.TabStop = False
        '
        'fraFoto08
        '
        Me.fraFoto08.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto08.AppearanceCaption.Options.UseFont = True
        Me.fraFoto08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto08.Controls.Add(Me.PictureBox8)
        Me.fraFoto08.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto08.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto08.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto08.Location = New System.Drawing.Point(266, 2)
        Me.fraFoto08.Name = "fraFoto08"
        Me.fraFoto08.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto08.TabIndex = 4
        Me.fraFoto08.Text = "Foto 08"
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'fraFoto07
        '
        Me.fraFoto07.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto07.AppearanceCaption.Options.UseFont = True
        Me.fraFoto07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto07.Controls.Add(Me.PictureBox7)
        Me.fraFoto07.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto07.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto07.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto07.Location = New System.Drawing.Point(134, 2)
        Me.fraFoto07.Name = "fraFoto07"
        Me.fraFoto07.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto07.TabIndex = 3
        Me.fraFoto07.Text = "Foto 07"
        '
        'PictureBox7
        '
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 3
        Me.PictureBox7.TabStop = False
        '
        'fraFoto06
        '
        Me.fraFoto06.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto06.AppearanceCaption.Options.UseFont = True
        Me.fraFoto06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto06.Controls.Add(Me.PictureBox6)
        Me.fraFoto06.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto06.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto06.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto06.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto06.Name = "fraFoto06"
        Me.fraFoto06.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto06.TabIndex = 4
        Me.fraFoto06.Text = "Foto 06"
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.ErrorImage = Nothing
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.fraFoto05)
        Me.PanelControl2.Controls.Add(Me.fraFoto04)
        Me.PanelControl2.Controls.Add(Me.fraFoto03)
        Me.PanelControl2.Controls.Add(Me.fraFoto02)
        Me.PanelControl2.Controls.Add(Me.fraFoto01)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(662, 160)
        Me.PanelControl2.TabIndex = 24
        '
        'fraFoto05
        '
        Me.fraFoto05.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto05.AppearanceCaption.Options.UseFont = True
        Me.fraFoto05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto05.Controls.Add(Me.PictureBox5)
        Me.fraFoto05.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto05.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto05.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto05.Location = New System.Drawing.Point(530, 2)
        Me.fraFoto05.Name = "fraFoto05"
        Me.fraFoto05.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto05.TabIndex = 3
        Me.fraFoto05.Text = "Foto 05"
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        '
        'fraFoto04
        '
        Me.fraFoto04.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto04.AppearanceCaption.Options.UseFont = True
        Me.fraFoto04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto04.Controls.Add(Me.PictureBox4)
        Me.fraFoto04.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto04.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto04.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto04.Location = New System.Drawing.Point(398, 2)
        Me.fraFoto04.Name = "fraFoto04"
        Me.fraFoto04.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto04.TabIndex = 4
        Me.fraFoto04.Text = "Foto 04"
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'fraFoto03
        '
        Me.fraFoto03.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto03.AppearanceCaption.Options.UseFont = True
        Me.fraFoto03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto03.Controls.Add(Me.PictureBox3)
        Me.fraFoto03.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto03.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto03.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto03.Location = New System.Drawing.Point(266, 2)
        Me.fraFoto03.Name = "fraFoto03"
        Me.fraFoto03.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto03.TabIndex = 3
        Me.fraFoto03.Text = "Foto 03"
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'fraFoto02
        '
        Me.fraFoto02.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto02.AppearanceCaption.Options.UseFont = True
        Me.fraFoto02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto02.Controls.Add(Me.PictureBox2)
        Me.fraFoto02.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto02.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto02.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto02.Location = New System.Drawing.Point(134, 2)
        Me.fraFoto02.Name = "fraFoto02"
        Me.fraFoto02.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto02.TabIndex = 4
        Me.fraFoto02.Text = "Foto 02"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'fraFoto01
        '
        Me.fraFoto01.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoto01.AppearanceCaption.Options.UseFont = True
        Me.fraFoto01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFoto01.Controls.Add(Me.PictureBox1)
        Me.fraFoto01.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Apagar", Nothing)})
        Me.fraFoto01.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFoto01.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoto01.Location = New System.Drawing.Point(2, 2)
        Me.fraFoto01.Name = "fraFoto01"
        Me.fraFoto01.Size = New System.Drawing.Size(132, 156)
        Me.fraFoto01.TabIndex = 3
        Me.fraFoto01.Text = "Foto 01"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(2, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'frmMP_FotosApagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 324)
        Me.Controls.Add(Me.PanelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_FotosApagar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Apagar Fotos"
        CType(Me.MpmodelocorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraFoto10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto10.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto09.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto08.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto07.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto06.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraFoto05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto05.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto04.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto03.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto02.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoto01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto01.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MpmodelocorBindingSource As BindingSource
    Friend WithEvents DsMarketplace As dsMarketplace
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents fraFoto09 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents fraFoto08 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents fraFoto07 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto06 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents fraFoto05 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents fraFoto04 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents fraFoto03 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoto02 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents fraFoto01 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox1 As PictureBox
End Class
