' Declares the controls and working fields of a DevExpress XtraForm: ribbon pages, page groups,
' bar buttons, a sub-item and two grid columns, plus a few numeric and text fields. Because the
' class is Partial, these declarations join every other declaration of the same class into one
' type that shares these fields.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Google.Apis.Drive.v3.Data
Imports Newtonsoft.Json
Imports System.ServiceModel
Imports DevExpress.Pdf
Imports RestSharp
Imports System.Security.Cryptography
Imports System.Web
Imports Google.Apis.Drive.v3
Imports Google.Apis.Download
Imports DevExpress.DocumentServices.ServiceModel.DataContracts


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCredContratosCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields visible across the assembly, and WithEvents lets methods handle
    ''' their events through Handles clauses.
    ''' </summary>
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribLoja As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribRetaguarda As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdProtesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarCheque As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraVencimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdBarItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBaixarParcela As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirParcela As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVoltarPendente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEfetivar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdAlterarParcela As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Single keeps about seven significant digits, so a value such as 1234567.89 is held as
    ''' 1234568.
    ''' </summary>
    Dim wn_valoratrasadocorrigido As Single

    ''' <summary>
    ''' A class-level Dim field is Private and starts at 0 until assigned.
    ''' </summary>
    Dim wn_qtdliquidados As Integer

    Dim wn_qtdcontratosladoquitado As Integer

    ''' <summary>
    ''' Public, so code outside the form can read and write it; it holds Nothing until assigned.
    ''' </summary>
    Public wc_guiadetalhes As String

End Class
