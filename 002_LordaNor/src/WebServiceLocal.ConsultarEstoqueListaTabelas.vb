Imports System.Net.Http
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq
Imports Google.Apis.Upload
Imports Google.Apis.Download
Imports MimeTypeMap
Imports DevExpress.Charts.Model
Imports System.Data.SqlClient
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraScheduler
Imports System.Deployment.Application
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports DevExpress.Emf
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Filtering.Templates

Partial Module WebServiceLocal

    Public Function consultar_estoque_transferencias(wn_registro As Integer, wn_codigomodelo As Integer) As DataSet

        Dim wconn As New SqlConnection
        Dim wdataset As New dsEstoque
        Dim wdatatable As DataTable
        wconn.ConnectionString = string_conexao(wn_registro)
        Dim dta As SqlDataAdapter
        Dim wdata As Date = Today
        Dim wdias As Integer = 0
        ' The connection is never opened explicitly. Each SqlDataAdapter.Fill below opens it when
        ' it is closed and closes it again afterwards, so every query runs in its own open and
        ' close cycle on the database chosen by wn_registro.
        Try
            Dim cmdgradereduzida As New SqlCommand
            cmdgradereduzida.Connection = wconn
            cmdgradereduzida.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            ' The size query is filtered by a single colour of the model. Its value is set only
            ' after modelo_cor has been filled, because the first colour row supplies it.
            cmdgradereduzida.Parameters.Add("pcod_modelocor", SqlDbType.Int)
            'obter lojas
            Dim cmdlojas As New SqlCommand
            cmdlojas.Connection = wconn
            cmdlojas.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"

            Dim cmdmodelocor As New SqlCommand
            cmdmodelocor.Connection = wconn
            cmdmodelocor.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            cmdmodelocor.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdmodelocor.Parameters("pcod_modelo").Value = wn_codigomodelo

            'Obtendo estoque do modelo disponivel
            Dim cmdestoque As New SqlCommand
            cmdestoque.Connection = wconn
            ' Stock rows come back ordered by tamanho.ordem, and the size key is returned under
            ' the column name codigo, matching the code column of the size query.
            cmdestoque.CommandText = "select estoque.qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo order by tamanho.ordem"
            cmdestoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdestoque.Parameters("pcod_modelo").Value = wn_codigomodelo
            'Obtendo itens de transferencia
            Dim cmdtransferencia As New SqlCommand
            cmdtransferencia.Connection = wconn
            ' Only transfers with cod_status below 4 are loaded. The model filter goes through
            ' modelo_cor because transferencia_item only carries the product.
            cmdtransferencia.CommandText = "select transferencia_item.qtde_original,produto.cod_tamanho,transferencia.cod_lojaentrada," & _
                    "transferencia.cod_lojasaida,produto.cod_modelocor from transferencia_item " & _
                    "inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo " & _
                        "inner join produto on transferencia_item.cod_produto=produto.codigo " & _
                        "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" & _
                        " where transferencia.cod_status<4 and modelo_cor.cod_modelo=@pcod_modelo"
            cmdtransferencia.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdtransferencia.Parameters("pcod_modelo").Value = wn_codigomodelo

            'Obtendo itens de transferencia automatica j[a enviado por email
            Dim cmdtransferenciaauto As New SqlCommand
            cmdtransferenciaauto.Connection = wconn
            ' transferencia_auto is filtered by its own cod_modelo column. It returns the same
            ' five columns as the manual transfer query, so both result tables share one shape.
            cmdtransferenciaauto.CommandText = "SELECT qtde_original,cod_tamanho,cod_lojaentrada," +
                    "cod_lojasaida,cod_modelocor from transferencia_auto where cod_modelo=@pcod_modelo"

            cmdtransferenciaauto.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdtransferenciaauto.Parameters("pcod_modelo").Value = wn_codigomodelo
            'Obter parametros
            Dim cmdparametros As New SqlCommand
            cmdparametros.Connection = wconn
            cmdparametros.CommandText = "select AlertaTransferenciaDias from parametros"

            ' obtendo produtos movimentados nos ultimos T dias 4 a 7
            Dim cmdalerta As New SqlCommand
            cmdalerta.Connection = wconn
            ' Keeps one row per colour, day, movement type and store for types 4 to 7 on or after
            ' @pdtmovimento. Rows are sorted newest day first and, within a day, by descending
            ' type.
            cmdalerta.CommandText = "select produto.cod_modelocor,estoquecc.dtmovimento,estoquecc.cod_tipo," +
                "estoquecc.cod_loja" +
                " from  estoquecc  inner join produto on estoquecc.cod_produto=produto.codigo " +
                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " +
                " where  (cod_tipo=4 or cod_tipo=5 or cod_tipo=6 or cod_tipo=7) " +
                " and estoquecc.cod_modelo=@pcod_modelo and estoquecc.dtmovimento >= @pdtmovimento group by cod_modelocor,estoquecc.dtmovimento," +
                "estoquecc.cod_tipo,estoquecc.cod_loja order by estoquecc.dtmovimento desc,cod_tipo desc"
            ' @pdtmovimento gets its value only later, once the day window has been read from
            ' parametros.
            cmdalerta.Parameters.Add("pdtmovimento", SqlDbType.Date)
            cmdalerta.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdalerta.Parameters("pcod_modelo").Value = wn_codigomodelo


            ' Order matters where one result feeds another query: modelo_cor must be filled before
            ' the size query, and parametros before the movement alert query.
            dta = New SqlDataAdapter(cmdlojas)
            dta.Fill(wdataset.loja)

            dta = New SqlDataAdapter(cmdmodelocor)
            dta.Fill(wdataset.modelo_cor)

            ' The first colour row, ordered by cor_aux, decides which sizes are listed. For
            ' example, if that row has cod_modelocor 12, only sizes of products of colour 12 are
            ' loaded. With no colour for the model, the size query still runs with 0 as the colour
            ' code.
            If wdataset.modelo_cor.Rows.Count <> 0 Then
                cmdgradereduzida.Parameters("pcod_modelocor").Value = wdataset.modelo_cor.Rows(0)("cod_modelocor")
            Else
                cmdgradereduzida.Parameters("pcod_modelocor").Value = 0
            End If
            dta = New SqlDataAdapter(cmdgradereduzida)
            dta.Fill(wdataset.tamanhos_disponiveis)

            dta = New SqlDataAdapter(cmdestoque)
            dta.Fill(wdataset.estoque_por_modelocor_loja)

            dta = New SqlDataAdapter(cmdtransferencia)
            dta.Fill(wdataset.transferencias)

            dta = New SqlDataAdapter(cmdtransferenciaauto)
            dta.Fill(wdataset.transferencia_auto)

            dta = New SqlDataAdapter(cmdparametros)
            dta.Fill(wdataset.parametros)
            ' Only the first parametros row is read. If parametros is empty, Rows(0) throws, and
            ' the catch then clears every table already filled. A DBNull value would also fail the
            ' conversion to Integer.
            wdias = wdataset.parametros.Rows(0)("AlertaTransferenciaDias")
            ' A window of 0 days disables the alert, and alerta_movimento stays empty. With
            ' AlertaTransferenciaDias = 30, the lower bound is today minus 30 days, so movements
            ' on that day and later are returned.
            If wdias <> 0 Then

                wdata = Today.AddDays(wdias * -1)
                cmdalerta.Parameters("pdtmovimento").Value = wdata
                dta = New SqlDataAdapter(cmdalerta)
                dta.Fill(wdataset.alerta_movimento)
            End If
        Catch ex As Exception
            ' Any failure removes all tables from the typed dataset, so callers must check for
            ' missing tables instead of catching an exception.
            wdataset.Tables.Clear()
        End Try
        Return wdataset

    End Function
    ''' <summary>
    ''' Runs one generic select per row of tbTabelas and gathers the results in a new untyped
    ''' DataSet. Each row supplies the column list (campos), source (tbselect), optional join text
    ''' (innerjoin), ordering (tborder) and up to two key columns (campochave, campochave2). It also
    ''' supplies their values (valorchave or campochavestring, valorchave2) and the name of the
    ''' result table (tbretorno).
    ''' </summary>
    Public Function carrega_lista_tabelas(wn_registro As Integer, tbTabelas As DataTable) As DataSet

        Dim wconn As New SqlConnection
        Dim wdataset As New DataSet
        Dim dta As SqlDataAdapter
        Dim wi As Integer
        Dim wnomeparam As String
        Dim wc_order As String = ""
        Dim cmdtabela As New SqlCommand
        ' These fixed base names make the SQL placeholders @pvalorint1 and @pvalorint2 for every
        ' row, whatever the key columns are called.
        Dim wnomevalorint1 = "valorint1"
        Dim wnomevalorint2 = "valorint2"

        wconn.ConnectionString = string_conexao(wn_registro)
        cmdtabela.Connection = wconn
        Try
            For wi = 0 To tbTabelas.Rows.Count - 1
                Dim rowTabela As DataRow = tbTabelas.Rows(wi)
                Dim wretorno = rowTabela("tbretorno")
                ' criar_tabela is given the result name and the dataset before the query runs. The
                ' Fill at the end of the loop looks the table up by that same name in
                ' wdataset.Tables.
                criar_tabela(wretorno, wdataset)
                ' One command object is reused for every row, so the previous row's parameters
                ' must be removed here or they would stay on the command.
                cmdtabela.Parameters.Clear()
                If rowTabela("tborder") = "" Then
                    wc_order = ""
                Else
                    wc_order = " order by " & rowTabela("tborder")
                End If
                If rowTabela("campochave") = "" Then
                    ' With neither a key nor a source table, the statement is just "select " plus
                    ' campos, with no from and no order clause.
                    If rowTabela("tbselect") = "" Then
                        cmdtabela.CommandText = "select " & rowTabela("campos")
                    Else
                        If rowTabela("innerjoin") = "" Then
                            cmdtabela.CommandText = "select " & rowTabela("campos") & " from " & rowTabela("tbselect") & wc_order
                        Else
                            ' innerjoin is appended right after " inner join ", so its text must
                            ' hold the joined table together with its own on condition.
                            cmdtabela.CommandText = "select " & rowTabela("campos") & " from " & rowTabela("tbselect") & " inner join " & rowTabela("innerjoin") & wc_order
                        End If
                    End If
                Else
                    If rowTabela("campochave2") = "" Then
                        If rowTabela("innerjoin") = "" Then
                            ' Example: campos "codigo,descricao", tbselect "tamanho", campochave
                            ' "codigo" and tborder "ordem" give "select codigo,descricao from
                            ' tamanho where codigo=@pvalorint1 order by ordem".
                            cmdtabela.CommandText = "select " & rowTabela("campos") & " from " & rowTabela("tbselect") & " where " & rowTabela("campochave") & "=@p" & wnomevalorint1 & wc_order
                        Else
                            cmdtabela.CommandText = "select " & rowTabela("campos") & " from " & rowTabela("tbselect") & " inner join " & rowTabela("innerjoin") & " where " & rowTabela("campochave") & "=@p" & wnomevalorint1 & wc_order
                        End If
                        ' A non-empty campochavestring switches the first key to VarChar and binds
                        ' that text as the value. Otherwise valorchave is bound as Int.
                        If rowTabela("campochavestring") = "" Then
                            cmdtabela.Parameters.Add("p" & wnomevalorint1, SqlDbType.Int)
                            cmdtabela.Parameters("p" & wnomevalorint1).Value = rowTabela("valorchave")
                        Else
                            cmdtabela.Parameters.Add("p" & wnomevalorint1, SqlDbType.VarChar)
                            cmdtabela.Parameters("p" & wnomevalorint1).Value = rowTabela("campochavestring")
                        End If

                    Else
                        If rowTabela("innerjoin") = "" Then
                            cmdtabela.CommandText = "select " & rowTabela("campos") & " from " & rowTabela("tbselect") & " where " & rowTabela("campochave") & "=@p" & wnomevalorint1 & " and " & rowTabela("campochave2") & "=@p" & wnomevalorint2 & wc_order
                        Else
                            cmdtabela.CommandText = "select " & rowTabela("campos") & " from " & rowTabela("tbselect") & " inner join " & rowTabela("innerjoin") & " where " & rowTabela("campochave") & "=@p" & wnomevalorint1 & " and " & rowTabela("campochave2") & "=@p" & wnomevalorint2 & wc_order
                        End If
                        If rowTabela("campochavestring") = "" Then
                            cmdtabela.Parameters.Add("p" & wnomevalorint1, SqlDbType.Int)
                            cmdtabela.Parameters("p" & wnomevalorint1).Value = rowTabela("valorchave")
                        Else
                            cmdtabela.Parameters.Add("p" & wnomevalorint1, SqlDbType.VarChar)
                            cmdtabela.Parameters("p" & wnomevalorint1).Value = rowTabela("campochavestring")
                        End If


                        ' The second key is always bound as Int from valorchave2. Only the first
                        ' key can be text.
                        cmdtabela.Parameters.Add("p" & wnomevalorint2, SqlDbType.Int)
                        cmdtabela.Parameters("p" & wnomevalorint2).Value = rowTabela("valorchave2")
                    End If

                End If
                dta = New SqlDataAdapter(cmdtabela)
                ' Fill appends rows to the table named by tbretorno, so two rows with the same
                ' tbretorno would add their results to one table.
                dta.Fill(wdataset.Tables(rowTabela("tbretorno")))
            Next
        Catch ex As Exception
            ' A failure on any row discards every result table, including those already filled by
            ' earlier rows.
            wdataset.Tables.Clear()
        End Try

        Return wdataset
    End Function


    ''' <summary>
    ''' Loads the columns wc_campos from wc_nometabela into a DataTable named retorno, with up to
    ''' two ordering columns.
    ''' </summary>
    Public Function carrega_cadastro_padrao_campos(wn_registro As Integer, wc_nometabela As String, _
                    wc_campos As String, wc_ordem1 As String, wc_ordem2 As String) As DataTable


        Dim wconn As New SqlConnection
        Dim wdatatable As DataTable = New DataTable("retorno")
        wconn.ConnectionString = string_conexao(wn_registro)
        Dim dta As SqlDataAdapter
        Dim cmdcadastro As New SqlCommand
        cmdcadastro.Connection = wconn
        ' Both order arguments empty means no order clause. If only wc_ordem2 is empty, rows are
        ' ordered by wc_ordem1. Otherwise they are ordered by wc_ordem1 and then wc_ordem2.
        If wc_ordem1 = "" And wc_ordem2 = "" Then
            cmdcadastro.CommandText = "select " & wc_campos & " from " & wc_nometabela
        Else
            If wc_ordem2 = "" Then
                cmdcadastro.CommandText = "select " & wc_campos & " from " & wc_nometabela & " order by " & wc_ordem1
            Else
                cmdcadastro.CommandText = "select " & wc_campos & " from " & wc_nometabela & " order by " & wc_ordem1 & "," & wc_ordem2
            End If
        End If

        Try
            dta = New SqlDataAdapter(cmdcadastro)
            dta.Fill(wdatatable)
        Catch ex As Exception
            ' On failure the table's columns are cleared, and the caller still receives the
            ' DataTable named retorno.
            wdatatable.Columns.Clear()
        End Try
        Return wdatatable
    End Function
    ''' <summary>
    ''' Builds the same store, colour and size base as consultar_estoque_transferencias, then
    ''' combines stock with sales of the model between wd_inicio and wd_final. Stock and sales are
    ''' first read into the local tables estoque and vendas and merged in memory by store and
    ''' product. The merged rows are then copied into estoque_por_modelocor_loja_vendas as text
    ''' cells holding stock and units sold.
    ''' </summary>
    Public Function consultar_estoque_com_vendas(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet

        Dim wconn As New SqlConnection
        Dim wdataset As New dsEstoque
        Dim wdatatable As DataTable
        wconn.ConnectionString = string_conexao(wn_registro)
        Dim dta As SqlDataAdapter
        Dim wtbestoque As New DataTable("estoque")
        Dim wtbvendas As New DataTable("vendas")

        Try
            Dim cmdgradereduzida As New SqlCommand
            cmdgradereduzida.Connection = wconn
            cmdgradereduzida.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            cmdgradereduzida.Parameters.Add("pcod_modelocor", SqlDbType.Int)
            'obter lojas
            Dim cmdlojas As New SqlCommand
            cmdlojas.Connection = wconn
            cmdlojas.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"

            Dim cmdmodelocor As New SqlCommand
            cmdmodelocor.Connection = wconn
            cmdmodelocor.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            cmdmodelocor.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdmodelocor.Parameters("pcod_modelo").Value = wn_codigomodelo


            'Obtendo estoque do modelo disponivel
            Dim cmdestoque As New SqlCommand
            cmdestoque.Connection = wconn
            ' qtdevendas starts as an Int 0 on every stock row so the merge loop can add sales to
            ' it without a DBNull check.
            cmdestoque.CommandText = "select estoque.qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto,cast(0 as int) as qtdevendas " +
                "from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo order by tamanho.ordem"
            cmdestoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdestoque.Parameters("pcod_modelo").Value = wn_codigomodelo

            'Obtendo vendas do modelo por periodo=wd_inicio>
            Dim cmdvendas As New SqlCommand
            cmdvendas.Connection = wconn
            ' Sales are summed per size, store, colour and product, and the size is aliased codigo
            ' so it lines up with the stock column of the same name. Both ends of the period are
            ' inclusive.
            cmdvendas.CommandText = "select sum(venda_item.qtde) as qtde,produto.cod_tamanho as codigo,venda_cabec.cod_loja,produto.cod_modelocor,venda_item.cod_produto from venda_item " +
                "inner join produto on venda_item.cod_produto=produto.codigo " +
                "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo " +
                "where venda_cabec.dtvenda >= @pinicio and venda_cabec.dtvenda <= @pfinal and modelo_cor.cod_modelo=@pcod_modelo" +
                " group by cod_tamanho,venda_cabec.cod_loja,produto.cod_modelocor,venda_item.cod_produto"
            cmdvendas.Parameters.Add("pinicio", SqlDbType.Date)
            cmdvendas.Parameters.Add("pfinal", SqlDbType.Date)
            cmdvendas.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmdvendas.Parameters("pinicio").Value = wd_inicio
            cmdvendas.Parameters("pfinal").Value = wd_final
            cmdvendas.Parameters("pcod_modelo").Value = wn_codigomodelo

            dta = New SqlDataAdapter(cmdlojas)
            dta.Fill(wdataset.loja)

            dta = New SqlDataAdapter(cmdmodelocor)
            dta.Fill(wdataset.modelo_cor)

            If wdataset.modelo_cor.Rows.Count <> 0 Then
                cmdgradereduzida.Parameters("pcod_modelocor").Value = wdataset.modelo_cor.Rows(0)("cod_modelocor")
            Else
                cmdgradereduzida.Parameters("pcod_modelocor").Value = 0
            End If
            dta = New SqlDataAdapter(cmdgradereduzida)
            dta.Fill(wdataset.tamanhos_disponiveis)


            dta = New SqlDataAdapter(cmdestoque)
            dta.Fill(wtbestoque)
            ' soma das vendas sem estoque nas lojas
            dta = New SqlDataAdapter(cmdvendas)
            dta.Fill(wtbvendas)

            Dim linha As DataRow
            Dim wexiste As Boolean
            For wind = 0 To wtbvendas.Rows.Count - 1
                'loop 1 (loop das vendas) = Qdo a venda for maior que 0 localizar o registro correspondente a mesma loja/produto no estoque
                ' se encontrar incrementar o campo qtdevenda do estoque com o valor da venda 
                ' se nao encontrar incluir um registro novo no estoque com qtde=0 e qtdevenda=qtde vendida 

                linha = wtbvendas.Rows(wind)
                wexiste = False
                ' The inner scan covers every stock row for each sale row, and each row with the
                ' same store and product receives the sale quantity, not only the first match.
                For wind2 = 0 To wtbestoque.Rows.Count - 1

                    If linha("cod_loja") = wtbestoque.Rows(wind2)("cod_loja") And
                        linha("cod_produto") = wtbestoque.Rows(wind2)("cod_produto") Then
                        wtbestoque.Rows(wind2)("qtdevendas") = wtbestoque.Rows(wind2)("qtdevendas") + linha("qtde")
                        wexiste = True
                    End If
                Next
                If Not wexiste Then
                    ' The appended row has the same columns as the stock rows. Because it is added
                    ' while the outer loop runs, later sale rows also scan it.
                    wtbestoque.Rows.Add()
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1)("qtde") = 0
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1)("codigo") = linha("codigo")
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1)("cod_loja") = linha("cod_loja")
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1)("cod_modelocor") = linha("cod_modelocor")
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1)("cod_produto") = linha("cod_produto")
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1)("qtdevendas") = linha("qtde")
                    wtbestoque.Rows(wtbestoque.Rows.Count - 1).AcceptChanges()
                End If

            Next
            ' Rows(wind3) of the typed table lines up with wtbestoque by index because the typed
            ' table starts empty and gains exactly one row per pass.
            For wind3 = 0 To wtbestoque.Rows.Count - 1
                wdataset.estoque_por_modelocor_loja_vendas.Rows.Add()
                Dim linha1 As DataRow = wdataset.estoque_por_modelocor_loja_vendas.Rows(wind3)
                ' Example: 5 in stock and 2 sold gives "5 / 2", and 0 in stock with 3 sold gives
                ' "0 / 3". A row with 0 and 0 shows an empty string, so the cell appears blank.
                If wtbestoque.Rows(wind3)("qtde") = 0 And wtbestoque.Rows(wind3)("qtdevendas") = 0 Then
                    linha1("qtde") = ""
                Else
                    linha1("qtde") = wtbestoque.Rows(wind3)("qtde").ToString + " / " + wtbestoque.Rows(wind3)("qtdevendas").ToString
                End If
                ' descricao is left empty on every row.
                linha1("descricao") = ""
                linha1("codigo") = wtbestoque.Rows(wind3)("codigo")
                linha1("cod_loja") = wtbestoque.Rows(wind3)("cod_loja")
                linha1("cod_modelocor") = wtbestoque.Rows(wind3)("cod_modelocor")
                linha1("cod_produto") = wtbestoque.Rows(wind3)("cod_produto")
            Next
            ' After AcceptChanges every row is marked Unchanged, so a caller calling GetChanges on
            ' this table gets no rows.
            wdataset.estoque_por_modelocor_loja_vendas.AcceptChanges()
        Catch ex As Exception
            ' Any failure, including a type mismatch during the merge, leaves the caller a dataset
            ' with no tables.
            wdataset.Tables.Clear()
        End Try
        Return wdataset

    End Function

End Module
