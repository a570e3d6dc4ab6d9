<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_PegaIDPlugg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_PegaIDPlugg))
        Dim cmdCancela As DevExpress.XtraEditors.SimpleButton
        Me.fraTitulo = New DevExpress.XtraEditors.GroupControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdLista = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.txtListaID = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipoEnvio = New DevExpress.XtraEditors.RadioGroup()
        Me.fraErro = New DevExpress.XtraEditors.GroupControl()
        Me.txtIDerro = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTitulo.SuspendLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtListaID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optTipoEnvio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraErro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraErro.SuspendLayout()
        CType(Me.txtIDerro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTitulo
        '
        Me.fraTitulo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTitulo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTitulo.AppearanceCaption.Options.UseFont = True
        Me.fraTitulo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTitulo.Controls.Add(Me.txtID)
        Me.fraTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTitulo.Location = New System.Drawing.Point(0, 0)
        Me.fraTitulo.Name = "fraTitulo"
        Me.fraTitulo.Size = New System.Drawing.Size(360, 58)
        Me.fraTitulo.TabIndex = 0
        Me.fraTitulo.Text = "ID do Pedido"
        '
        'txtID
        '
        Me.txtID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtID.EditValue = ""
        Me.txtID.EnterMoveNextControl = True
        Me.txtID.Location = New System.Drawing.Point(2, 22)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Properties.MaxLength = 30
        Me.txtID.Size = New System.Drawing.Size(356, 34)
        Me.txtID.TabIndex = 5
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdLista)
        Me.PanelControl2.Controls.Add(cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 224)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(360, 66)
        Me.PanelControl2.TabIndex = 1
        '
        'cmdLista
        '
        Me.cmdLista.Appearance.Options.UseTextOptions = True
        Me.cmdLista.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdLista.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdLista.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdLista.Location = New System.Drawing.Point(67, 2)
        Me.cmdLista.Name = "cmdLista"
        Me.cmdLista.Size = New System.Drawing.Size(65, 62)
        Me.cmdLista.TabIndex = 2
        Me.cmdLista.Text = "Lista de Pedidos"
        '
        'cmdCancela
        '
        cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCancela.Location = New System.Drawing.Point(293, 2)
        cmdCancela.Name = "cmdCancela"
        cmdCancela.Size = New System.Drawing.Size(65, 62)
        cmdCancela.TabIndex = 1
        cmdCancela.Text = "Cancela"
        AddHandler cmdCancela.Click, AddressOf Me.cmdCancela_Click
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 62)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'txtListaID
        '
        Me.txtListaID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtListaID.Location = New System.Drawing.Point(0, 222)
        Me.txtListaID.Name = "txtListaID"
        Me.txtListaID.Size = New System.Drawing.Size(360, 2)
        Me.txtListaID.TabIndex = 16
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optTipoEnvio)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 116)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(360, 106)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Status"
        '
        'optTipoEnvio
        '
        Me.optTipoEnvio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipoEnvio.Location = New System.Drawing.Point(2, 22)
        Me.optTipoEnvio.Name = "optTipoEnvio"
        Me.optTipoEnvio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTipoEnvio.Properties.Appearance.Options.UseFont = True
        Me.optTipoEnvio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Novo Pedido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(19, "Enviado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(20, "Cancelado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(9999, "Pedido com Erro")})
        Me.optTipoEnvio.Size = New System.Drawing.Size(356, 82)
        Me.optTipoEnvio.TabIndex = 7
        '
        'fraErro
        '
        Me.fraErro.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraErro.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraErro.AppearanceCaption.Options.UseFont = True
        Me.fraErro.AppearanceCaption.Options.UseForeColor = True
        Me.fraErro.Controls.Add(Me.txtIDerro)
        Me.fraErro.Controls.Add(Me.SimpleButton1)
        Me.fraErro.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraErro.Location = New System.Drawing.Point(0, 58)
        Me.fraErro.Name = "fraErro"
        Me.fraErro.Size = New System.Drawing.Size(360, 58)
        Me.fraErro.TabIndex = 18
        Me.fraErro.Text = "Último ID com Erro"
        '
        'txtIDerro
        '
        Me.txtIDerro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDerro.EditValue = ""
        Me.txtIDerro.EnterMoveNextControl = True
        Me.txtIDerro.Location = New System.Drawing.Point(2, 22)
        Me.txtIDerro.Name = "txtIDerro"
        Me.txtIDerro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDerro.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtIDerro.Properties.Appearance.Options.UseFont = True
        Me.txtIDerro.Properties.Appearance.Options.UseForeColor = True
        Me.txtIDerro.Properties.MaxLength = 30
        Me.txtIDerro.Size = New System.Drawing.Size(300, 34)
        Me.txtIDerro.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(302, 22)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(56, 34)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "Usar"
        '
        'frmMP_PegaIDPlugg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 290)
        Me.Controls.Add(Me.txtListaID)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraErro)
        Me.Controls.Add(Me.fraTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_PegaIDPlugg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ID do Pedido"
        CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTitulo.ResumeLayout(False)
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.txtListaID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optTipoEnvio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraErro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraErro.ResumeLayout(False)
        CType(Me.txtIDerro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraTitulo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdLista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtListaID As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTipoEnvio As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraErro As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIDerro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
