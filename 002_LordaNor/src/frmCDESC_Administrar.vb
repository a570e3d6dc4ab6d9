' Declares part of a DevExpress XtraForm: ribbon buttons, a ribbon page with its groups, and a
' group box holding a radio group and two date editors, all as WithEvents fields so event handlers
' can attach to them with Handles clauses, plus two integer counters.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms.ListViewItem
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.Utils
Imports LordaNor.frmCDESC_Abertura

Imports RestSharp
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCDESC_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents cmdBarItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReativar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerCreditosDisponiveis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optComprasPeriodo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtCompras1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtCompras2 As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' Dim at class level makes these two counters Private to the form, and as Integer fields they
    ''' hold 0 until something assigns them.
    ''' </summary>
    Dim wn_creditos As Integer
    Dim wn_creditosextras As Integer

End Class
