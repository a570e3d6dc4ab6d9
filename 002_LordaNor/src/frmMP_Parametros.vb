' Partial DevExpress XtraForm class that holds a designer component container and five DataTable
' fields, each Nothing until something assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private tbParametros As DataTable
    Private tbLoja As DataTable
    Private tbCFOP As DataTable
    Private tbFormaPagto As DataTable
    Private tbComputadores As DataTable
End Class
