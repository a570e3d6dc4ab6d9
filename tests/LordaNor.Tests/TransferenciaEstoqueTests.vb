' Transferência de Estoque entre lojas (frmTransferenciaEstoque): Agrupar gathers a colour's stock into the focused store.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test builds its own model, stores and stock under time-stamped names. It then drives the
''' screen through the helpers inherited from TesteRibbon and checks both the dialogs shown and the
''' rows left in the database.
''' </summary>
Public Class TransferenciaEstoqueTests
    Inherits TesteRibbon

    ' A store whose stock of a size is already all pending to the chosen store sends nothing more.
    <Fact>
    Public Sub Agrupar_nao_envia_tamanho_ja_todo_pendente()
        ' Nine digits of the time of day, down to milliseconds, make the model, barcode and store
        ' names unique, so rows left by earlier runs are not matched.
        Dim wc As String = Format(Now, "HHmmssfff")
        Dim wn_modelo As Integer = novo("insert into modelo (descricao) values (@p0)", "modelo", "AGRUPAR " & wc)
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux) values (@p0, 'AZUL')", "modelo_cor", wn_modelo)
        ' The product takes the smallest size code, so at least one row must exist in tamanho.
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (@p0, (select min(codigo) from tamanho), @p1)", "produto", wn_cor, "AG" & wc)
        Dim wn_destino As Integer = novo("insert into loja (fantasia, razao, ativo) values (@p0, @p0, 1)", "loja", "AGA" & wc)
        Dim wn_origem As Integer = novo("insert into loja (fantasia, razao, ativo) values (@p0, @p0, 1)", "loja", "AGB" & wc)
        ' Only the origin store holds stock: 2 pieces of the one product.
        sql("insert into estoque (cod_loja, cod_modelo, cod_produto, qtde) values (@p0, @p1, @p2, 2)", wn_origem, wn_modelo, wn_produto)
        ' Both pieces of the origin store were already moved to the destination, as a drag saves it.
        Dim tbEnvio As New DataTable("pendentes")
        ' The column order matters because Rows.Add below fills values by position: destination,
        ' origin, quantity 2, size.
        For Each wc_coluna In {"cod_lojaentrada", "cod_lojasaida", "qtd", "cod_tamanho"}
            tbEnvio.Columns.Add(wc_coluna, GetType(Integer))
        Next
        ' The size is read back from the product, so the pending row names the size that holds the
        ' stock.
        tbEnvio.Rows.Add(wn_destino, wn_origem, 2, sql("select cod_tamanho from produto where codigo=@p0", wn_produto))
        WebServiceLocal.frmTransfenciaEstoqueLojasMultiplo_Salvar(1, wn_modelo, wn_cor, 1, tbEnvio)

        ' Set before the form is created, so that its load works on this test's model.
        VariaveisPublicas.stModelo.cod_modelo = wn_modelo
        VariaveisPublicas.stModelo.descr_modelo = "AGRUPAR " & wc
        ' A Windows Forms timer ticks only while the UI thread pumps messages, as inside a modal
        ' dialog. That lets it answer confirmations with Sim and messages with Ok, recording each
        ' message body in wl_mensagens.
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                        If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                        If TypeOf f Is frmMensagem Then wl_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo) : CType(f, frmMensagem).cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            Using frm As New frmTransferenciaEstoque
                frm.Show()
                Dim tb As DataTable = frm.ds.Tables("grade_loja_cor")
                ' The destination's row in grade_loja_cor is found by code and turned into a grid
                ' row handle; Select(...)(0) throws if the store is missing from the table.
                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_destino)(0)))
                nav(frm, "navAgrupar")
            End Using
        End Using
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' After Agrupar, exactly one transferencia_auto row must exist for the model.
        Assert.Equal(1, CInt(sql("select count(*) from transferencia_auto where cod_modelo=@p0", wn_modelo)))
    End Sub

End Class
