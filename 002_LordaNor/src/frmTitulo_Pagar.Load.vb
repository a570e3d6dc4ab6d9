' Sets up the form when it opens: restores the grid layout, loads the dataset, then either
' disposes the form or applies default filter settings and a due-date range built from today.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports System.Security.AccessControl
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraReports

Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmTitulo_Pagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call carregar_layout_grid(GridView1, Name)

        If carrega_dataset() = False Then
            ' Runs when carrega_dataset returns False, skipping all default settings.
            Dispose()
        Else

            radioFornecedor.EditValue = 2
            GroupControl1.CustomHeaderButtons(0).Properties.Enabled = False
            lblFornecedor.Visible = False
            radioVence.EditValue = 1
            dtVence1.Enabled = True
            dtVence2.Enabled = True

            dtVence1.DateTime = primeiro_dia(Date.Today)
            dtVence2.DateTime = ultimo_dia(Date.Today)

            liberar_bloquear_botoes_ribbon(RibbonControl1)
        End If

        ' Runs on both paths, so tbTitulo is always empty after loading.
        tbTitulo.Rows.Clear()

    End Sub
End Class
