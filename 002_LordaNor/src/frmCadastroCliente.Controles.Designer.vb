Imports DevExpress.XtraNavBar

Partial Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents fraTopo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents optPessoa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdAvancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraNome As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCampos1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraDiaMes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNascimento As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraEcivil As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraSexo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCampos2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraGrupo2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraGrupo1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCampos3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoneCom As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFoneCom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraFoneRes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFoneRes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCelular As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFoneCel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraEndereco As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEstado As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtLogradouro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipoLogradouro As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCEP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraObservacoes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraEmail As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As NavBarControl
    Friend WithEvents NavBarGroup2 As NavBarGroup
    Friend WithEvents navSalvar As NavBarItem
    Friend WithEvents navSair As NavBarItem
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraDataCadastro As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDataCadastro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiaMes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dtNascimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbEcivil As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbSexo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbGrupo2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbGrupo1 As DevExpress.XtraEditors.LookUpEdit
End Class
