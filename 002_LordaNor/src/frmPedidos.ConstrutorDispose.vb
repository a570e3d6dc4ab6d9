' Declares this form's constructor, its disposal and the DataTables shared across the partial
' class, each created empty when the form is built.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports RestSharp
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json

Partial Public Class frmPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Private tbUsuario As New DataTable
    Private tbFormapagto As New DataTable
    Private tbPedcompra_status As New DataTable
    Private tbPedcompra_statusrecebe As New DataTable
    Private tbComprador As New DataTable
    Private tbLoja As New DataTable
    ''' <summary>
    ''' Public, so code outside the form can read this table; it is never Nothing after
    ''' construction.
    ''' </summary>
    Public tbPedcompra_consulta As New DataTable

    ''' <summary>
    ''' InitializeComponent builds the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added none, so it is checked first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

End Class
