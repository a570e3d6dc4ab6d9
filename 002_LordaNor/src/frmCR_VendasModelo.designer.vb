Partial Class frmCR_VendasModelo
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private tbMarca As New System.Data.DataTable
    Private tbLoja_resumo As New System.Data.DataTable
    Private tbCategoria As New System.Data.DataTable
    Private tbSubCategoria As New System.Data.DataTable
    Private tbGrupo As New System.Data.DataTable
    Private tbGenero As New System.Data.DataTable
    Private tbVendas_modelo As New System.Data.DataTable
    Private dsAgrupado As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
