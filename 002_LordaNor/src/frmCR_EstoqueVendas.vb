' Partial designer half of a DevExpress form that declares its controls and its data holders. The
' controls are grid columns with a lookup editor, a panel with a button, and two group boxes
' holding radio groups and a store lookup. The constructor builds the controls, and Dispose
' releases the designer's component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCR_EstoqueVendas
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TamanhoBindingSource As BindingSource
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEstoqueVendaZero As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' These are created with the form, before the constructor body runs, so they are never
    ''' Nothing.
    ''' </summary>
    Private dsTabelas As New DataSet
    Private dsConsulta As New DataSet
    Private tbEstoqueVendaLoja As New DataTable
    ''' <summary>
    ''' At class level Dim means Private; both dates hold Date.MinValue until assigned.
    ''' </summary>
    Dim wd_inicio As Date
    Dim wd_final As Date

    ''' <summary>
    ''' InitializeComponent must run first, or the WithEvents controls stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is Nothing when the designer created no component for it. Freeing it only
        ' when disposing is True keeps managed cleanup out of the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs even when the container is Nothing, so the form's handle and child controls are
        ' still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
