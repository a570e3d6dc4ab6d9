' Declares part of a DevExpress XtraForm: its ribbon page groups and bar buttons, grid columns
' with a calculator repository editor, panels, a group control, a radio group, two date editors,
' labels and a button, plus integer and boolean state fields. The WithEvents fields let event
' handlers in the class's other partial files bind to these controls. The state fields are shared
' by every member of the class.
Imports System.ComponentModel
Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.ServiceModel.Channels
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Model
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCR_Estoque
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents ribG1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Friend WithEvents lets Handles clauses anywhere in this partial class attach to the control,
    ''' and assigning a new instance to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdEstoqueVendas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAtualizaRecebimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRecebimentos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAtualizarVendas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAtualizarAReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteracaoPreco As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraColunasMarinho As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optAtualizarColunas As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmdMarinho As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Dim at class level makes these fields private to frmCR_Estoque, shared across all its
    ''' partial files, and zero until assigned.
    ''' </summary>
    Dim wn_codmarca As Integer
    Dim wn_codfornecedor As Integer
    ''' <summary>
    ''' Public, so code outside the form can set this before the form uses it; it stays 0 if never
    ''' set.
    ''' </summary>
    Public wn_codloja As Integer
    Dim wn_cor As Integer
    ''' <summary>
    ''' Public Boolean that defaults to False until some caller sets it.
    ''' </summary>
    Public wl_coragrupada As Boolean

    Dim wn_filtroloja As Integer
    Dim wn_filtromarca As Integer

    ''' <summary>
    ''' &amp;H200 equals the Win32 CS_NOCLOSE class-style bit, which disables a window's close
    ''' command when it is OR'd into the window class style.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
