Partial Class frmCR_EstoqueVendaPedido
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

    Private tbGrupo As DataTable = New DataTable()
    Private tbGenero As DataTable = New DataTable()
    Private tbCategoria As DataTable = New DataTable()
    Private tbSubCategoria As DataTable = New DataTable()
    Private tbMarca As DataTable = New DataTable()
    Private tbLoja As DataTable = New DataTable()
    Private tbEstoque As DataTable = New DataTable()
End Class
