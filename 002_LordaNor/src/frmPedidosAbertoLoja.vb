' Holds the designer half of a DevExpress XtraForm. The constructor runs InitializeComponent, and
' Dispose releases the component container before the base form. The fields are two DataSets plus
' WithEvents grid columns and lookup editors.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedidosAbertoLoja
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both DataSets are created per form instance, so they are never Nothing after construction.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Dim ds As New DataSet

    ''' <summary>
    ''' Any code added here that uses the form's controls must come after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only when disposing is True, and may be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths so the XtraForm always cleans up.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colprecopadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldesconto_v As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecototal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigopedloja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_vendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_vendatipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltamanho_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcategoria_descricao As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items act as in-place grid editors that columns can share.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
End Class
