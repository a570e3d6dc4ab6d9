' Designer half of a DevExpress form: it frees the component container on disposal, declares a
' checked combo box, and holds the tables, dataset, totals and type flag shared across the partial
' class.
Imports DevExpress.XtraCharts.Model
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEvroviaGrupo
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, and only if the designer created a
        ' container; the base call still runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit

    ''' <summary>
    ''' The tables and dataset exist from construction, so they start empty rather than Nothing.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbGrupo As New DataTable
    Dim ds As New DataSet
    ''' <summary>
    ''' All four decimal totals start at zero when the form is built.
    ''' </summary>
    Dim totpant1 As Decimal = 0
    Dim totpatu1 As Decimal = 0
    Dim totpant2 As Decimal = 0
    Dim totpatu2 As Decimal = 0

    Dim wn_tipoatual As Integer = 1

    ''' <summary>
    ''' Hex 200 matches the Win32 class style bit that hides a window's close button.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON = &H200

    ''' <summary>
    ''' Field initializers have already run before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
