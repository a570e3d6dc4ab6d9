Partial Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private tbCPNota As New System.Data.DataTable
    Private tbFormapagto As New System.Data.DataTable
    Public tbContaCorrente As New System.Data.DataTable
    Public tbLocalTitulo As New System.Data.DataTable
    Public tbTitulo As New System.Data.DataTable
    Private tbSelecionaGrupo As New System.Data.DataTable
    Public tbCentroCusto As New System.Data.DataTable
    Public tbListaPedido As New System.Data.DataTable
    Private tbCNPJFornecedor As New System.Data.DataTable
    Private tbTituloCompara As New System.Data.DataTable
    Private tbListaPedidoCompara As New System.Data.DataTable
End Class
