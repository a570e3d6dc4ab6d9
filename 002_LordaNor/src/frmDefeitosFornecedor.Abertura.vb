' On load, restores the saved grid layout, sets default date and status filters, loads the data,
' applies an initial defect filter and adds columns to tbCNPJ.
Partial Public Class frmDefeitosFornecedor
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmDefeitosFornecedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(Me.GridView1, Me.Name)

        Me.optEmissao.EditValue = 1
        Me.dtEmissao1.Enabled = True
        Me.dtEmissao2.Enabled = True
        ' The default emission range runs from one month ago through today.
        Me.dtEmissao1.DateTime = Today.AddMonths(-1)
        Me.dtEmissao2.DateTime = Today

        Me.optStatus.EditValue = 2
        Me.LookUpEdit3.Enabled = False
        Me.LookUpEdit3.EditValue = 1

        ' If loading fails, the form is disposed and all later setup is skipped.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        filtrar_defeitos(-1)

        tbCNPJ.Columns.Add("chave", Type.GetType("System.Int32"))
        tbCNPJ.Columns.Add("cnpj", Type.GetType("System.String"))
        tbCNPJ.Columns.Add("razao", Type.GetType("System.String"))
        liberar_bloquear_botoes_ribbon(RibbonControl1)
    End Sub
End Class
