' Declares the designer-managed fields of a DevExpress XtraForm, namely two grid lookup editors, a
' binding source and a grid column.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmNFeEmitidas
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses receive these fields' events, and assigning a field a new
    ''' object moves those handlers to it.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NfestatusBindingSource As BindingSource
    Friend WithEvents coldatalink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

End Class
