''' <summary>
''' Shows one product photo enlarged, chosen from two globals set before the form opens. wc_nomeform
''' names the calling form and stMarketPlace.indicefoto picks the photo. Index 0 downloads the image
''' from stMarketPlace.linkfoto, and indices 1 to 10 reuse the image already shown in that caller's
''' numbered PictureBox. A waiting indicator stays up during the load and is always closed
''' afterwards.
''' </summary>
Public Class frmMP_FotosCorVerFoto

    Private Sub frmMP_FotosCorVerFoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This is called before the Try, so the Finally block always has an indicator to close.
        Call exibir_aguardando()
        Try
        ' Only these two caller names are handled; any other value leaves the picture empty.
        Select Case wc_nomeform
            Case "frmMP_FotosCor"
                Select Case stMarketPlace.indicefoto

                    Case 0
                        ' Load() runs synchronously, so the download finishes or throws before the
                        ' handler goes on.
                        PictureBox1.ImageLocation = stMarketPlace.linkfoto
                        PictureBox1.Load()

                    Case 1
                        ' The index maps to the PictureBox with the same number, for example
                        ' indicefoto 3 shows frmMP_FotosCor.PictureBox3; any index outside 0 to 10
                        ' leaves the picture blank.
                        PictureBox1.Image = frmMP_FotosCor.PictureBox1.Image

                    Case 2
                        PictureBox1.Image = frmMP_FotosCor.PictureBox2.Image

                    Case 3
                        PictureBox1.Image = frmMP_FotosCor.PictureBox3.Image

                    Case 4
                        PictureBox1.Image = frmMP_FotosCor.PictureBox4.Image

                    Case 5
                        PictureBox1.Image = frmMP_FotosCor.PictureBox5.Image

                    Case 6
                        PictureBox1.Image = frmMP_FotosCor.PictureBox6.Image

                    Case 7
                        PictureBox1.Image = frmMP_FotosCor.PictureBox7.Image

                    Case 8
                        PictureBox1.Image = frmMP_FotosCor.PictureBox8.Image

                    Case 9
                        PictureBox1.Image = frmMP_FotosCor.PictureBox9.Image

                    Case 10
                        PictureBox1.Image = frmMP_FotosCor.PictureBox10.Image

                End Select
            ' The same index mapping applies here, reading from the picking form's boxes.
            Case "frm_MP_Picking"
                Select Case stMarketPlace.indicefoto
                    Case 0
                        PictureBox1.ImageLocation = stMarketPlace.linkfoto
                        PictureBox1.Load()
                    Case 1
                        PictureBox1.Image = frm_MP_Picking.PictureBox1.Image

                    Case 2
                        PictureBox1.Image = frm_MP_Picking.PictureBox2.Image

                    Case 3
                        PictureBox1.Image = frm_MP_Picking.PictureBox3.Image

                    Case 4
                        PictureBox1.Image = frm_MP_Picking.PictureBox4.Image

                    Case 5
                        PictureBox1.Image = frm_MP_Picking.PictureBox5.Image

                    Case 6
                        PictureBox1.Image = frm_MP_Picking.PictureBox6.Image

                    Case 7
                        PictureBox1.Image = frm_MP_Picking.PictureBox7.Image

                    Case 8
                        PictureBox1.Image = frm_MP_Picking.PictureBox8.Image

                    Case 9
                        PictureBox1.Image = frm_MP_Picking.PictureBox9.Image

                    Case 10
                        PictureBox1.Image = frm_MP_Picking.PictureBox10.Image

                End Select

        End Select
        Finally
            ' This runs even if loading throws, so the indicator is closed while the exception
            ' still propagates.
            Call fechar_aguardando()
        End Try
    End Sub

End Class
