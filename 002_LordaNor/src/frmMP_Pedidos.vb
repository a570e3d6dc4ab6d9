' Holds this form's data sets and tables as instance fields, builds its designer controls on
' construction, and releases designer-created components when disposed.
Imports DevExpress.Pdf.Native.BouncyCastle.Asn1
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts.Model
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.iCalendar.Components
Imports MimeTypeMap.List.MimeTypes
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsPedido As New DataSet
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so this table and the others declared with Dim
    ''' are reachable only inside this class, unlike the Public ones.
    ''' </summary>
    Dim tbRastreio As New DataTable
    Public tbListaPedidosID As New DataTable
    Public tbDanfeEtq As New DataTable("danfe")
    Public tbRelacaoProdutos As New DataTable
    Public dsInconsistencia As New DataSet
    Dim tbCanalAux As New DataTable
    Dim tbComputador As New DataTable
    Dim tbCorMultipla As New DataTable

    ''' <summary>
    ''' InitializeComponent must run before any code here touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base class still dispose the form even if disposing the
        ' components throws.
        Try
            ' Components are disposed only when called with disposing True and the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
