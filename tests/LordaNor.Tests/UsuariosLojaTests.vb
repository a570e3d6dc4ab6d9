Imports LordaNor
Imports Xunit

' Store users (types above 40) made and changed through Sistema > Usuários.

Public Class UsuariosLojaTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Usuario_de_loja_incluido_e_alterado_pela_lista_de_usuarios()
        consulta("update loja set ativo=1 where codigo=1")
        Dim wc_nome As String = "LOJA" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem20", Sub(f)
                                           If TypeOf f Is frmUsuarios Then
                                               Dim frm = CType(f, frmUsuarios)
                                               botao(f, "Incluir").PerformClick()
                                               Assert.Equal(1, CInt(consulta("select cod_loja from usuario where descricao='" & wc_nome & "'").Rows(0)("cod_loja")))
                                               frm.GridView1.FocusedRowHandle = frm.tbusuario.Rows.IndexOf(frm.tbusuario.Select("descricao='" & wc_nome & "'")(0))
                                               botao(f, "Alterar").PerformClick()
                                           ElseIf TypeOf f Is frmUsuariosNovo Then
                                               Dim frm = CType(f, frmUsuariosNovo)
                                               If VariaveisPublicas.wc_operacao = "I" Then
                                                   frm.txtNome.Text = wc_nome
                                                   frm.LookUpEdit1.EditValue = 50
                                               Else
                                                   frm.LookUpEdit1.EditValue = 2
                                               End If
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Empty(wl_mensagens.Where(Function(m) Not m.Contains("senha inicial 123")))
        Dim tb = consulta("select cod_tipo, cod_loja from usuario where descricao='" & wc_nome & "'")
        Assert.Equal(2, CInt(tb.Rows(0)("cod_tipo")))
        Assert.True(IsDBNull(tb.Rows(0)("cod_loja")))
    End Sub

End Class
