<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFornecedorManutencao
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbltxtFantasia = New DevExpress.XtraEditors.LabelControl()
        Me.txtFantasia = New DevExpress.XtraEditors.TextEdit()
        Me.lbltxtRazao = New DevExpress.XtraEditors.LabelControl()
        Me.txtRazao = New DevExpress.XtraEditors.TextEdit()
        Me.lbloptPessoa = New DevExpress.XtraEditors.LabelControl()
        Me.optPessoa = New DevExpress.XtraEditors.RadioGroup()
        Me.lbltxtContato = New DevExpress.XtraEditors.LabelControl()
        Me.txtContato = New DevExpress.XtraEditors.TextEdit()
        Me.lbltxtObs = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.lblchkPedCompra = New DevExpress.XtraEditors.LabelControl()
        Me.chkPedCompra = New DevExpress.XtraEditors.CheckEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colrazao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collogradouro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltelefone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobsfone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colinternet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobsemail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEndAlterar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEndIncluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFoneIncluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFoneAlterar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEmailIncluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEmailAlterar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFantasia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltxtFantasia
        '
        Me.lbltxtFantasia.Location = New System.Drawing.Point(12, 15)
        Me.lbltxtFantasia.Name = "lbltxtFantasia"
        Me.lbltxtFantasia.Text = "Fantasia"
        '
        'txtFantasia
        '
        Me.txtFantasia.Location = New System.Drawing.Point(150, 12)
        Me.txtFantasia.Name = "txtFantasia"
        Me.txtFantasia.Size = New System.Drawing.Size(300, 22)
        Me.txtFantasia.TabIndex = 1
        '
        'lbltxtRazao
        '
        Me.lbltxtRazao.Location = New System.Drawing.Point(12, 47)
        Me.lbltxtRazao.Name = "lbltxtRazao"
        Me.lbltxtRazao.Text = "Razão Social"
        '
        'txtRazao
        '
        Me.txtRazao.Location = New System.Drawing.Point(150, 44)
        Me.txtRazao.Name = "txtRazao"
        Me.txtRazao.Size = New System.Drawing.Size(466, 22)
        Me.txtRazao.TabIndex = 2
        '
        'lbloptPessoa
        '
        Me.lbloptPessoa.Location = New System.Drawing.Point(12, 79)
        Me.lbloptPessoa.Name = "lbloptPessoa"
        Me.lbloptPessoa.Text = "Pessoa"
        '
        'optPessoa
        '
        Me.optPessoa.Location = New System.Drawing.Point(150, 76)
        Me.optPessoa.Name = "optPessoa"
        Me.optPessoa.Size = New System.Drawing.Size(260, 32)
        Me.optPessoa.TabIndex = 3
        Me.optPessoa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Jurídica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Física")})
        '
        'lbltxtContato
        '
        Me.lbltxtContato.Location = New System.Drawing.Point(12, 121)
        Me.lbltxtContato.Name = "lbltxtContato"
        Me.lbltxtContato.Text = "Contato"
        '
        'txtContato
        '
        Me.txtContato.Location = New System.Drawing.Point(150, 118)
        Me.txtContato.Name = "txtContato"
        Me.txtContato.Size = New System.Drawing.Size(300, 22)
        Me.txtContato.TabIndex = 4
        '
        'lbltxtObs
        '
        Me.lbltxtObs.Location = New System.Drawing.Point(12, 153)
        Me.lbltxtObs.Name = "lbltxtObs"
        Me.lbltxtObs.Text = "Observação"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(150, 150)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(466, 22)
        Me.txtObs.TabIndex = 5
        '
        'lblchkPedCompra
        '
        Me.lblchkPedCompra.Location = New System.Drawing.Point(12, 185)
        Me.lblchkPedCompra.Name = "lblchkPedCompra"
        Me.lblchkPedCompra.Text = "Pedido de Compra"
        '
        'chkPedCompra
        '
        Me.chkPedCompra.Location = New System.Drawing.Point(150, 182)
        Me.chkPedCompra.Name = "chkPedCompra"
        Me.chkPedCompra.Size = New System.Drawing.Size(466, 22)
        Me.chkPedCompra.TabIndex = 6
        Me.chkPedCompra.Properties.Caption = "Usar em pedidos de compra"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(640, 218)
        Me.PanelControl1.TabIndex = 2
        '
        'colrazao
        '
        Me.colrazao.Caption = "Razão"
        Me.colrazao.FieldName = "razao"
        Me.colrazao.Name = "colrazao"
        Me.colrazao.Visible = True
        Me.colrazao.VisibleIndex = 0
        Me.colrazao.OptionsColumn.AllowEdit = False
        '
        'collogradouro
        '
        Me.collogradouro.Caption = "Logradouro"
        Me.collogradouro.FieldName = "logradouro"
        Me.collogradouro.Name = "collogradouro"
        Me.collogradouro.Visible = True
        Me.collogradouro.VisibleIndex = 1
        Me.collogradouro.OptionsColumn.AllowEdit = False
        '
        'colnumero
        '
        Me.colnumero.Caption = "Nº"
        Me.colnumero.FieldName = "numero"
        Me.colnumero.Name = "colnumero"
        Me.colnumero.Visible = True
        Me.colnumero.VisibleIndex = 2
        Me.colnumero.OptionsColumn.AllowEdit = False
        '
        'colcidade
        '
        Me.colcidade.Caption = "Cidade"
        Me.colcidade.FieldName = "cidade"
        Me.colcidade.Name = "colcidade"
        Me.colcidade.Visible = True
        Me.colcidade.VisibleIndex = 3
        Me.colcidade.OptionsColumn.AllowEdit = False
        '
        'colestado
        '
        Me.colestado.Caption = "UF"
        Me.colestado.FieldName = "estado"
        Me.colestado.Name = "colestado"
        Me.colestado.Visible = True
        Me.colestado.VisibleIndex = 4
        Me.colestado.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(640, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colrazao, Me.collogradouro, Me.colnumero, Me.colcidade, Me.colestado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coltelefone
        '
        Me.coltelefone.Caption = "Telefone"
        Me.coltelefone.FieldName = "telefone"
        Me.coltelefone.Name = "coltelefone"
        Me.coltelefone.Visible = True
        Me.coltelefone.VisibleIndex = 0
        '
        'colobsfone
        '
        Me.colobsfone.Caption = "Obs."
        Me.colobsfone.FieldName = "obs"
        Me.colobsfone.Name = "colobsfone"
        Me.colobsfone.Visible = True
        Me.colobsfone.VisibleIndex = 1
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(640, 110)
        Me.GridControl2.TabIndex = 11
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltelefone, Me.colobsfone})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colinternet
        '
        Me.colinternet.Caption = "E-mail"
        Me.colinternet.FieldName = "internet"
        Me.colinternet.Name = "colinternet"
        Me.colinternet.Visible = True
        Me.colinternet.VisibleIndex = 0
        '
        'colobsemail
        '
        Me.colobsemail.Caption = "Obs."
        Me.colobsemail.FieldName = "obs"
        Me.colobsemail.Name = "colobsemail"
        Me.colobsemail.Visible = True
        Me.colobsemail.VisibleIndex = 1
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(640, 110)
        Me.GridControl3.TabIndex = 12
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colinternet, Me.colobsemail})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(500, 8)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(120, 34)
        Me.cmdCancela.Text = "Cancelar"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Location = New System.Drawing.Point(370, 8)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(120, 34)
        Me.cmdConfirma.Text = "Salvar"
        '
        'cmdEndAlterar
        '
        Me.cmdEndAlterar.Location = New System.Drawing.Point(240, 8)
        Me.cmdEndAlterar.Name = "cmdEndAlterar"
        Me.cmdEndAlterar.Size = New System.Drawing.Size(120, 34)
        Me.cmdEndAlterar.Text = "Alterar Endereço"
        '
        'cmdEndIncluir
        '
        Me.cmdEndIncluir.Location = New System.Drawing.Point(110, 8)
        Me.cmdEndIncluir.Name = "cmdEndIncluir"
        Me.cmdEndIncluir.Size = New System.Drawing.Size(120, 34)
        Me.cmdEndIncluir.Text = "Incluir Endereço"
        '
        'cmdFoneIncluir
        '
        Me.cmdFoneIncluir.Location = New System.Drawing.Point(110, 48)
        Me.cmdFoneIncluir.Name = "cmdFoneIncluir"
        Me.cmdFoneIncluir.Size = New System.Drawing.Size(120, 34)
        Me.cmdFoneIncluir.Text = "Incluir Telefone"
        '
        'cmdFoneAlterar
        '
        Me.cmdFoneAlterar.Location = New System.Drawing.Point(240, 48)
        Me.cmdFoneAlterar.Name = "cmdFoneAlterar"
        Me.cmdFoneAlterar.Size = New System.Drawing.Size(120, 34)
        Me.cmdFoneAlterar.Text = "Alterar Telefone"
        '
        'cmdEmailIncluir
        '
        Me.cmdEmailIncluir.Location = New System.Drawing.Point(370, 48)
        Me.cmdEmailIncluir.Name = "cmdEmailIncluir"
        Me.cmdEmailIncluir.Size = New System.Drawing.Size(120, 34)
        Me.cmdEmailIncluir.Text = "Incluir E-mail"
        '
        'cmdEmailAlterar
        '
        Me.cmdEmailAlterar.Location = New System.Drawing.Point(500, 48)
        Me.cmdEmailAlterar.Name = "cmdEmailAlterar"
        Me.cmdEmailAlterar.Size = New System.Drawing.Size(120, 34)
        Me.cmdEmailAlterar.Text = "Alterar E-mail"
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(640, 90)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl1.Controls.Add(Me.lbltxtFantasia)
        Me.PanelControl1.Controls.Add(Me.txtFantasia)
        Me.PanelControl1.Controls.Add(Me.lbltxtRazao)
        Me.PanelControl1.Controls.Add(Me.txtRazao)
        Me.PanelControl1.Controls.Add(Me.lbloptPessoa)
        Me.PanelControl1.Controls.Add(Me.optPessoa)
        Me.PanelControl1.Controls.Add(Me.lbltxtContato)
        Me.PanelControl1.Controls.Add(Me.txtContato)
        Me.PanelControl1.Controls.Add(Me.lbltxtObs)
        Me.PanelControl1.Controls.Add(Me.txtObs)
        Me.PanelControl1.Controls.Add(Me.lblchkPedCompra)
        Me.PanelControl1.Controls.Add(Me.chkPedCompra)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.cmdEndAlterar)
        Me.PanelControl2.Controls.Add(Me.cmdEndIncluir)
        Me.PanelControl2.Controls.Add(Me.cmdFoneIncluir)
        Me.PanelControl2.Controls.Add(Me.cmdFoneAlterar)
        Me.PanelControl2.Controls.Add(Me.cmdEmailIncluir)
        Me.PanelControl2.Controls.Add(Me.cmdEmailAlterar)
        '
        'frmFornecedorManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmFornecedorManutencao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fornecedor"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFantasia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbltxtFantasia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFantasia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbltxtRazao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRazao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbloptPessoa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optPessoa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lbltxtContato As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtContato As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbltxtObs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblchkPedCompra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPedCompra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colrazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collogradouro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltelefone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobsfone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colinternet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobsemail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEndAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEndIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFoneIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFoneAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEmailIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEmailAlterar As DevExpress.XtraEditors.SimpleButton
End Class
