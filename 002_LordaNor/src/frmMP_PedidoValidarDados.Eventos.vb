Partial Public Class frmMP_PedidoValidarDados

    ''' <summary>
    ''' The wc_*f values come from the billing CEP lookup at load, and an empty city is taken to
    ''' mean no lookup result. Otherwise street, neighborhood, city and state are overwritten, while
    ''' number and complement stay as typed.
    ''' </summary>
    Private Sub fraCorreiosF_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCorreiosF.CustomButtonClick
        If wc_cidadef = "" Then Exit Sub
        txtfendereco.Text = wc_enderecof
        txtfbairro.Text = wc_bairrof
        txtfcidade.Text = wc_cidadef
        txtfestado.Text = wc_estadof
    End Sub

    ''' <summary>
    ''' This button checks only its own value, so the neighborhood can be copied even when the
    ''' looked-up city is empty.
    ''' </summary>
    Private Sub fraBairroF_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraBairroF.CustomButtonClick
        If wc_bairrof <> "" Then txtfbairro.Text = wc_bairrof
    End Sub

    Private Sub fraCidadeF_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCidadeF.CustomButtonClick
        If wc_cidadef <> "" Then txtfcidade.Text = wc_cidadef
    End Sub

    ''' <summary>
    ''' Works like the billing button, but uses the shipping lookup results and fills the shipping
    ''' fields.
    ''' </summary>
    Private Sub fraCorreiosE_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCorreiosE.CustomButtonClick
        If wc_cidadee = "" Then Exit Sub
        txteendereco.Text = wc_enderecoe
        txtebairro.Text = wc_bairroe
        txtecidade.Text = wc_cidadee
        txteestado.Text = wc_estadoe
    End Sub

    Private Sub fraBairroE_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraBairroE.CustomButtonClick
        If wc_bairroe <> "" Then txtebairro.Text = wc_bairroe
    End Sub

    ''' <summary>
    ''' Copies only the city and leaves the state as it is.
    ''' </summary>
    Private Sub fraCidadeE_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCidadeE.CustomButtonClick
        If wc_cidadee <> "" Then txtecidade.Text = wc_cidadee
    End Sub

End Class
