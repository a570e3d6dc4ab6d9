' Declares part of a DevExpress form class, holding its component cleanup, WithEvents control
' fields, private state fields and the constructor that builds the designed layout.
Imports DevExpress.XtraCharts
Imports DevExpress.Data.Helpers
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Net.WebRequestMethods

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPR_ModelosEstoque
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and the
        ' container can be Nothing when no container-owned components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form still releases its own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind events to these fields, and assigning a new object
    ''' moves the handlers to it.
    ''' </summary>
    Friend WithEvents CategoriaBindingSource As BindingSource
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SubcategoriaBindingSource As BindingSource
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ColecaoBindingSource As BindingSource
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup4 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl

    Private wn_codmarca As Integer
    Public wn_codloja As Integer
    Private wn_cor As Integer
    ''' <summary>
    ''' Field initializers run before InitializeComponent, so these tables start empty rather than
    ''' Nothing.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Public tbestoque_por_marca As New DataTable
    Public wl_coragrupada As Boolean
    Private tbEnvioLojas As New DataTable("lojas")

    Dim wn_filtroloja As Integer
    Dim wn_filtromarca As Integer

    ''' <summary>
    ''' The WithEvents fields stay Nothing until InitializeComponent assigns them, so it must run
    ''' before any of those controls are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
