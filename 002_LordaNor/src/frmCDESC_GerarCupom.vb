' Declares the controls, two binding sources, a typed data set and a few state fields of a
' DevExpress XtraForm, with the DesignerGenerated attribute marking it as Windows Forms Designer
' code. Partial lets every other declaration of frmCDESC_GerarCupom use these fields as members of
' one class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCDESC_GerarCupom
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets a method of this class subscribe to the control's events with a
    ''' Handles clause, and assigning a new instance to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colretorno As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid columns reference for in-place editing, so
    ''' one instance can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colmensagem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navEnviarSMS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimiteMaximo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimite As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls and tracks the current row, so
    ''' controls bound through it move together.
    ''' </summary>
    Friend WithEvents GerarcreditoBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The type is qualified with the LordaNor namespace, so it resolves to that project's
    ''' dsCashBack class and not to one from an imported namespace.
    ''' </summary>
    Friend WithEvents DsCashBack As LordaNor.dsCashBack
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rLoja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cLoja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CbretornosmsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents scroll1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rSemCompra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtFinalSemCompra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicioSemCompra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rReCompra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtFinalReCompra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicioReCompra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVelmerexExtra As DevExpress.XtraEditors.PanelControl
    Friend WithEvents optEnvioVelmerex As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents navMassaZenmetec As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents optGravarRegistro As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' Public, unlike the other state fields, so other classes can read or set it directly on a
    ''' form instance; it is Nothing until assigned.
    ''' </summary>
    Public wc_listaemail As String

    ''' <summary>
    ''' Integer fields start at 0, so any read before assignment sees zero credits.
    ''' </summary>
    Private wn_creditos As Integer
    Private wn_creditosextras As Integer


    ''' <summary>
    ''' A Date field starts at Date.MinValue, so comparing it before assignment treats it as the
    ''' earliest possible date.
    ''' </summary>
    Private wd_validaderetornadaservidor As Date

End Class
