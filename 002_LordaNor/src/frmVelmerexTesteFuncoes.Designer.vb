<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmVelmerexTesteFuncoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVence2 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtVence1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.GridControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl6, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Location = New Point(11, 66)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New Size(960, 228)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Location = New Point(11, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New Size(156, 48)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Carrega Autorizações de Desconto Pendentes"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Location = New Point(11, 300)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New Size(156, 48)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Mostra um ou mais itens da Autorização Selecionada"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New Point(11, 354)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New Size(960, 218)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Location = New Point(11, 578)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New Size(156, 48)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Autorizar"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Options.UseTextOptions = True
        Me.SimpleButton4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton4.Location = New Point(173, 578)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New Size(156, 48)
        Me.SimpleButton4.TabIndex = 5
        Me.SimpleButton4.Text = "Reprovar"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = DockStyle.Fill
        Me.XtraTabControl1.Location = New Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New Size(984, 661)
        Me.XtraTabControl1.TabIndex = 6
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton4)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New Size(978, 633)
        Me.XtraTabPage1.Text = "Teste Funções"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New Size(978, 633)
        Me.XtraTabPage2.Text = "Baixar XML PedcompraRecebeCabec"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Location = New Point(173, 19)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New Size(156, 48)
        Me.SimpleButton6.TabIndex = 3
        Me.SimpleButton6.Text = "Baixar em F:\temp\xmlnfe"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Location = New Point(11, 19)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New Size(156, 48)
        Me.SimpleButton5.TabIndex = 2
        Me.SimpleButton5.Text = "Carregar"
        '
        'GridControl3
        '
        Me.GridControl3.Location = New Point(11, 73)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New Size(960, 553)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New Size(978, 633)
        Me.XtraTabPage3.Text = "Novas Consultas Loja Exemplo"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl4)
        Me.PanelControl1.Dock = DockStyle.Top
        Me.PanelControl1.Location = New Point(0, 72)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New Size(978, 410)
        Me.PanelControl1.TabIndex = 3
        '
        'GridControl4
        '
        Me.GridControl4.Dock = DockStyle.Fill
        Me.GridControl4.Location = New Point(2, 2)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New Size(974, 406)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton8)
        Me.PanelControl2.Controls.Add(Me.SimpleButton7)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Dock = DockStyle.Top
        Me.PanelControl2.Location = New Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New Size(978, 72)
        Me.PanelControl2.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New Font("Tahoma", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.dtVence2)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.dtVence1)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Dock = DockStyle.Left
        Me.GroupControl2.Location = New Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New Size(241, 68)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Período"
        '
        'dtVence2
        '
        Me.dtVence2.EditValue = Nothing
        Me.dtVence2.EnterMoveNextControl = True
        Me.dtVence2.Location = New Point(123, 38)
        Me.dtVence2.Name = "dtVence2"
        Me.dtVence2.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence2.Properties.Appearance.Options.UseFont = True
        Me.dtVence2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVence2.Size = New Size(112, 26)
        Me.dtVence2.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New Font("Tahoma", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New Point(123, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New Size(27, 11)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "ATÉ:"
        '
        'dtVence1
        '
        Me.dtVence1.EditValue = Nothing
        Me.dtVence1.EnterMoveNextControl = True
        Me.dtVence1.Location = New Point(5, 38)
        Me.dtVence1.Name = "dtVence1"
        Me.dtVence1.Properties.Appearance.Font = New Font("Tahoma", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence1.Properties.Appearance.Options.UseFont = True
        Me.dtVence1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVence1.Size = New Size(112, 26)
        Me.dtVence1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New Font("Tahoma", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New Point(5, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New Size(21, 11)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "DE:"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Dock = DockStyle.Left
        Me.SimpleButton7.Location = New Point(243, 2)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New Size(130, 68)
        Me.SimpleButton7.TabIndex = 0
        Me.SimpleButton7.Text = "Formas de Pagamento"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Dock = DockStyle.Left
        Me.SimpleButton8.Location = New Point(373, 2)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New Size(130, 68)
        Me.SimpleButton8.TabIndex = 2
        Me.SimpleButton8.Text = "Grupos"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl5)
        Me.PanelControl3.Controls.Add(Me.GridControl6)
        Me.PanelControl3.Dock = DockStyle.Fill
        Me.PanelControl3.Location = New Point(0, 482)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New Size(978, 151)
        Me.PanelControl3.TabIndex = 5
        '
        'GridControl5
        '
        Me.GridControl5.Dock = DockStyle.Fill
        Me.GridControl5.Location = New Point(2, 2)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New Size(527, 147)
        Me.GridControl5.TabIndex = 2
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        '
        'GridControl6
        '
        Me.GridControl6.Dock = DockStyle.Right
        Me.GridControl6.Location = New Point(529, 2)
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New Size(447, 147)
        Me.GridControl6.TabIndex = 3
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        '
        'frmVelmerexTesteFuncoes
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(984, 661)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "frmVelmerexTesteFuncoes"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Teste de Funções"
        Me.WindowState = FormWindowState.Maximized
        CType(Me.GridControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl3, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl4, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl5, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtVence2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtVence1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
End Class
