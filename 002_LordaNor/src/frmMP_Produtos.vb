' Designer half of a partial DevExpress XtraForm, declaring its component container and DataTable
' fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_Produtos
    Inherits DevExpress.XtraEditors.XtraForm

    'Obrigatório para o Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public, unlike the three private tables below, so code outside the form can reach it.
    ''' </summary>
    Public tbMPModelo As DataTable
    Private tbMarca, tbGrupo, tbParametros As DataTable

End Class
