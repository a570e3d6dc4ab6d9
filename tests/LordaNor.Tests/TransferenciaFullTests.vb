' Transfers to the Full warehouse: items taken from a store's stock (frmMP_TransferenciaFull_EstoqueLoja, opened by the
' transfer's items screen frmMP_TransferenciaFullItens).
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' A single test opens the items screen and then the store-stock screen, types a quantity into the
''' grid and reads the items table the confirmation fills.
''' </summary>
Public Class TransferenciaFullTests
    Inherits TesteRibbon

    ' A quantity typed in the stock grid and confirmed from the toolbar without leaving the cell goes into the transfer.
    <Fact>
    Public Sub Quantidade_digitada_entra_na_transferencia()
        ' Six digits of the time of day, to the second, tag the model, barcode and store names.
        Dim wc As String = Format(Now, "HHmmss")
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values (@p0, 1, 1, 1, 1)", "modelo", "TF " & wc)
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux) values (@p0, 'AZUL')", "modelo_cor", wn_modelo)
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (@p0, (select min(codigo) from tamanho), @p1)", "produto", wn_cor, "TF" & wc)
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo) values (@p0, @p0, 1)", "loja", "TF" & wc)
        ' The store holds 5 of the product, so the 3 typed below is within its stock.
        sql("insert into estoque (cod_loja, cod_modelo, cod_produto, qtde) values (@p0, @p1, @p2, 5)", wn_loja, wn_modelo, wn_produto)
        ' A new transfer with status 1 and total 0. Its code goes into stTransferencia for the
        ' items screen, together with the ALTERAR mode and the store set below.
        VariaveisPublicas.stTransferencia.codigo = novo("insert into transferenciafull (cod_status, qtde_total) values (1, 0)", "transferenciafull")
        VariaveisPublicas.wc_nomeform = "ALTERAR"
        VariaveisPublicas.stLoja.codigo = wn_loja
        VariaveisPublicas.stLoja.fantasia = "TF" & wc
        ' The default instance is kept in a variable because its table is read after the form is
        ' disposed; reading My.Forms again after Dispose would give a new instance.
        Dim itens = LordaNor.My.MyProject.Forms.frmMP_TransferenciaFullItens
        ' Same answering timer as in the other ribbon tests: Sim to confirmations, Ok to messages,
        ' with the body recorded.
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                        If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                        If TypeOf f Is frmMensagem Then wl_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo) : CType(f, frmMensagem).cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            itens.Show()
            Dim frm = LordaNor.My.MyProject.Forms.frmMP_TransferenciaFull_EstoqueLoja
            frm.Show()
            ' The stock grid is taken as the first visible DataGridView among the form's controls
            ' that has rows.
            Dim dgv As DataGridView = todos(frm).OfType(Of DataGridView).First(Function(g) g.Visible AndAlso g.Rows.Count > 0)
            ' The column is found by its bound field, qtde_transferir, not by position.
            Dim wn_col As Integer = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "qtde_transferir").Index
            ' Rows not bound to a DataRowView are skipped, and the product's row is picked by
            ' cod_produto.
            Dim linha As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) TypeOf r.DataBoundItem Is DataRowView AndAlso CInt(CType(r.DataBoundItem, DataRowView)("cod_produto")) = wn_produto)
            ' BeginEdit(True) opens the cell's editor, and the value typed into it stays
            ' uncommitted: the state a user leaves by pressing the toolbar button while still in
            ' the cell.
            dgv.CurrentCell = linha.Cells(wn_col)
            Assert.True(dgv.BeginEdit(True))
            dgv.EditingControl.Text = "3"
            frm.cmdConfirma.PerformClick()
            ' DoEvents lets the messages queued by the confirmation run before the forms are
            ' disposed.
            Application.DoEvents()
            ' The confirmation may already have closed and disposed the form.
            If Not frm.IsDisposed Then frm.Dispose()
            itens.Dispose()
        End Using
        Dim wl_qtdes = itens.tbTransferenciaItem.Rows.Cast(Of DataRow).Where(Function(r) CInt(r("cod_produto")) = wn_produto).Select(Function(r) CInt(r("qtde"))).ToArray()
        ' A single item with 3, neither missing nor added twice.
        Assert.Equal(New Integer() {3}, wl_qtdes)
    End Sub

End Class
