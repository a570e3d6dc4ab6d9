Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class frmOutrosParametros
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    ''' <summary>
    ''' Created with the form, so these tables are never Nothing before loading.
    ''' </summary>
    Dim tbLoja As DataTable = New DataTable
    Dim tbParametros As DataTable = New DataTable
    Dim tbMPParametros As DataTable = New DataTable
    Dim tbTexto As DataTable = New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, never from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
