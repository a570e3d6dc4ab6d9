' Declares the editors and containers of a DevExpress form: radio groups, a calculator edit and a
' spin edit inside group controls and a tab page, plus a store code and three DataTables created
' empty with the form. The constructor must run InitializeComponent before these controls are
' usable, and Dispose releases the component container before the base form cleans up.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLojasManutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As Friend WithEvents fields, these controls can be wired to handlers with Handles clauses
    ''' and reached from elsewhere in the assembly.
    ''' </summary>
    Friend WithEvents radioPermitetrocadinheiro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl48 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optDeposito As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl52 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAtacadoDesconto As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl51 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calAtacadoVLMinimo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl50 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spAtacadoQtdMinimo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl49 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAtacadoUsar As DevExpress.XtraEditors.RadioGroup

    ' wn_codigoloja = Codigo da Loja
    Dim wn_codigoloja As Integer
    ''' <summary>
    ''' Each table starts empty, so reading it before it is filled yields zero rows.
    ''' </summary>
    Dim tbControle As New DataTable
    Dim tbLoja As New DataTable
    Dim tbOutraLoja As New DataTable

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, and it is released only on an explicit Dispose, not from
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form always disposes, whichever path called in.
        MyBase.Dispose(disposing)
    End Sub
End Class
