Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid.Rows

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any handler in this class that uses a Handles clause on this button
    ''' is attached whenever the field is assigned, and moves to the new instance if it is
    ''' reassigned.
    ''' </summary>
    Friend WithEvents cmdCarregarQtd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPercentualLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach this ribbon group and the buttons
    ''' above.
    ''' </summary>
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

End Class
