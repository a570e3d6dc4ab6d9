Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.Pdf
Imports DevExpress.XtraEditors
Imports System.ServiceModel.Configuration
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Ribbon

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMP_ProdutosManutencao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRetirarCor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents fraAtrib08 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAtrib07 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAtrib06 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAtrib05 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit8 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Mpatrib01BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookUpEdit7 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit6 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Mpatrib02BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mpatrib08BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mpatrib07BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mpatrib06BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mpatrib05BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mpatrib04BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mpatrib03BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MpmodelocorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtGenero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCategoria As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RichEditControl1 As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdTransferirTexto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Like the other TextEdit fields, this holds its value as edit text with no declared numeric
    ''' type. Any check on its format has to come from code outside these declarations.
    ''' </summary>
    Friend WithEvents txtCEST As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' This field's name matches the type LordaNor.dsProduto, ignoring case, so inside this class an
    ''' unqualified dsProduto means this field and not the typed dataset. That is why DsProduto1 is
    ''' declared with the qualified type name. The field itself is typed as a plain DataSet, so
    ''' members of the typed dataset are not reachable through it without a cast.
    ''' </summary>
    Public dsProduto As DataSet
    ''' <summary>
    ''' The photo links of the listing; Load adds its column on the first opening.
    ''' </summary>
    Private tbLinksPai As New DataTable
    ''' <summary>
    ''' As an Integer field this starts at 0 until code assigns it.
    ''' </summary>
    Private wn_linhapadraoinicial As Integer

End Class
