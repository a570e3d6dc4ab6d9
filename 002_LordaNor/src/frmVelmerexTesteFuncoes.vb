' Loads discount-approval requests and their items through velmerex_testes, approves or rejects
' the selected request, fetches received XML records and writes each one to its own file, and
' builds two sales summaries directly from SQL Server. The form fields tb, tb2 and tbXML keep the
' last loaded tables between clicks. The item lookup and the approve and reject buttons read the
' row selected in GridView1 out of tb, and the file export reads tbXML, so each of those buttons
' depends on its load button having been pressed first. The two sales reports take their date
' range from dtVence1 and dtVence2, bind their results to grids and also return them.
Imports System.IO
Imports System.Data.SqlClient
Imports LordaNor.webLordaNorRetaguarda

Public Class frmVelmerexTesteFuncoes

    ''' <summary>
    ''' Holds the request headers shown in GridControl1. SimpleButton2 and aprovacao_reprovacao
    ''' index it by the row that wn_linhadev returns for GridView1, so the grid has to stay bound to
    ''' this same table for those indexes to line up.
    ''' </summary>
    Dim tb As New DataTable
    ''' <summary>
    ''' Holds the items of the selected request, as returned by
    ''' velmerex_testes.itens_aprova_desconto.
    ''' </summary>
    Dim tb2 As New DataTable
    ''' <summary>
    ''' Holds the records loaded by SimpleButton5. agrupar_e_gravar reads its xmlrecebimento and
    ''' codigo columns.
    ''' </summary>
    Dim tbXML As New DataTable

    Private Sub frmVelmerexTesteFuncoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both ends of the sales-report range start at the current date, so pressing a report
        ' button right away covers a single day.
        dtVence1.DateTime = Today()
        dtVence2.DateTime = Today()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Emptying the table that is still bound means GridControl1 shows no rows if the following
        ' call throws, because tb then remains the old, cleared table.
        tb.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            tb = velmerex_testes.cabec_aprova_desconto(wn_wregcliente)
            Rotinas.fechar_aguardando()

            ' An empty result is handled as a load failure. The grid keeps the cleared table and
            ' is not rebound.
            If tb_Vazia(tb) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            GridControl1.DataSource = tb
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Rotinas.linha_valida guards the row lookup below. Without it, wn_linhadev could point
        ' outside tb.
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        Dim wn_codigodesconto As Integer
        Dim wn_produto As Integer
        Dim wn_tiposolicitacao As Boolean
        Dim wn_percdesconto As Single

        With tb.Rows(wn_linhadev(GridView1))
            wn_codigodesconto = CInt(.Item("codigo"))
            ' For a whole-order request (pedidointeiro True), product 0 is sent instead of
            ' cod_produto. That row's cod_produto is never read.
            If .Item("pedidointeiro") = False Then
                wn_produto = CInt(.Item("cod_produto"))
            Else
                wn_produto = 0
            End If

            wn_tiposolicitacao = CBool(.Item("pedidointeiro"))
            ' vloriginal from the header row is passed as the discount percentage.
            wn_percdesconto = CSng(.Item("vloriginal"))
        End With

        tb2.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            tb2 = velmerex_testes.itens_aprova_desconto(wn_wregcliente, wn_codigodesconto, wn_tiposolicitacao, wn_produto, wn_percdesconto)
            Rotinas.fechar_aguardando()

            If tb_Vazia(tb2) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            GridControl2.DataSource = tb2

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Status 2 makes aprovacao_reprovacao generate an authorization code before sending. The
        ' Boolean result is ignored here.
        aprovacao_reprovacao(2)
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        ' Status 3 sends "0" as the code. The Boolean result is ignored here.
        aprovacao_reprovacao(3)
    End Sub

    ''' <summary>
    ''' Sends an approval (2) or rejection (3) of the request selected in GridView1. Any other
    ''' status reaches the server with an empty code, because no Case matches. It returns False when
    ''' no row is selected, when the server call throws, or when the server's first result row has
    ''' vf False. In that last case the server's mensagem text is shown.
    ''' </summary>
    Function aprovacao_reprovacao(ByVal wn_status As Integer) As Boolean
        Dim wc_gercodigo As String = ""
        Dim wn_codigosolicitacao As Integer
        Dim wb_vf As Boolean
        Dim tbRetAprova As New DataTable

        If Not Rotinas.linha_valida(GridView1) Then Return False

        With tb.Rows(wn_linhadev(GridView1))
            Select Case wn_status
                Case 2
                    ' Only approvals build a code, and it is derived from the row's solicitacao
                    ' value by velmerex_testes.gerar_autorizacao_desconto.
                    wc_gercodigo = velmerex_testes.gerar_autorizacao_desconto(CStr(.Item("solicitacao")))
                Case 3
                    wc_gercodigo = "0"
            End Select

            wn_codigosolicitacao = CInt(.Item("codigo"))
        End With

        wb_vf = True

        Try
            Rotinas.exibir_aguardando()
            tbRetAprova = velmerex_testes.Aprovar_Reprovar_Desconto(wn_wregcliente, wn_codigosolicitacao, wn_status, wc_gercodigo)
        Catch
            wb_vf = False
        Finally
            ' The Finally block closes the Rotinas.exibir_aguardando display whether or not the
            ' call succeeded.
            Rotinas.fechar_aguardando()
        End Try

        If Not wb_vf Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The server's reply is read only from its first row. A vf value of False carries the
            ' reason in mensagem.
            If tbRetAprova.Rows(0).Item("vf") = False Then
                Rotinas.erro_comum(CStr(tbRetAprova.Rows(0).Item("mensagem")))
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        tbXML.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' When wc_tipoacesso is "D", the records come from WebServiceLocal in-process.
            ' Otherwise they come from the SOAP client returned by Rotinas.criar_obj_web(0). Both
            ' paths request the same table and key column.
            If wc_tipoacesso = "D" Then
                tbXML = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pedcompra_recebecabec", "codigo")
            Else
                Dim wc As New ServiceNVRetaguardaSoapClient
                wc = Rotinas.criar_obj_web(0)
                tbXML = wc.carrega_cadastro_padrao(wn_wregcliente, "pedcompra_recebecabec", "codigo")
            End If

            Rotinas.fechar_aguardando()

            If tb_Vazia(tbXML) Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            GridControl3.DataSource = tbXML

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' Nothing is written until SimpleButton5 has loaded at least one record.
        If tbXML.Rows.Count = 0 Then Exit Sub

        If Not Rotinas.confirma("Baixar", "Pode baixar arquivos em F:\temp\xmlnfe ?") Then Exit Sub

        Dim wc_pasta As String = "F:\temp\xmlnfe"
        Dim wn_arquivos As Integer = 0

        wn_arquivos = agrupar_e_gravar(wc_pasta)
        ' A result of 0 covers two cases: nothing was written, or agrupar_e_gravar already showed
        ' an error. Either way no count message follows.
        If wn_arquivos <> 0 Then
            Rotinas.mensagem("Atenção!", "Total de arquivos gerados: " & wn_arquivos & ".")
        End If
    End Sub

    ''' <summary>
    ''' Writes the xmlrecebimento text of each row in tbXML to its own file in wc_destino and
    ''' returns how many files were written. Rows whose value is null or only whitespace are
    ''' skipped. The first exception stops the loop, shows the error and returns 0, but files
    ''' written before that point stay on disk.
    ''' </summary>
    Public Function agrupar_e_gravar(ByVal wc_destino As String) As Integer
        Dim tb_gravaArquivo As Integer
        Dim wn_totalarquivos As Integer = 0
        Dim wc_valor As String
        Dim wc_nomearquivo As String
        Dim wc_conteudoarquivo As String
        Dim tb_gravarx As StreamWriter
        Dim wn_gravado As Integer = 0
        Dim wn_ultimalinha As Integer = tbXML.Rows.Count - 1

        Rotinas.exibir_aguardando()

        ' wn_gravado is 0, so the loop covers every row from the first to the last. With no rows
        ' the loop body never runs and the method returns 0.
        For tb_gravaArquivo = wn_gravado To wn_ultimalinha
            With tbXML.Rows(tb_gravaArquivo)
                Try
                    If IsDBNull(.Item("xmlrecebimento")) Then
                        wc_valor = ""
                    Else
                        wc_valor = Trim(CStr(.Item("xmlrecebimento")))
                    End If

                    If wc_valor <> "" Then
                        ' The file name is built from the row's codigo run through strzeron with
                        ' width 10. Rows that share a codigo therefore write to the same file, and
                        ' the later row wins.
                        wc_nomearquivo = CStr(strzeron(CLng(.Item("codigo")), 10))

                        wc_nomearquivo = wc_destino & "\" & "NFE_" & wc_nomearquivo & ".xml"

                        wc_nomearquivo = Trim(wc_nomearquivo)
                        wc_conteudoarquivo = wc_valor

                        ' StreamWriter(path) creates the file, or overwrites an existing one,
                        ' using UTF-8. The Finally block closes it even when Write throws.
                        tb_gravarx = New StreamWriter(wc_nomearquivo)
                        Try
                            tb_gravarx.Write(wc_conteudoarquivo)
                        Finally
                            tb_gravarx.Close()
                        End Try
                        wn_totalarquivos = wn_totalarquivos + 1
                    End If

                Catch ex As Exception
                    fechar_aguardando()
                    erro_comum(ex.Message)
                    Return 0
                End Try
            End With
        Next

        fechar_aguardando()
        Return wn_totalarquivos

    End Function

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SimpleButton7_Click_1(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        vendas_forma_pagamento(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime)
    End Sub

    ''' <summary>
    ''' Builds one row per active store with the sales value of each payment group 1 to 6 and each
    ''' group's share of the store's total. A final TOTAL row sums the groups across stores. The
    ''' local tb and tb2 hide the form fields of the same names, so the approval tables are left
    ''' untouched.
    ''' </summary>
    Public Function vendas_forma_pagamento(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable

        Dim tb_string As String
        Dim wn_conecta As SqlConnection = New SqlConnection
        tb_string = WebServiceLocal.string_conexao(wn_registro)
        ' The connection is never opened explicitly. SqlDataAdapter.Fill opens a closed connection
        ' for the duration of the fill and closes it again.
        wn_conecta.ConnectionString = tb_string

        Dim tb, tb1, tb2 As DataTable
        tb = New DataTable("retorno")
        tb1 = New DataTable("lojas")
        tb2 = New DataTable("vendas")

        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("fantasia", GetType(String))

        tb.Columns.Add("vdinheiro", GetType(Single))
        tb.Columns.Add("vcheque", GetType(Single))
        tb.Columns.Add("vcredito", GetType(Single))
        tb.Columns.Add("vdebito", GetType(Single))
        tb.Columns.Add("voutros", GetType(Single))
        tb.Columns.Add("vfuncionario", GetType(Single))

        tb.Columns.Add("pdinheiro", GetType(Single))
        tb.Columns.Add("pcheque", GetType(Single))
        tb.Columns.Add("pcredito", GetType(Single))
        tb.Columns.Add("pdebito", GetType(Single))
        tb.Columns.Add("poutros", GetType(Single))
        tb.Columns.Add("pfuncionario", GetType(Single))


        Dim wc_cmd As New SqlCommand
        Dim wc_da As SqlDataAdapter

        wc_cmd.Connection = wn_conecta
        wc_cmd.CommandText = "select codigo,fantasia from loja where ativo=1 order by fantasia"

        Dim wc_cmd2 As New SqlCommand
        wc_cmd2.Connection = wn_conecta

        ' The query returns one summed value per store and payment group (cod_grupo), limited to
        ' cod_tipo up to 3 and to the date range, both ends included.
        wc_cmd2.CommandText = "select sum(venda_financeiro.valor) as valor, venda_financeiro.cod_loja, venda_pagto.cod_grupo from " &
                                        "venda_financeiro inner join venda_pagto " &
                                        "on venda_financeiro.cod_pagto=venda_pagto.codigo  where venda_financeiro.cod_tipo<=3 and venda_financeiro.data>=@pinicio and " &
                                        "venda_financeiro.data<=@pfinal group by venda_financeiro.cod_loja, venda_pagto.cod_grupo"

        ' The parameters are typed Date, so only the calendar day of each picker value is
        ' compared.
        wc_cmd2.Parameters.Add("pinicio", SqlDbType.Date)
        wc_cmd2.Parameters.Add("pfinal", SqlDbType.Date)

        wc_cmd2.Parameters("pinicio").Value = wd_inicio
        wc_cmd2.Parameters("pfinal").Value = wd_final

        Try
            wc_da = New SqlClient.SqlDataAdapter(wc_cmd)
            wc_da.Fill(tb1)
            wc_da = New SqlClient.SqlDataAdapter(wc_cmd2)
            wc_da.Fill(tb2)

            ''cria registros....
            Dim tb_gravaArquivo, tb_linhas As Integer
            Dim tb_dinheiro, tb_cheque, tb_credito As Single
            Dim tb_debito, tb_outros, tb_funcionario As Single

            ' Every active store gets a row with all values set to zero first. A store with no
            ' sales still appears, showing zeros.
            For tb_gravaArquivo = 0 To tb1.Rows.Count - 1
                tb.Rows.Add()
                With tb.Rows(tb_gravaArquivo)
                    .Item("codigo") = tb1.Rows(tb_gravaArquivo).Item("codigo")
                    .Item("fantasia") = tb1.Rows(tb_gravaArquivo).Item("fantasia")
                    .Item("vdinheiro") = 0
                    .Item("vcheque") = 0
                    .Item("vcredito") = 0
                    .Item("vdebito") = 0
                    .Item("voutros") = 0
                    .Item("vfuncionario") = 0

                    .Item("pdinheiro") = 0
                    .Item("pcheque") = 0
                    .Item("pcredito") = 0
                    .Item("pdebito") = 0
                    .Item("poutros") = 0
                    .Item("pfuncionario") = 0
                End With
            Next

            tb_dinheiro = 0
            tb_cheque = 0
            tb_credito = 0
            tb_debito = 0
            tb_outros = 0
            tb_funcionario = 0

            ' Each store row scans all of tb2 for its cod_loja. Sales for a store that is not
            ' active match no row and are left out of the TOTAL as well. A cod_grupo outside 1 to
            ' 6 is ignored.
            For tb_gravaArquivo = 0 To tb.Rows.Count - 1
                With tb.Rows(tb_gravaArquivo)
                    ''pega valores....
                    For tb_linhas = 0 To tb2.Rows.Count - 1
                        If .Item("codigo") = tb2.Rows(tb_linhas).Item("cod_loja") Then
                            Select Case tb2.Rows(tb_linhas).Item("cod_grupo")
                                Case 1
                                    .Item("vdinheiro") = tb2.Rows(tb_linhas).Item("valor")
                                    tb_dinheiro = tb_dinheiro + tb2.Rows(tb_linhas).Item("valor")
                                Case 2
                                    .Item("vcheque") = tb2.Rows(tb_linhas).Item("valor")
                                    tb_cheque = tb_cheque + tb2.Rows(tb_linhas).Item("valor")
                                Case 3
                                    .Item("vcredito") = tb2.Rows(tb_linhas).Item("valor")
                                    tb_credito = tb_credito + tb2.Rows(tb_linhas).Item("valor")
                                Case 4
                                    .Item("vdebito") = tb2.Rows(tb_linhas).Item("valor")
                                    tb_debito = tb_debito + tb2.Rows(tb_linhas).Item("valor")
                                Case 5
                                    .Item("voutros") = tb2.Rows(tb_linhas).Item("valor")
                                    tb_outros = tb_outros + tb2.Rows(tb_linhas).Item("valor")
                                Case 6
                                    .Item("vfuncionario") = tb2.Rows(tb_linhas).Item("valor")
                                    tb_funcionario = tb_funcionario + tb2.Rows(tb_linhas).Item("valor")
                            End Select
                        End If
                    Next
                End With
            Next

            ' The TOTAL row is appended before the percentage loop, so its shares are computed
            ' from the column sums in the same pass, with codigo 0.
            tb.Rows.Add()
            With tb.Rows(tb.Rows.Count - 1)
                .Item("codigo") = 0
                .Item("fantasia") = "TOTAL"
                .Item("vdinheiro") = tb_dinheiro
                .Item("vcheque") = tb_cheque
                .Item("vcredito") = tb_credito
                .Item("vdebito") = tb_debito
                .Item("voutros") = tb_outros
                .Item("vfuncionario") = tb_funcionario
                .Item("pdinheiro") = 0
                .Item("pcheque") = 0
                .Item("pcredito") = 0
                .Item("pdebito") = 0
                .Item("poutros") = 0
                .Item("pfuncionario") = 0
            End With

            Dim TotalGeral As Single = 0
            For tb_gravaArquivo = 0 To tb.Rows.Count - 1
                With tb.Rows(tb_gravaArquivo)
                    ' Worked example: a store with vdinheiro 300, vcredito 100 and the rest 0
                    ' gives TotalGeral 400, so pdinheiro is 75 and pcredito is 25. Math.Round with
                    ' 2 digits rounds halves to even.
                    TotalGeral = .Item("vdinheiro") + .Item("vcheque") + .Item("vcredito") + .Item("vdebito") + .Item("voutros") + .Item("vfuncionario")
                    ' A store with no sales keeps every percentage at 0, which avoids dividing by
                    ' zero.
                    If TotalGeral <> 0 Then
                        .Item("pdinheiro") = Math.Round((.Item("vdinheiro") * 100 / TotalGeral), 2)
                        .Item("pcheque") = Math.Round((.Item("vcheque") * 100 / TotalGeral), 2)
                        .Item("pcredito") = Math.Round((.Item("vcredito") * 100 / TotalGeral), 2)
                        .Item("pdebito") = Math.Round((.Item("vdebito") * 100 / TotalGeral), 2)
                        .Item("poutros") = Math.Round((.Item("voutros") * 100 / TotalGeral), 2)
                        .Item("pfuncionario") = Math.Round((.Item("vfuncionario") * 100 / TotalGeral), 2)
                    End If

                End With
            Next
            GridControl4.DataSource = tb

        Catch ex As Exception

            ' On failure the columns are removed, so the returned table carries no schema. The
            ' grid is emptied and the error is shown.
            tb.Columns.Clear()
            GridControl4.DataSource = Nothing
            Rotinas.erro_comum(ex.Message)
        End Try

        Return tb
    End Function

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        vendas_grupo(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime)
    End Sub

    ''' <summary>
    ''' Returns a DataSet with two tables: "detalhado", holding sales value per store and product
    ''' group, and "agrupado", holding value per group across all stores. Each row gets its share as
    ''' a percentage in percentual. The value is qtde times precoliquido, summed over the date range
    ''' through the item, model and group joins.
    ''' </summary>
    Public Function vendas_grupo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet

        Dim tb_string As String
        Dim wn_conecta As SqlConnection = New SqlConnection
        tb_string = WebServiceLocal.string_conexao(wn_registro)
        wn_conecta.ConnectionString = tb_string

        Dim ds As New DataSet

        ' The tables must already exist in ds under these names, because Fill below targets
        ' ds.Tables("detalhado") and ds.Tables("agrupado").
        criar_tabela("detalhado", ds)
        criar_tabela("agrupado", ds)

        Dim tb1 As DataTable
        tb1 = New DataTable("lojas")

        Dim wc_cmd As New SqlCommand
        Dim wc_cmd2 As New SqlCommand
        Dim wc_cmd3 As New SqlCommand
        Dim wc_da As SqlDataAdapter

        wc_cmd.Connection = wn_conecta
        ' percentual comes back as 0 from SQL, and the loops below fill it in memory.
        wc_cmd.CommandText = "select sum(venda_item.qtde * venda_item.precoliquido) as valor, venda_cabec.cod_loja, loja.fantasia, " &
                                "modelo.cod_grupo, grupo.descricao, cast(0 as decimal) as percentual from " &
                                " venda_item " &
                                " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" &
                                " inner join loja on venda_cabec.cod_loja=loja.codigo" &
                                " inner join produto on venda_item.cod_produto=produto.codigo " &
                                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                                " inner join modelo on modelo_cor.cod_modelo=modelo.codigo " &
                                " inner join grupo on modelo.cod_grupo=grupo.codigo " &
                                " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal group by " &
                                " venda_cabec.cod_loja, loja.fantasia, modelo.cod_grupo, grupo.descricao order by " &
                                " loja.fantasia,grupo.descricao"

        wc_cmd.Parameters.Add("pinicio", SqlDbType.Date)
        wc_cmd.Parameters.Add("pfinal", SqlDbType.Date)

        wc_cmd.Parameters("pinicio").Value = wd_inicio
        wc_cmd.Parameters("pfinal").Value = wd_final

        wc_cmd2.Connection = wn_conecta
        wc_cmd2.CommandText = "select sum(venda_item.qtde * venda_item.precoliquido) as valor, " &
                                "modelo.cod_grupo, grupo.descricao, cast(0 as decimal) as percentual from " &
                                " venda_item " &
                                " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" &
                                " inner join produto on venda_item.cod_produto=produto.codigo " &
                                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                                " inner join modelo on modelo_cor.cod_modelo=modelo.codigo " &
                                " inner join grupo on modelo.cod_grupo=grupo.codigo " &
                                " where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal group by " &
                                " modelo.cod_grupo, grupo.descricao order by " &
                                " grupo.descricao"

        wc_cmd2.Parameters.Add("pinicio", SqlDbType.Date)
        wc_cmd2.Parameters.Add("pfinal", SqlDbType.Date)

        wc_cmd2.Parameters("pinicio").Value = wd_inicio
        wc_cmd2.Parameters("pfinal").Value = wd_final

        wc_cmd3.Connection = wn_conecta
        ' Only active store codes are loaded. They decide which detail rows get a percentage.
        wc_cmd3.CommandText = "select codigo from loja where ativo=1"

        Dim wn_vllinha, wn_vltotal As Single
        wn_vltotal = 0

        Try
            wc_da = New SqlClient.SqlDataAdapter(wc_cmd)
            wc_da.Fill(ds.Tables("detalhado"))
            wc_da = New SqlClient.SqlDataAdapter(wc_cmd2)
            wc_da.Fill(ds.Tables("agrupado"))
            wc_da = New SqlClient.SqlDataAdapter(wc_cmd3)
            wc_da.Fill(tb1)

            ''atualiza percentual do detalhado...
            Dim wn_lojas, wn_linha As Integer

            ' For each active store, the first pass sums its detail rows and the second divides
            ' each row by that sum. Worked example: groups worth 60 and 40 give 60 and 40. Rows of
            ' stores that are not active keep percentual 0.
            For wn_lojas = 0 To tb1.Rows.Count - 1
                wn_vllinha = 0
                For wn_linha = 0 To ds.Tables("detalhado").Rows.Count - 1
                    With ds.Tables("detalhado").Rows(wn_linha)
                        If tb1.Rows(wn_lojas).Item("codigo") = .Item("cod_loja") Then
                            wn_vllinha = wn_vllinha + .Item("valor")
                        End If
                    End With
                Next
                ' A store whose values sum to 0 is skipped, which avoids dividing by zero.
                If wn_vllinha <> 0 Then
                    For wn_linha = 0 To ds.Tables("detalhado").Rows.Count - 1
                        With ds.Tables("detalhado").Rows(wn_linha)
                            If tb1.Rows(wn_lojas).Item("codigo") = .Item("cod_loja") Then
                                .Item("percentual") = Math.Round((.Item("valor") * 100 / wn_vllinha), 2)
                            End If
                        End With
                    Next
                End If
            Next

            ''agrupado
            wn_vltotal = 0
            ' The agrupado shares are relative to the grand total of every group in the range.
            For wn_linha = 0 To ds.Tables("agrupado").Rows.Count - 1
                With ds.Tables("agrupado").Rows(wn_linha)
                    wn_vltotal = wn_vltotal + .Item("valor")
                End With
            Next
            If wn_vltotal <> 0 Then
                For wn_linha = 0 To ds.Tables("agrupado").Rows.Count - 1
                    With ds.Tables("agrupado").Rows(wn_linha)
                        .Item("percentual") = Math.Round((.Item("valor") * 100 / wn_vltotal), 2)
                    End With
                Next
            End If

            GridControl5.DataSource = ds.Tables("detalhado")
            GridControl6.DataSource = ds.Tables("agrupado")

        Catch ex As Exception

            ' On failure both tables are removed from ds, so callers receive an empty DataSet.
            ' Both grids are unbound and the error is shown.
            ds.Tables.Clear()
            GridControl5.DataSource = Nothing
            GridControl6.DataSource = Nothing
            Rotinas.erro_comum(ex.Message)
        End Try

        Return ds
    End Function

End Class
