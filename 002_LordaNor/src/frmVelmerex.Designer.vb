<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVelmerex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVelmerex))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCelular = New DevExpress.XtraEditors.TextEdit()
        Me.txtMensagem = New DevExpress.XtraEditors.TextEdit()
        Me.txtLogo1 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLogo2 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo3 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo4 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo5 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo6 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo7 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo8 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo9 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo10 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo11 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo12 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo13 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo14 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtLogo15 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtCelular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMensagem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Transferência de Estoque entre Lojas"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Location = New System.Drawing.Point(186, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Enviar Script para Lojas"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Location = New System.Drawing.Point(12, 115)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton3.TabIndex = 2
        Me.SimpleButton3.Text = "Teste de Funções"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseTextOptions = True
        Me.SimpleButton4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton4.Location = New System.Drawing.Point(186, 115)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton4.TabIndex = 3
        Me.SimpleButton4.Text = "Acertar Datas de Incidência"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Location = New System.Drawing.Point(360, 115)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton6.TabIndex = 5
        Me.SimpleButton6.Text = "Criar Caixa Loja e Retaguarda"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseTextOptions = True
        Me.SimpleButton7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton7.Location = New System.Drawing.Point(12, 218)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton7.TabIndex = 6
        Me.SimpleButton7.Text = "Acertar EANOK para os Modelos/Cor"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseTextOptions = True
        Me.SimpleButton8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton8.Location = New System.Drawing.Point(186, 218)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton8.TabIndex = 7
        Me.SimpleButton8.Text = "Homologação PluggTo"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseTextOptions = True
        Me.SimpleButton9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton9.Location = New System.Drawing.Point(12, 321)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton9.TabIndex = 8
        Me.SimpleButton9.Text = "Habilitar Marketplace"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseTextOptions = True
        Me.SimpleButton10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton10.Location = New System.Drawing.Point(360, 321)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton10.TabIndex = 9
        Me.SimpleButton10.Text = "Desabilitar Marketplace"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseTextOptions = True
        Me.SimpleButton11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton11.Location = New System.Drawing.Point(360, 218)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton11.TabIndex = 10
        Me.SimpleButton11.Text = "Reindexar Todas Tabelas"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseTextOptions = True
        Me.SimpleButton12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton12.Location = New System.Drawing.Point(12, 424)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton12.TabIndex = 11
        Me.SimpleButton12.Text = "Configurar DRE"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.SimpleButton19)
        Me.PanelControl1.Controls.Add(Me.SimpleButton16)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txtCelular)
        Me.PanelControl1.Controls.Add(Me.txtMensagem)
        Me.PanelControl1.Location = New System.Drawing.Point(17, 532)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(510, 105)
        Me.PanelControl1.TabIndex = 14
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Location = New System.Drawing.Point(301, 56)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(204, 41)
        Me.SimpleButton5.TabIndex = 22
        Me.SimpleButton5.Text = "SMS de Acordo com configurações atuais"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.Appearance.Options.UseTextOptions = True
        Me.SimpleButton19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton19.Location = New System.Drawing.Point(153, 56)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(142, 41)
        Me.SimpleButton19.TabIndex = 21
        Me.SimpleButton19.Text = "SMS via API Comtele"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Appearance.Options.UseTextOptions = True
        Me.SimpleButton16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton16.Location = New System.Drawing.Point(5, 56)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(142, 41)
        Me.SimpleButton16.TabIndex = 18
        Me.SimpleButton16.Text = "SMS via API Zenvia"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl2.TabIndex = 17
        Me.LabelControl2.Text = "Celular (com DDD)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(153, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "Mensagem"
        '
        'txtCelular
        '
        Me.txtCelular.EditValue = "11900000000"
        Me.txtCelular.Location = New System.Drawing.Point(5, 28)
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Size = New System.Drawing.Size(142, 22)
        Me.txtCelular.TabIndex = 15
        '
        'txtMensagem
        '
        Me.txtMensagem.EditValue = "Teste 30%"
        Me.txtMensagem.Location = New System.Drawing.Point(153, 28)
        Me.txtMensagem.Name = "txtMensagem"
        Me.txtMensagem.Size = New System.Drawing.Size(352, 22)
        Me.txtMensagem.TabIndex = 14
        '
        'txtLogo1
        '
        Me.txtLogo1.EditValue = resources.GetString("txtLogo1.EditValue")
        Me.txtLogo1.Location = New System.Drawing.Point(534, 12)
        Me.txtLogo1.Name = "txtLogo1"
        Me.txtLogo1.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo1.TabIndex = 15
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Appearance.Options.UseTextOptions = True
        Me.SimpleButton15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton15.Location = New System.Drawing.Point(186, 321)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton15.TabIndex = 16
        Me.SimpleButton15.Text = "Atualizar Logos Canais"
        '
        'txtLogo2
        '
        Me.txtLogo2.EditValue = resources.GetString("txtLogo2.EditValue")
        Me.txtLogo2.Location = New System.Drawing.Point(534, 52)
        Me.txtLogo2.Name = "txtLogo2"
        Me.txtLogo2.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo2.TabIndex = 17
        '
        'txtLogo3
        '
        Me.txtLogo3.EditValue = resources.GetString("txtLogo3.EditValue")
        Me.txtLogo3.Location = New System.Drawing.Point(534, 93)
        Me.txtLogo3.Name = "txtLogo3"
        Me.txtLogo3.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo3.TabIndex = 18
        '
        'txtLogo4
        '
        Me.txtLogo4.EditValue = resources.GetString("txtLogo4.EditValue")
        Me.txtLogo4.Location = New System.Drawing.Point(534, 134)
        Me.txtLogo4.Name = "txtLogo4"
        Me.txtLogo4.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo4.TabIndex = 19
        '
        'txtLogo5
        '
        Me.txtLogo5.EditValue = resources.GetString("txtLogo5.EditValue")
        Me.txtLogo5.Location = New System.Drawing.Point(534, 175)
        Me.txtLogo5.Name = "txtLogo5"
        Me.txtLogo5.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo5.TabIndex = 20
        '
        'txtLogo6
        '
        Me.txtLogo6.EditValue = resources.GetString("txtLogo6.EditValue")
        Me.txtLogo6.Location = New System.Drawing.Point(534, 216)
        Me.txtLogo6.Name = "txtLogo6"
        Me.txtLogo6.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo6.TabIndex = 21
        '
        'txtLogo7
        '
        Me.txtLogo7.EditValue = resources.GetString("txtLogo7.EditValue")
        Me.txtLogo7.Location = New System.Drawing.Point(534, 257)
        Me.txtLogo7.Name = "txtLogo7"
        Me.txtLogo7.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo7.TabIndex = 22
        '
        'txtLogo8
        '
        Me.txtLogo8.EditValue = resources.GetString("txtLogo8.EditValue")
        Me.txtLogo8.Location = New System.Drawing.Point(534, 298)
        Me.txtLogo8.Name = "txtLogo8"
        Me.txtLogo8.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo8.TabIndex = 23
        '
        'txtLogo9
        '
        Me.txtLogo9.EditValue = resources.GetString("txtLogo9.EditValue")
        Me.txtLogo9.Location = New System.Drawing.Point(534, 339)
        Me.txtLogo9.Name = "txtLogo9"
        Me.txtLogo9.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo9.TabIndex = 24
        '
        'txtLogo10
        '
        Me.txtLogo10.EditValue = resources.GetString("txtLogo10.EditValue")
        Me.txtLogo10.Location = New System.Drawing.Point(534, 383)
        Me.txtLogo10.Name = "txtLogo10"
        Me.txtLogo10.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo10.TabIndex = 25
        '
        'txtLogo11
        '
        Me.txtLogo11.EditValue = resources.GetString("txtLogo11.EditValue")
        Me.txtLogo11.Location = New System.Drawing.Point(534, 424)
        Me.txtLogo11.Name = "txtLogo11"
        Me.txtLogo11.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo11.TabIndex = 26
        '
        'txtLogo12
        '
        Me.txtLogo12.EditValue = resources.GetString("txtLogo12.EditValue")
        Me.txtLogo12.Location = New System.Drawing.Point(534, 465)
        Me.txtLogo12.Name = "txtLogo12"
        Me.txtLogo12.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo12.TabIndex = 27
        '
        'txtLogo13
        '
        Me.txtLogo13.EditValue = resources.GetString("txtLogo13.EditValue")
        Me.txtLogo13.Location = New System.Drawing.Point(534, 506)
        Me.txtLogo13.Name = "txtLogo13"
        Me.txtLogo13.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo13.TabIndex = 28
        '
        'txtLogo14
        '
        Me.txtLogo14.EditValue = resources.GetString("txtLogo14.EditValue")
        Me.txtLogo14.Location = New System.Drawing.Point(534, 547)
        Me.txtLogo14.Name = "txtLogo14"
        Me.txtLogo14.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo14.TabIndex = 29
        '
        'txtLogo15
        '
        Me.txtLogo15.EditValue = resources.GetString("txtLogo15.EditValue")
        Me.txtLogo15.Location = New System.Drawing.Point(534, 588)
        Me.txtLogo15.Name = "txtLogo15"
        Me.txtLogo15.Size = New System.Drawing.Size(225, 35)
        Me.txtLogo15.TabIndex = 30
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseTextOptions = True
        Me.SimpleButton13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton13.Location = New System.Drawing.Point(186, 424)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton13.TabIndex = 31
        Me.SimpleButton13.Text = "Configurar Marketplace Avançado"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Appearance.Options.UseTextOptions = True
        Me.SimpleButton14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton14.Location = New System.Drawing.Point(360, 424)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(168, 97)
        Me.SimpleButton14.TabIndex = 32
        Me.SimpleButton14.Text = "Passar Loja para Versão 9.10"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Location = New System.Drawing.Point(384, 15)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(124, 82)
        Me.SimpleButton17.TabIndex = 33
        Me.SimpleButton17.Text = "Pedidos Cancelados"
        '
        'frmVelmerex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 644)
        Me.Controls.Add(Me.SimpleButton17)
        Me.Controls.Add(Me.SimpleButton14)
        Me.Controls.Add(Me.SimpleButton13)
        Me.Controls.Add(Me.txtLogo15)
        Me.Controls.Add(Me.txtLogo14)
        Me.Controls.Add(Me.txtLogo13)
        Me.Controls.Add(Me.txtLogo12)
        Me.Controls.Add(Me.txtLogo11)
        Me.Controls.Add(Me.txtLogo10)
        Me.Controls.Add(Me.txtLogo9)
        Me.Controls.Add(Me.txtLogo8)
        Me.Controls.Add(Me.txtLogo7)
        Me.Controls.Add(Me.txtLogo6)
        Me.Controls.Add(Me.txtLogo5)
        Me.Controls.Add(Me.txtLogo4)
        Me.Controls.Add(Me.txtLogo3)
        Me.Controls.Add(Me.txtLogo2)
        Me.Controls.Add(Me.SimpleButton15)
        Me.Controls.Add(Me.txtLogo1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SimpleButton12)
        Me.Controls.Add(Me.SimpleButton11)
        Me.Controls.Add(Me.SimpleButton10)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVelmerex"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Velmerex"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtCelular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMensagem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCelular As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMensagem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLogo1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLogo2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo4 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo5 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo6 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo7 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo8 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo9 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo10 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo11 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo12 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo13 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo14 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtLogo15 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton17 As DevExpress.XtraEditors.SimpleButton
End Class
