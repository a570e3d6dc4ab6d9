Partial Public Class frm_MP_Picking

    Private Sub PictureBox_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click,
                                                                           PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox10.Click
        ' Opens the product photo at full size in the photo viewer, which reads this screen's picture.
        stMarketPlace.indicefoto = CInt(CType(sender, PictureBox).Name.Substring(10))
        stMarketPlace.linkfoto = Trim(CType(sender, PictureBox).ImageLocation & "")
        wc_nomeform = Me.Name
        If stMarketPlace.linkfoto <> "" Then frmMP_FotosCorVerFoto.ShowDialog()
    End Sub

    Private Sub cmdAbandonar_Click(sender As Object, e As EventArgs) Handles cmdAbandonar.Click
        If confirma("Abandonar", "Pode abandonar o processo deste pedido ?") Then Me.Dispose()
    End Sub

    Private Sub cmdPendente_Click(sender As Object, e As EventArgs) Handles cmdPendente.Click
        ' The order stays in the picking list to be resolved later.
        Me.Dispose()
    End Sub

End Class
