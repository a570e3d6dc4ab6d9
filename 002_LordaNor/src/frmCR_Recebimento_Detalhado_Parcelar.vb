''' <summary>
''' Shows installment data prepared by frmCR_Recebimento_Detalhado in a bound view, and closes when
''' the exit link is clicked.
''' </summary>
Public Class frmCR_Recebimento_Detalhado_Parcelar
    Private Sub frmCR_Recebimento_Detalhado_Parcelar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The source is read once at load, so it must be filled before this form opens.
        Me.RecebimentoparcelarBindingSource.DataSource = frmCR_Recebimento_Detalhado.tbParcelamentoOrden

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form.
        Me.Dispose()

    End Sub
End Class
