' Partial designer half of a DevExpress form: it declares grid columns, a memo editor, a warning
' panel with labels, empty address and person strings and an items table, and frees the designer's
' component container on disposal. The constructor must call InitializeComponent before any
' declared control is used.
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMP_PedidoValidarDados
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These WithEvents controls stay Nothing until they are assigned, so code touching them must
    ''' run after InitializeComponent.
    ''' </summary>
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fraAviso As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblAviso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFull As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Starting as empty strings, these fields accept String methods such as Trim before any value
    ''' is loaded.
    ''' </summary>
    Dim wc_enderecof As String = ""
    Dim wc_bairrof As String = ""
    Dim wc_cidadef As String = ""
    Dim wc_estadof As String = ""
    Dim wc_enderecoe As String = ""
    Dim wc_bairroe As String = ""
    Dim wc_cidadee As String = ""
    Dim wc_estadoe As String = ""
    Dim wc_pessoa As String = ""
    ''' <summary>
    ''' tbItens exists from construction, empty and without columns, until something fills it.
    ''' </summary>
    Dim tbItens As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base Dispose runs even if disposing components throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalization, and
            ' only when the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
