' Modelos › Pontos (frmAlterarPontosModelo) on a colour whose points are null (issue 58).
Imports LordaNor

Public Class AlterarPontosModeloMends58Tests
    Inherits TesteRibbon

    ' A colour saved without points: Atualizar with nothing changed closes the screen, as it does for a colour with points.
    <Fact>
    Public Sub Pontos_nulos_sem_alteracao_fecham_a_tela()
        ' The rows that Modelos' lists need, as in RibbonCadastrosTests.
        For Each wc In {"marca", "categoria", "genero", "grupo", "colecao", "subcategoria", "cor", "formapagto", "pedcompra_status", "pedcompra_statusrecebe", "comprador", "tamanho"}
            linha_basica(wc, "descricao", "'BASICO'")
        Next
        linha_basica("fornecedor", "fantasia, razao, usarpedcompra", "'FORN BASICO', 'FORN BASICO', 1")
        linha_basica("grade", "descricao, nome", "'GRADE BASICA', 'A'")
        consulta("update parametros set controle_pontos=1")
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_genero, ativo) values ('MODELO SEM PONTOS', @p0, @p1, 1)", "modelo",
                                        sql("select min(codigo) from marca"), sql("select min(codigo) from genero"))
        sql("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, pontos) values (@p0, @p1, 'PRETO', null)", wn_modelo, sql("select min(codigo) from cor"))
        Dim wl_fechada As Boolean = False
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                CType(f, frmModelos).cmdPontos.PerformClick()
                                            ElseIf TypeOf f Is frmAlterarPontosModelo Then
                                                clicar(f, CType(f, frmAlterarPontosModelo).navAtualizar)
                                                wl_fechada = f.IsDisposed OrElse Not f.Visible
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.True(wl_fechada)
    End Sub

    Private Sub linha_basica(wc_tabela As String, wc_campos As String, wc_valores As String)
        If consulta("select count(*) as n from " & wc_tabela).Rows(0)("n") <> 0 Then Exit Sub
        If consulta("select is_identity from information_schema.columns where table_name='" & wc_tabela & "' and column_name='codigo'").Rows(0)("is_identity").ToString <> "YES" Then
            wc_campos = "codigo, " & wc_campos
            wc_valores = "1, " & wc_valores
        End If
        consulta("insert into " & wc_tabela & " (" & wc_campos & ") values (" & wc_valores & ")")
    End Sub

End Class
