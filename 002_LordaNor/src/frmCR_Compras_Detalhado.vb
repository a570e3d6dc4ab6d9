' Declares the designer half of a DevExpress form: its component container, navigation and panel
' controls, per-instance DataTables and decimal running totals for the rest of the class to fill
' and read. The constructor builds the controls, and Dispose releases the component container
' before the base form.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCR_Compras_Detalhado
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' Each table starts empty for every form instance, so reads before filling see zero rows, not
    ''' Nothing.
    ''' </summary>
    Dim tbMarca As New DataTable
    Dim tbLoja_resumo As New DataTable
    Dim tbRecebimento_detalhado As New DataTable
    Dim tbComprador As New DataTable
    Dim tbFormapagto As New DataTable
    Dim tbFormapagtodias As New DataTable
    Public wn_codigocabec As Integer

    Dim totmargem As Decimal = 0
    Dim totprazo As Decimal = 0
    Dim totmarkup As Decimal = 0

    Dim tbRecebido As New DataTable
    Dim tbCancelado As New DataTable

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposal when no component container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
