' Declares the form's designer-held ribbon items, grid columns and logo picture box as WithEvents
' fields, alongside public data fields that the rest of the class and its callers share. Because
' the class is partial, these fields are visible to every other part of the same form class.
Imports System.ComponentModel
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports RestSharp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMP_ListaPicking
    Inherits DevExpress.XtraEditors.XtraForm

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, reassigning any of these fields moves Handles-clause handlers to the new
    ''' instance, and setting one to Nothing detaches them.
    ''' </summary>
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRevogarAtendimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRedirecionarAtendimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTransferencias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPararIniciarAutomacao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdPularPicking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pctLogo710x355 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdFiltrarEntrega As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdEtiquetaAlternativa As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Both DataSets start as Nothing and must be assigned before any member reads them.
    ''' </summary>
    Public dsPedido As DataSet
    Public dsTabelas As DataSet
    ''' <summary>
    ''' Created with the form, so it is empty rather than Nothing until reassigned.
    ''' </summary>
    Public tbCanaisPossiveis As New DataTable
    Public wn_linhapedidoemprocesso As Integer
    ''' <summary>
    ''' Dim at class level makes this Private; it starts as Nothing.
    ''' </summary>
    Dim tbCanalAux As DataTable
End Class
