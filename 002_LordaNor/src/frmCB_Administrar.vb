' Declares part of a designer-generated DevExpress XtraForm: ribbon buttons and page groups, a
' grid column, group panels, store selectors, a purchase-period radio group with two date editors,
' and two private integers. The controls are declared WithEvents, so event handlers can attach to
' them through Handles clauses.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Net.Mail
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraBars.Commands
Imports DevExpress.XtraEditors.TextEdit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCB_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdVerCodigo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReativar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBarItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerCreditosDisponiveis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBarItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBarItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A CheckedComboBoxEdit lets several items be checked at once, so this selection is a set of
    ''' values rather than a single one.
    ''' </summary>
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cmdRenegociar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optComprasPeriodo As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' The two DateEdit controls are independent, and nothing declared here keeps dtCompras1 at or
    ''' before dtCompras2.
    ''' </summary>
    Friend WithEvents dtCompras1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtCompras2 As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' Both integers start at zero until assigned and, unlike the Friend controls, are reachable
    ''' only inside this class.
    ''' </summary>
    Private wn_creditos As Integer
    Private wn_creditosextras As Integer

End Class
