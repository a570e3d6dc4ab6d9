' A screen whose designer reads the form's own resources (ComponentResourceManager) opens and does its job.
Imports LordaNor

Public Class PegaDataUnicaTests

    <Fact>
    Public Sub Tela_de_data_abre_com_seus_recursos_e_devolve_a_data()
        stPegaData.titulo = "Vencimento"
        stPegaData.inicio = New Date(2026, 3, 15)
        stPegaData.confirma = False
        Dim frm As New frmPegaDataUnica
        frm.Show()
        Assert.Equal("Vencimento", frm.fraTitulo.Text)
        Assert.Equal(New Date(2026, 3, 15), frm.dtInicio.DateTime)

        frm.dtInicio.DateTime = New Date(2026, 4, 1)
        frm.cmdConfirma.PerformClick()
        Assert.True(stPegaData.confirma)
        Assert.Equal(New Date(2026, 4, 1), stPegaData.inicio)
    End Sub

End Class
