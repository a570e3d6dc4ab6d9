Imports System.Management
Imports DevExpress.Data.Helpers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmProduto
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents modelocorBindingSource3 As BindingSource
    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler whose Handles clause names one of
    ''' them is attached when a control is assigned to the field and detached when the field is
    ''' reassigned or set to Nothing.
    ''' </summary>
    Friend WithEvents MarcaBindingSource As BindingSource
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LojaBindingSource As BindingSource
    ''' <summary>
    ''' Both dataset fields are Friend, so other code in the same assembly can read or swap these
    ''' instances; a binding source already pointed at the old instance keeps using it.
    ''' </summary>
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents fraGradePedido As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents letrasBindingSource As BindingSource
    Friend WithEvents DsCompra As dsCompra
    ''' <summary>
    ''' A LookUpEdit shows a display column but keeps the chosen key in EditValue, which stays
    ''' Nothing until a row is picked.
    ''' </summary>
    Friend WithEvents cmbLetra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit9 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RegimeentradaBindingSource As BindingSource
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtGradeVitrine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCor2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCor2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCor2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A repository item is an editor template that grid columns or in-place editors refer to, not
    ''' a control placed on the form.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A CalcEdit keeps a numeric EditValue, typed directly or entered through its drop-down
    ''' calculator.
    ''' </summary>
    Friend WithEvents icms_s_aliquota As DevExpress.XtraEditors.CalcEdit

    ''' <summary>
    ''' This count and the next start at zero until code assigns them.
    ''' </summary>
    Private wn_linhascor As Integer
    Private wn_linhastamanho As Integer

End Class
