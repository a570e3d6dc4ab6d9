''' <summary>
''' On load, shows infcpl from the first repositorio_nfe_info row of frmCompraXML_Conciliar.ds.
''' </summary>
Public Class frmCompraXML_InfoCpl
    Private Sub frmCompraXML_InfoCpl_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MemoEdit1.Text = frmCompraXML_Conciliar.ds.Tables("repositorio_nfe_info").Rows(0)("infcpl")

    End Sub
End Class
