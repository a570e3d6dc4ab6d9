<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPegaDataCompleta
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPegaDataCompleta))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdAmanha = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdHoje = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOntem = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdProximaSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEstaSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSemanaPassada = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdProximoMes = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEsteMes = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMesPassado = New DevExpress.XtraEditors.SimpleButton()
        Me.DateNavigator1 = New DevExpress.XtraScheduler.DateNavigator()
        Me.fraTitulo = New DevExpress.XtraEditors.GroupControl()
        Me.cmdPeriodo = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.spYmeses = New DevExpress.XtraEditors.SpinEdit()
        Me.spXmeses = New DevExpress.XtraEditors.SpinEdit()
        Me.spMesesAtras = New DevExpress.XtraEditors.SpinEdit()
        Me.cmdXmesesYmeses = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdXmesesAtras = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdInicioAno = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdInicioMes = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.spDias = New DevExpress.XtraEditors.SpinEdit()
        Me.cmdXdias = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd3dias = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd7dias = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmd15dias = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd30Dias = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd60dias = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTitulo.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.spYmeses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spXmeses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spMesesAtras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.spDias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl1.Controls.Add(Me.cmdAmanha)
        Me.GroupControl1.Controls.Add(Me.cmdHoje)
        Me.GroupControl1.Controls.Add(Me.cmdOntem)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 78)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(290, 75)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "DIA"
        '
        'cmdAmanha
        '
        Me.cmdAmanha.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdAmanha.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAmanha.Appearance.Options.UseBackColor = True
        Me.cmdAmanha.Appearance.Options.UseFont = True
        Me.cmdAmanha.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAmanha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAmanha.Location = New System.Drawing.Point(201, 1)
        Me.cmdAmanha.Name = "cmdAmanha"
        Me.cmdAmanha.Size = New System.Drawing.Size(87, 72)
        Me.cmdAmanha.TabIndex = 2
        Me.cmdAmanha.Text = "AMANHÃ"
        '
        'cmdHoje
        '
        Me.cmdHoje.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdHoje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHoje.Appearance.Options.UseBackColor = True
        Me.cmdHoje.Appearance.Options.UseFont = True
        Me.cmdHoje.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdHoje.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdHoje.Location = New System.Drawing.Point(112, 1)
        Me.cmdHoje.Name = "cmdHoje"
        Me.cmdHoje.Size = New System.Drawing.Size(89, 72)
        Me.cmdHoje.TabIndex = 1
        Me.cmdHoje.Text = "HOJE"
        '
        'cmdOntem
        '
        Me.cmdOntem.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdOntem.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOntem.Appearance.Options.UseBackColor = True
        Me.cmdOntem.Appearance.Options.UseFont = True
        Me.cmdOntem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdOntem.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdOntem.Location = New System.Drawing.Point(23, 1)
        Me.cmdOntem.Name = "cmdOntem"
        Me.cmdOntem.Size = New System.Drawing.Size(89, 72)
        Me.cmdOntem.TabIndex = 0
        Me.cmdOntem.Text = "ONTEM"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl2.Controls.Add(Me.cmdProximaSemana)
        Me.GroupControl2.Controls.Add(Me.cmdEstaSemana)
        Me.GroupControl2.Controls.Add(Me.cmdSemanaPassada)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 153)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(290, 75)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "SEMANA"
        '
        'cmdProximaSemana
        '
        Me.cmdProximaSemana.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.cmdProximaSemana.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProximaSemana.Appearance.Options.UseBackColor = True
        Me.cmdProximaSemana.Appearance.Options.UseFont = True
        Me.cmdProximaSemana.Appearance.Options.UseTextOptions = True
        Me.cmdProximaSemana.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdProximaSemana.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdProximaSemana.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdProximaSemana.Location = New System.Drawing.Point(201, 1)
        Me.cmdProximaSemana.Name = "cmdProximaSemana"
        Me.cmdProximaSemana.Size = New System.Drawing.Size(87, 72)
        Me.cmdProximaSemana.TabIndex = 2
        Me.cmdProximaSemana.Text = "PRÓXIMA SEMANA"
        '
        'cmdEstaSemana
        '
        Me.cmdEstaSemana.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.cmdEstaSemana.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEstaSemana.Appearance.Options.UseBackColor = True
        Me.cmdEstaSemana.Appearance.Options.UseFont = True
        Me.cmdEstaSemana.Appearance.Options.UseTextOptions = True
        Me.cmdEstaSemana.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdEstaSemana.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdEstaSemana.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdEstaSemana.Location = New System.Drawing.Point(112, 1)
        Me.cmdEstaSemana.Name = "cmdEstaSemana"
        Me.cmdEstaSemana.Size = New System.Drawing.Size(89, 72)
        Me.cmdEstaSemana.TabIndex = 1
        Me.cmdEstaSemana.Text = "ESTA SEMANA"
        '
        'cmdSemanaPassada
        '
        Me.cmdSemanaPassada.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.cmdSemanaPassada.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSemanaPassada.Appearance.Options.UseBackColor = True
        Me.cmdSemanaPassada.Appearance.Options.UseFont = True
        Me.cmdSemanaPassada.Appearance.Options.UseTextOptions = True
        Me.cmdSemanaPassada.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSemanaPassada.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdSemanaPassada.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSemanaPassada.Location = New System.Drawing.Point(23, 1)
        Me.cmdSemanaPassada.Name = "cmdSemanaPassada"
        Me.cmdSemanaPassada.Size = New System.Drawing.Size(89, 72)
        Me.cmdSemanaPassada.TabIndex = 0
        Me.cmdSemanaPassada.Text = "SEMANA PASSADA"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl3.Controls.Add(Me.cmdProximoMes)
        Me.GroupControl3.Controls.Add(Me.cmdEsteMes)
        Me.GroupControl3.Controls.Add(Me.cmdMesPassado)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 228)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(290, 75)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "MÊS"
        '
        'cmdProximoMes
        '
        Me.cmdProximoMes.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.cmdProximoMes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProximoMes.Appearance.Options.UseBackColor = True
        Me.cmdProximoMes.Appearance.Options.UseFont = True
        Me.cmdProximoMes.Appearance.Options.UseTextOptions = True
        Me.cmdProximoMes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdProximoMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdProximoMes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdProximoMes.Location = New System.Drawing.Point(201, 1)
        Me.cmdProximoMes.Name = "cmdProximoMes"
        Me.cmdProximoMes.Size = New System.Drawing.Size(87, 72)
        Me.cmdProximoMes.TabIndex = 2
        Me.cmdProximoMes.Text = "PRÓXIMO MÊS"
        '
        'cmdEsteMes
        '
        Me.cmdEsteMes.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.cmdEsteMes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEsteMes.Appearance.Options.UseBackColor = True
        Me.cmdEsteMes.Appearance.Options.UseFont = True
        Me.cmdEsteMes.Appearance.Options.UseTextOptions = True
        Me.cmdEsteMes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdEsteMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdEsteMes.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdEsteMes.Location = New System.Drawing.Point(112, 1)
        Me.cmdEsteMes.Name = "cmdEsteMes"
        Me.cmdEsteMes.Size = New System.Drawing.Size(89, 72)
        Me.cmdEsteMes.TabIndex = 1
        Me.cmdEsteMes.Text = "ESTE MÊS"
        '
        'cmdMesPassado
        '
        Me.cmdMesPassado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.cmdMesPassado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMesPassado.Appearance.Options.UseBackColor = True
        Me.cmdMesPassado.Appearance.Options.UseFont = True
        Me.cmdMesPassado.Appearance.Options.UseTextOptions = True
        Me.cmdMesPassado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdMesPassado.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdMesPassado.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdMesPassado.Location = New System.Drawing.Point(23, 1)
        Me.cmdMesPassado.Name = "cmdMesPassado"
        Me.cmdMesPassado.Size = New System.Drawing.Size(89, 72)
        Me.cmdMesPassado.TabIndex = 0
        Me.cmdMesPassado.Text = "MÊS PASSADO"
        '
        'DateNavigator1
        '
        Me.DateNavigator1.AllowAnimatedContentChange = True
        Me.DateNavigator1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateNavigator1.CellPadding = New System.Windows.Forms.Padding(2)
        Me.DateNavigator1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateNavigator1.FirstDayOfWeek = System.DayOfWeek.Sunday
        Me.DateNavigator1.Location = New System.Drawing.Point(294, 0)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.Size = New System.Drawing.Size(224, 597)
        Me.DateNavigator1.TabIndex = 7
        '
        'fraTitulo
        '
        Me.fraTitulo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTitulo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTitulo.AppearanceCaption.Options.UseFont = True
        Me.fraTitulo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTitulo.Controls.Add(Me.cmdPeriodo)
        Me.fraTitulo.Controls.Add(Me.GroupControl4)
        Me.fraTitulo.Controls.Add(Me.GroupControl5)
        Me.fraTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTitulo.Location = New System.Drawing.Point(2, 2)
        Me.fraTitulo.Name = "fraTitulo"
        Me.fraTitulo.Size = New System.Drawing.Size(290, 76)
        Me.fraTitulo.TabIndex = 8
        Me.fraTitulo.Text = "Período"
        '
        'cmdPeriodo
        '
        Me.cmdPeriodo.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPeriodo.Appearance.Options.UseFont = True
        Me.cmdPeriodo.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdPeriodo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdPeriodo.ImageOptions.SvgImage = CType(resources.GetObject("cmdPeriodo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPeriodo.Location = New System.Drawing.Point(243, 22)
        Me.cmdPeriodo.Name = "cmdPeriodo"
        Me.cmdPeriodo.Size = New System.Drawing.Size(45, 52)
        Me.cmdPeriodo.TabIndex = 14
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.dtFinal)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(122, 22)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(120, 52)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Final"
        '
        'dtFinal
        '
        Me.dtFinal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.EnterMoveNextControl = True
        Me.dtFinal.Location = New System.Drawing.Point(2, 22)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinal.Size = New System.Drawing.Size(116, 28)
        Me.dtFinal.TabIndex = 4
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.dtInicio)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(120, 52)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Início"
        '
        'dtInicio
        '
        Me.dtInicio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.EnterMoveNextControl = True
        Me.dtInicio.Location = New System.Drawing.Point(2, 22)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicio.Size = New System.Drawing.Size(116, 28)
        Me.dtInicio.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.fraTitulo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(294, 597)
        Me.PanelControl1.TabIndex = 9
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl7.Controls.Add(Me.PanelControl5)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(2, 513)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(290, 80)
        Me.GroupControl7.TabIndex = 10
        Me.GroupControl7.Text = "VARIÁVEIS"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.spYmeses)
        Me.PanelControl5.Controls.Add(Me.spXmeses)
        Me.PanelControl5.Controls.Add(Me.spMesesAtras)
        Me.PanelControl5.Controls.Add(Me.cmdXmesesYmeses)
        Me.PanelControl5.Controls.Add(Me.cmdXmesesAtras)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(23, 1)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(265, 77)
        Me.PanelControl5.TabIndex = 3
        '
        'spYmeses
        '
        Me.spYmeses.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spYmeses.Location = New System.Drawing.Point(179, 7)
        Me.spYmeses.Name = "spYmeses"
        Me.spYmeses.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spYmeses.Properties.Appearance.Options.UseFont = True
        Me.spYmeses.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spYmeses.Properties.DisplayFormat.FormatString = "n0"
        Me.spYmeses.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spYmeses.Properties.EditFormat.FormatString = "n0"
        Me.spYmeses.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spYmeses.Properties.Mask.EditMask = "n0"
        Me.spYmeses.Properties.MaxLength = 2
        Me.spYmeses.Properties.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.spYmeses.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spYmeses.Size = New System.Drawing.Size(70, 32)
        Me.spYmeses.TabIndex = 6
        '
        'spXmeses
        '
        Me.spXmeses.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spXmeses.Location = New System.Drawing.Point(103, 7)
        Me.spXmeses.Name = "spXmeses"
        Me.spXmeses.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spXmeses.Properties.Appearance.Options.UseFont = True
        Me.spXmeses.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spXmeses.Properties.DisplayFormat.FormatString = "n0"
        Me.spXmeses.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spXmeses.Properties.EditFormat.FormatString = "n0"
        Me.spXmeses.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spXmeses.Properties.Mask.EditMask = "n0"
        Me.spXmeses.Properties.MaxLength = 2
        Me.spXmeses.Properties.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.spXmeses.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spXmeses.Size = New System.Drawing.Size(70, 32)
        Me.spXmeses.TabIndex = 5
        '
        'spMesesAtras
        '
        Me.spMesesAtras.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spMesesAtras.Location = New System.Drawing.Point(11, 7)
        Me.spMesesAtras.Name = "spMesesAtras"
        Me.spMesesAtras.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMesesAtras.Properties.Appearance.Options.UseFont = True
        Me.spMesesAtras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMesesAtras.Properties.DisplayFormat.FormatString = "n0"
        Me.spMesesAtras.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMesesAtras.Properties.EditFormat.FormatString = "n0"
        Me.spMesesAtras.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMesesAtras.Properties.Mask.EditMask = "n0"
        Me.spMesesAtras.Properties.MaxLength = 2
        Me.spMesesAtras.Properties.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.spMesesAtras.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spMesesAtras.Size = New System.Drawing.Size(70, 32)
        Me.spMesesAtras.TabIndex = 4
        '
        'cmdXmesesYmeses
        '
        Me.cmdXmesesYmeses.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdXmesesYmeses.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdXmesesYmeses.Appearance.Options.UseBackColor = True
        Me.cmdXmesesYmeses.Appearance.Options.UseFont = True
        Me.cmdXmesesYmeses.Appearance.Options.UseTextOptions = True
        Me.cmdXmesesYmeses.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.cmdXmesesYmeses.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdXmesesYmeses.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdXmesesYmeses.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdXmesesYmeses.Location = New System.Drawing.Point(89, 2)
        Me.cmdXmesesYmeses.Name = "cmdXmesesYmeses"
        Me.cmdXmesesYmeses.Size = New System.Drawing.Size(176, 73)
        Me.cmdXmesesYmeses.TabIndex = 2
        Me.cmdXmesesYmeses.Text = "X MESES ATRÁS POR Y MESES"
        '
        'cmdXmesesAtras
        '
        Me.cmdXmesesAtras.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdXmesesAtras.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdXmesesAtras.Appearance.Options.UseBackColor = True
        Me.cmdXmesesAtras.Appearance.Options.UseFont = True
        Me.cmdXmesesAtras.Appearance.Options.UseTextOptions = True
        Me.cmdXmesesAtras.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.cmdXmesesAtras.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdXmesesAtras.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdXmesesAtras.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdXmesesAtras.Location = New System.Drawing.Point(2, 2)
        Me.cmdXmesesAtras.Name = "cmdXmesesAtras"
        Me.cmdXmesesAtras.Size = New System.Drawing.Size(87, 73)
        Me.cmdXmesesAtras.TabIndex = 3
        Me.cmdXmesesAtras.Text = "MESES ATRÁS"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl6.Controls.Add(Me.PanelControl4)
        Me.GroupControl6.Controls.Add(Me.PanelControl2)
        Me.GroupControl6.Controls.Add(Me.PanelControl3)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 303)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(290, 210)
        Me.GroupControl6.TabIndex = 9
        Me.GroupControl6.Text = "OUTROS"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdInicioAno)
        Me.PanelControl4.Controls.Add(Me.cmdInicioMes)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(23, 141)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(265, 67)
        Me.PanelControl4.TabIndex = 4
        '
        'cmdInicioAno
        '
        Me.cmdInicioAno.Appearance.BackColor = System.Drawing.Color.Tan
        Me.cmdInicioAno.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInicioAno.Appearance.Options.UseBackColor = True
        Me.cmdInicioAno.Appearance.Options.UseFont = True
        Me.cmdInicioAno.Appearance.Options.UseTextOptions = True
        Me.cmdInicioAno.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdInicioAno.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdInicioAno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdInicioAno.Location = New System.Drawing.Point(134, 2)
        Me.cmdInicioAno.Name = "cmdInicioAno"
        Me.cmdInicioAno.Size = New System.Drawing.Size(129, 63)
        Me.cmdInicioAno.TabIndex = 1
        Me.cmdInicioAno.Text = "INÍCIO ANO ATÉ HOJE"
        '
        'cmdInicioMes
        '
        Me.cmdInicioMes.Appearance.BackColor = System.Drawing.Color.Tan
        Me.cmdInicioMes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInicioMes.Appearance.Options.UseBackColor = True
        Me.cmdInicioMes.Appearance.Options.UseFont = True
        Me.cmdInicioMes.Appearance.Options.UseTextOptions = True
        Me.cmdInicioMes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdInicioMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdInicioMes.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdInicioMes.Location = New System.Drawing.Point(2, 2)
        Me.cmdInicioMes.Name = "cmdInicioMes"
        Me.cmdInicioMes.Size = New System.Drawing.Size(132, 63)
        Me.cmdInicioMes.TabIndex = 0
        Me.cmdInicioMes.Text = "INÍCIO MÊS ATÉ HOJE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.spDias)
        Me.PanelControl2.Controls.Add(Me.cmdXdias)
        Me.PanelControl2.Controls.Add(Me.cmd3dias)
        Me.PanelControl2.Controls.Add(Me.cmd7dias)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(23, 71)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(265, 70)
        Me.PanelControl2.TabIndex = 2
        '
        'spDias
        '
        Me.spDias.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spDias.Location = New System.Drawing.Point(187, 9)
        Me.spDias.Name = "spDias"
        Me.spDias.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spDias.Properties.Appearance.Options.UseFont = True
        Me.spDias.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spDias.Properties.DisplayFormat.FormatString = "n0"
        Me.spDias.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spDias.Properties.EditFormat.FormatString = "n0"
        Me.spDias.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spDias.Properties.Mask.EditMask = "n0"
        Me.spDias.Properties.MaxLength = 3
        Me.spDias.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spDias.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spDias.Size = New System.Drawing.Size(70, 32)
        Me.spDias.TabIndex = 4
        '
        'cmdXdias
        '
        Me.cmdXdias.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.cmdXdias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdXdias.Appearance.Options.UseBackColor = True
        Me.cmdXdias.Appearance.Options.UseFont = True
        Me.cmdXdias.Appearance.Options.UseTextOptions = True
        Me.cmdXdias.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.cmdXdias.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdXdias.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdXdias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdXdias.Location = New System.Drawing.Point(178, 2)
        Me.cmdXdias.Name = "cmdXdias"
        Me.cmdXdias.Size = New System.Drawing.Size(85, 66)
        Me.cmdXdias.TabIndex = 3
        Me.cmdXdias.Text = "DIAS ATRÁS"
        '
        'cmd3dias
        '
        Me.cmd3dias.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.cmd3dias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3dias.Appearance.Options.UseBackColor = True
        Me.cmd3dias.Appearance.Options.UseFont = True
        Me.cmd3dias.Appearance.Options.UseTextOptions = True
        Me.cmd3dias.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd3dias.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd3dias.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd3dias.Location = New System.Drawing.Point(89, 2)
        Me.cmd3dias.Name = "cmd3dias"
        Me.cmd3dias.Size = New System.Drawing.Size(89, 66)
        Me.cmd3dias.TabIndex = 2
        Me.cmd3dias.Text = "3 DIAS ATRÁS"
        '
        'cmd7dias
        '
        Me.cmd7dias.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.cmd7dias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd7dias.Appearance.Options.UseBackColor = True
        Me.cmd7dias.Appearance.Options.UseFont = True
        Me.cmd7dias.Appearance.Options.UseTextOptions = True
        Me.cmd7dias.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd7dias.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd7dias.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd7dias.Location = New System.Drawing.Point(2, 2)
        Me.cmd7dias.Name = "cmd7dias"
        Me.cmd7dias.Size = New System.Drawing.Size(87, 66)
        Me.cmd7dias.TabIndex = 3
        Me.cmd7dias.Text = "7 DIAS ATRÁS"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmd15dias)
        Me.PanelControl3.Controls.Add(Me.cmd30Dias)
        Me.PanelControl3.Controls.Add(Me.cmd60dias)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(23, 1)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(265, 70)
        Me.PanelControl3.TabIndex = 3
        '
        'cmd15dias
        '
        Me.cmd15dias.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.cmd15dias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd15dias.Appearance.Options.UseBackColor = True
        Me.cmd15dias.Appearance.Options.UseFont = True
        Me.cmd15dias.Appearance.Options.UseTextOptions = True
        Me.cmd15dias.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd15dias.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd15dias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd15dias.Location = New System.Drawing.Point(178, 2)
        Me.cmd15dias.Name = "cmd15dias"
        Me.cmd15dias.Size = New System.Drawing.Size(85, 66)
        Me.cmd15dias.TabIndex = 2
        Me.cmd15dias.Text = "15 DIAS ATRÁS"
        '
        'cmd30Dias
        '
        Me.cmd30Dias.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.cmd30Dias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd30Dias.Appearance.Options.UseBackColor = True
        Me.cmd30Dias.Appearance.Options.UseFont = True
        Me.cmd30Dias.Appearance.Options.UseTextOptions = True
        Me.cmd30Dias.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd30Dias.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd30Dias.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd30Dias.Location = New System.Drawing.Point(89, 2)
        Me.cmd30Dias.Name = "cmd30Dias"
        Me.cmd30Dias.Size = New System.Drawing.Size(89, 66)
        Me.cmd30Dias.TabIndex = 1
        Me.cmd30Dias.Text = "30 DIAS ATRÁS"
        '
        'cmd60dias
        '
        Me.cmd60dias.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.cmd60dias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd60dias.Appearance.Options.UseBackColor = True
        Me.cmd60dias.Appearance.Options.UseFont = True
        Me.cmd60dias.Appearance.Options.UseTextOptions = True
        Me.cmd60dias.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd60dias.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd60dias.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd60dias.Location = New System.Drawing.Point(2, 2)
        Me.cmd60dias.Name = "cmd60dias"
        Me.cmd60dias.Size = New System.Drawing.Size(87, 66)
        Me.cmd60dias.TabIndex = 3
        Me.cmd60dias.Text = "60 DIAS ATRÁS"
        '
        'frmPegaDataCompleta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 597)
        Me.Controls.Add(Me.DateNavigator1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPegaDataCompleta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleção de Período"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTitulo.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.spYmeses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spXmeses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spMesesAtras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.spDias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdOntem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAmanha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdHoje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdProximaSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEstaSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSemanaPassada As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdProximoMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEsteMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMesPassado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateNavigator1 As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents fraTitulo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdPeriodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdInicioAno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdInicioMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdXdias As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd3dias As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmd7dias As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd15dias As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd30Dias As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents spDias As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents spMesesAtras As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmdXmesesAtras As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdXmesesYmeses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents spYmeses As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spXmeses As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmd60dias As DevExpress.XtraEditors.SimpleButton
End Class
