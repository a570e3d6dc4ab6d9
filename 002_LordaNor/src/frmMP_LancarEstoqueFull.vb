' Lets the user review and edit per-product fulfillment stock for one model and account, then
' sends only the changed quantities to the server. On load it copies the account list and the
' selected account from frmMP_EstoqueFulfillment, and the editing controls stay disabled until
' Advance is pressed. carregar_dataset describes two queries in six DataTables and runs them
' locally or through the SOAP client, depending on wc_tipoacesso. It then binds the "produto"
' table and seeds its quantities through preencher_estoque. The shared ds holds both result tables
' between calls, and confirming sends the differences and updates the parent grid's total.
Imports System.ServiceModel

Imports DevExpress.Data
Public Class frmMP_LancarEstoqueFull
    ''' <summary>
    ''' Holds the "produto" and "estoquefull" tables returned by the server; it is replaced on each
    ''' load, so the grid binding is reassigned afterwards.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' Starts in a two-step state: only the account choice and Advance are enabled, so the zero,
    ''' grid and confirm controls cannot touch ds before it holds tables.
    ''' </summary>
    Private Sub frmMP_LancarEstoqueFull_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = stModelo.descr_modelo

        MpcontafullBindingSource.DataSource = frmMP_EstoqueFulfillment.tbContasFull
        cmbContaCanal.EditValue = frmMP_EstoqueFulfillment.cmbContaCanal.EditValue

        cmbContaCanal.Enabled = True
        cmdAvancar.Enabled = True

        cmdZerar.Enabled = False
        GridControl1.Enabled = False
        cmdConfirma.Enabled = False
    End Sub

    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click
        carregar_dataset()
    End Sub

    ''' <summary>
    ''' Two queries are built: "produto" lists every product of the current model with its colour
    ''' and size, plus two zeroed edit columns, and "estoquefull" reads stored quantities for the
    ''' model and selected account. Returns False when no tables come back or the call throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        tabelas_SELECT_inserirtabela(tbtabelas, "produto", "produto", 0)

        tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codigo as codigo_produto")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "mp_modelo.cod_modelo as codigo_modelo")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "mp_modelo_cor.cormp")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "tamanho.descricao as descricao_tamanho")
        ' Casting gives these placeholder columns an integer type, so the grid edits numbers and
        ' the comparison on confirm is numeric.
        tabelas_SELECT_inserircampos(tbcampos, "produto", "cast(0 as int) as qtdatual")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "cast(0 as int) as qtdnova")

        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join mp_modelo_cor on produto.cod_modelocor=mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

        tabelas_SELECT_inserirwhere(tbwhere, "produto", "mp_modelo.cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0F, True, "=")

        tabelas_SELECT_inserirorder(tborder, "produto", "cormp")
        ' Ordering by colour and then by the size's ordem column lists sizes in their defined
        ' sequence within each colour.
        tabelas_SELECT_inserirorder(tborder, "produto", "tamanho.ordem ")

        tabelas_SELECT_inserirtabela(tbtabelas, "estoquefull", "estoquefull", 0)
        tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "cod_produto")
        tabelas_SELECT_inserircampos(tbcampos, "estoquefull", "qtde")

        tabelas_SELECT_inserirwhere(tbwhere, "estoquefull", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0F, True, "=")
        tabelas_SELECT_inserirwhere(tbwhere, "estoquefull", "cod_contafull", "Int", cmbContaCanal.EditValue, Today, "", 0F, True, "=")

        ' Cleared first, so a failed call leaves no stale tables from a previously chosen account.
        ds.Tables.Clear()

        Try
            exibir_aguardando()
            ' "D" runs the query in process through WebServiceLocal; any other access type goes
            ' through a SOAP client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = criar_obj_web(0)

                ds = ws.select_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()

            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LancarestoquefullBindingSource.DataSource = ds.Tables("produto")

            ' Locking the account after loading keeps the grid's quantities tied to the account
            ' that is sent on confirm.
            cmbContaCanal.Enabled = False
            cmdAvancar.Enabled = False

            cmdZerar.Enabled = True
            GridControl1.Enabled = True
            cmdConfirma.Enabled = True

            ' Products with no estoquefull row keep qtdatual and qtdnova at 0.
            For a = 0 To ds.Tables("estoquefull").Rows.Count - 1
                With ds.Tables("estoquefull").Rows(a)
                    preencher_estoque(.Item("cod_produto"), .Item("qtde"))
                End With
            Next

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Scans every produto row for a match and sets both quantities to the stored amount, so the
    ''' row shows no difference. Example: product 15 with qtde 7 gets qtdatual 7 and qtdnova 7. It
    ''' is called once per estoquefull row.
    ''' </summary>
    Function preencher_estoque(wn_codigoproduto As Integer, wn_qtd As Integer) As Boolean
        For a = 0 To ds.Tables("produto").Rows.Count - 1
            With ds.Tables("produto").Rows(a)
                If .Item("codigo_produto") = wn_codigoproduto Then
                    .Item("qtdatual") = wn_qtd
                    .Item("qtdnova") = wn_qtd
                End If
            End With
        Next

        ' Marks the seeded values as original rather than as user edits.
        ds.Tables("produto").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Only qtdnova is zeroed and qtdatual is kept, so confirming sends every product whose stored
    ''' amount was not zero.
    ''' </summary>
    Private Sub cmdZerar_Click(sender As Object, e As EventArgs) Handles cmdZerar.Click

        For a = 0 To ds.Tables("produto").Rows.Count - 1
            With ds.Tables("produto").Rows(a)
                .Item("qtdnova") = 0
            End With
        Next

        ds.Tables("produto").AcceptChanges()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim ln_total As Integer = 0

        ' Commits pending grid edits before qtdnova is read; otherwise the last typed cell could
        ' be missed.
        LancarestoquefullBindingSource.EndEdit()
        GridView1.PostEditor()

        If Not confirma("Salvar", "Deseja salvar estoque Fulfillment ?") Then
            Exit Sub
        End If

        Dim tbdiferencas As New DataTable("diferencas")

        tbdiferencas.Columns.Add("cod_produto", GetType(Integer))
        tbdiferencas.Columns.Add("cod_modelo", GetType(Integer))
        tbdiferencas.Columns.Add("qtdeantiga", GetType(Integer))
        tbdiferencas.Columns.Add("qtde", GetType(Integer))

        For a = 0 To ds.Tables("produto").Rows.Count - 1
            With ds.Tables("produto").Rows(a)
                ' Sums every qtdnova, changed or not, giving the model's new total for this
                ' account.
                ln_total += .Item("qtdnova")

                ' Only changed rows are sent. Example: qtdatual 5 and qtdnova 3 give a row with
                ' qtdeantiga 5 and qtde 3, while a row at 5/5 is skipped. An empty table is still
                ' submitted.
                If .Item("qtdnova") <> .Item("qtdatual") Then
                    tbdiferencas.Rows.Add()
                    tbdiferencas.Rows(tbdiferencas.Rows.Count - 1).Item("cod_produto") = .Item("codigo_produto")
                    tbdiferencas.Rows(tbdiferencas.Rows.Count - 1).Item("cod_modelo") = .Item("codigo_modelo")
                    tbdiferencas.Rows(tbdiferencas.Rows.Count - 1).Item("qtdeantiga") = .Item("qtdatual")
                    tbdiferencas.Rows(tbdiferencas.Rows.Count - 1).Item("qtde") = .Item("qtdnova")
                End If
            End With
        Next

        tbdiferencas.AcceptChanges()

        Dim vf As Boolean = True
        Dim tbm As DataTable
        tbm = New DataTable

        exibir_aguardando()
        ' A failure on either path only clears vf, which leads to a generic connection message
        ' below.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbm = WebServiceLocal.frmMP_EfetivarLancarEstoqueFull(wn_wregcliente, cmbContaCanal.EditValue, tbdiferencas)
            Catch ex As Exception
                vf = False
            End Try
        Else
            Try
                exibir_aguardando()

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = criar_obj_web(5)

                tbm = ws.frmMP_EfetivarLancarEstoqueFull(wn_wregcliente, cmbContaCanal.EditValue, tbdiferencas)
            Catch ex As Exception
                vf = False
            End Try
        End If
        fechar_aguardando()

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries a vf flag and, on rejection, a mensagem text.
            If tbm.Rows(0).Item("vf") = False Then
                erro_comum(tbm.Rows(0).Item("mensagem"))
            Else
                ' The parent's total is updated only in option 1 and when the account matches the
                ' parent's, written to the parent's focused row located through wn_linhadev.
                If frmMP_EstoqueFulfillment.optConta.EditValue = 1 Then
                    If cmbContaCanal.EditValue = frmMP_EstoqueFulfillment.cmbContaCanal.EditValue Then
                        frmMP_EstoqueFulfillment.tbEstoqueFull.Rows(wn_linhadev(frmMP_EstoqueFulfillment.GridView1)).Item("total_estoque") = ln_total
                    End If
                End If

                ' The form closes only on success; after an error it stays open, so the user can
                ' retry.
                [Dispose]()
            End If
        End If


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        ' Closes without sending anything once the user confirms.
        If confirma("Sair", "Deseja sair sem salvar ?") Then
            [Dispose]()
        End If
    End Sub
End Class
