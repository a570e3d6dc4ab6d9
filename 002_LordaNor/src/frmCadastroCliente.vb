' Declares the designer-managed part of a DevExpress form: binding sources, a typed dataset, two
' panels and an empty DataTable held as fields. The constructor calls InitializeComponent, and
' Dispose releases the components container before handing cleanup to the base form.
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Data.SqlClient
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler.Drawing
Imports SimpleMapi


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these objects' events through Handles clauses.
    ''' </summary>
    Public WithEvents Clientesgrupo2BindingSource As BindingSource
    Public WithEvents DsClientes1 As dsClientes
    Public WithEvents Clientesgrupo1BindingSource As BindingSource
    Public WithEvents AsexoBindingSource As BindingSource
    Public WithEvents AestadoBindingSource As BindingSource
    Public WithEvents ClientesecivilBindingSource As BindingSource
    Public WithEvents fraCPFCNPJ As DevExpress.XtraEditors.PanelControl
    Public WithEvents fraDocs As DevExpress.XtraEditors.PanelControl

    Dim tbClientes As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from a finalizer, and only
        ' when it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in every case, so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
