' Declares the controls of a DevExpress form: option groups for carnê, authorization, contract,
' settlement and viewing choices, a grid of parcel columns, and the binding sources and typed
' datasets behind them. Besides the controls, the form holds a public DataSet and a private flag.
' The constructor builds the controls through InitializeComponent. Dispose releases the component
' container before the base form cleans up.
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in this partial class can subscribe to
    ''' these controls' events without wiring them by hand.
    ''' </summary>
    Friend WithEvents pctLogo710x355 As PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraContrato As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblContrato As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraImpCarne As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCarne As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraImpAutorizacao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAutorizacao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraImpContrato As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optContrato As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Binding sources connect the grid and lookup editors to tables of the typed datasets declared
    ''' beside them.
    ''' </summary>
    Friend WithEvents CredparametrosBindingSource As BindingSource
    Friend WithEvents DsCrediario As dsCrediario
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optVisualizar As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CredparcelaBindingSource As BindingSource
    Friend WithEvents DsCrediarioImp As dsCrediarioImp
    ''' <summary>
    ''' Grid columns for the parcel list; colmarcar and RepositoryItemLookUpEdit1 are separate
    ''' editor hooks on that grid.
    ''' </summary>
    Friend WithEvents coldiasatraso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorcorrigido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarcar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescrparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtpagamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CredstatusparcelaBindingSource As BindingSource
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraQuitacao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optQuitacao As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' Public and created empty when the form is constructed, so code holding the form instance can
    ''' fill or read it.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Dim at class level makes this field Private; it stays False until some code in the class
    ''' assigns it.
    ''' </summary>
    Dim wl_contratodeacordo As Boolean

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents fields above are Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, where disposing is True,
        ' not on the finalizer path. The Nothing check covers a form that has no component
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the XtraForm base always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
