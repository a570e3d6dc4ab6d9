' The model's photos: the digital-document screen on the photo folder, files named M + model code.
Public Class frmDigitalFotos
    Inherits frmDigitalPagar

    Public Sub New()
        MyBase.New()
        Me.Name = "frmDigitalFotos"
        Me.Text = "Fotos do Modelo"
    End Sub

    Protected Overrides Sub definir_pasta()
        wc_pasta = stDigital.pasta_fotos
        wc_prefixo = "M" & strzeron(stModelo.cod_modelo, 10)
    End Sub

End Class
