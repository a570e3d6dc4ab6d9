' Screens whose designer reads the form's own resources (ComponentResourceManager) are built from them.
Imports LordaNor

Public Class FormsF2Tests

    <Fact>
    Public Sub Tela_com_recursos_do_designer_e_montada()
        Using frm As New frmFornecedorMarcas
            Assert.Equal("Marcas do Fornecedor", frm.Text)
            Assert.Equal("Salvar", frm.SimpleButton2.Text)
        End Using
    End Sub

End Class
