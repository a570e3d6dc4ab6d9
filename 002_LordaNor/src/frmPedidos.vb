' Declares designer-generated members of a DevExpress XtraForm partial class: ribbon bar items and
' a ribbon page group held WithEvents, so handler methods in the class can bind to them through
' Handles clauses, plus one private integer field.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAprovarPendente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDeixarPendente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' Starts at 0, the Integer default, until some code assigns it.
    ''' </summary>
    Private wn_codigomodelo As Integer
End Class
