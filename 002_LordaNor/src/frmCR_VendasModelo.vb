' Declares the designer-managed controls of a DevExpress XtraForm: grid columns, an in-place
' lookup editor, two BindingSource fields and a navigation bar item, plus a Win32 class-style
' constant.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Math
Imports DevExpress.XtraGrid.Views.Base
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCR_VendasModelo
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are shared in-place editors, and a grid column shows this lookup editor
    ''' when its ColumnEdit property points to it.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit36 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BindingCategoria As BindingSource
    Friend WithEvents BindingSubcategoria As BindingSource
    Friend WithEvents navTransferencias As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' &amp;H200 is the Win32 class-style bit that, OR-ed into CreateParams.ClassStyle, disables
    ''' the window's close button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
End Class
