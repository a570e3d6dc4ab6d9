' Designer half of a DevExpress report form: it declares the panels, period date editors, option
' group and grid columns that InitializeComponent builds, and it holds the form's data tables and
' running decimal totals. The constructor creates the controls, and Dispose releases the designer
' container, so the two bracket the form's lifetime.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCR_AgrupadoLoja
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from the finalizer, and the
        ' Nothing check covers forms whose designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not a container existed, so the XtraForm always releases
        ' its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraPeriodoAnterior As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinalAnterior As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicioAnterior As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optVendasCashback As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' The DataSet starts empty, and the tables below are separate instances that are not added to
    ''' it here.
    ''' </summary>
    Dim dsTabelas As New DataSet

    Dim tbmetas_loja As New DataTable
    Dim tbagrupado_loja As New DataTable
    Dim tbanterior As New DataTable
    ''' <summary>
    ''' Totals start at zero for each form instance, and no code in this class resets them.
    ''' </summary>
    Private totticket As Decimal = 0
    Private totpa As Decimal = 0
    Private totmeta As Decimal = 0
    Private totmarkup As Decimal = 0
    Private totmargem As Decimal = 0
    Private totmediapeca As Decimal = 0
    Private totdesconto As Decimal = 0
    Private totcrescimento As Decimal = 0
    Private totcrescimentovenda As Decimal = 0
    Private percentualPU As Decimal = 0


    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' InitializeComponent must run first so that every WithEvents control exists before any
    ''' handler or caller uses it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
