Imports Newtonsoft.Json
Imports System.Data.SqlClient

Partial Public Class frmNFeEmitidas
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    ' TABELAS EM MEMÓRIA
    Dim tbLoja_resumo As New DataTable
    Dim tbTipo As New DataTable
    Dim tbStatus As New DataTable
    Dim tbSAT As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when called from the finalizer or when the designer created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs so the base form releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
