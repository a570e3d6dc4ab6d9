Imports System.Security.Cryptography.X509Certificates

Partial Public Class frmRepositorioNFE
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Dim tbRepositorio As New DataTable
    Dim tbStatus As New DataTable
    Dim tbEmissor As New DataTable
    Dim tbManifesto As New DataTable
    Public tbParametros As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, and it is released only on explicit disposal, never from the
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
