' Builds the data for a detailed cash listing of one store on one day as a DataSet of six tables:
' four lookup tables copied whole and two grouped money summaries. Both functions take the same
' path. They get a connection string from string_conexao by wn_registro, set up named tables with
' criar_tabela, and prepare parameterized commands. Then they fill each table in turn through a
' fresh SqlDataAdapter. The station variant differs only in filtering both summaries by station.
' Any failure during loading yields a DataSet with no tables instead of an exception.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports DevExpress.XtraEditors

Partial Module WebServiceLocal

    ''' <summary>
    ''' Summaries cover every station of store wn_loja on day wd_data. wn_registro only chooses the
    ''' connection string and never reaches the queries.
    ''' </summary>
    Public Function frmListagemCaixaDetalhado(ByVal wn_registro As Integer, wn_loja As Integer, wd_data As Date) As DataSet
        Dim connx As New SqlConnection
        Dim cds As DataSet
        Dim da As SqlDataAdapter
        connx.ConnectionString = string_conexao(wn_registro)
        cds = New DataSet
        ' Each Fill below finds its target with cds.Tables(name), so these calls must add tables
        ' with exactly these names. If one is missing, the lookup returns Nothing and that Fill
        ' fails into the Catch.
        criar_tabela("venda_tipo", cds)
        criar_tabela("venda_pagto", cds)
        criar_tabela("venda_pagtogrupo", cds)
        criar_tabela("venda_movimento", cds)
        criar_tabela("vendas", cds)
        criar_tabela("outras", cds)
        Dim cmdvendatipo As SqlCommand
        cmdvendatipo = New SqlCommand
        cmdvendatipo.Connection = connx
        ' The lookup queries have no store or date filter, so these four tables hold every row
        ' whatever wn_loja and wd_data are.
        cmdvendatipo.CommandText = "Select * from venda_tipo"
        Dim cmdvendapagto As SqlCommand
        cmdvendapagto = New SqlCommand
        cmdvendapagto.Connection = connx
        cmdvendapagto.CommandText = "Select * from venda_pagto"
        Dim cmdvendapagtogrupo As SqlCommand
        cmdvendapagtogrupo = New SqlCommand
        cmdvendapagtogrupo.Connection = connx
        cmdvendapagtogrupo.CommandText = "Select * from venda_pagtogrupo"
        Dim cmdvendamovimento As SqlCommand
        cmdvendamovimento = New SqlCommand
        cmdvendamovimento.Connection = connx
        cmdvendamovimento.CommandText = "Select * from venda_movimento"
        Dim cmdvendas As SqlCommand
        cmdvendas = New SqlCommand
        cmdvendas.Connection = connx
        ' Yields one row per cod_tipo, cod_pagto and cod_grupo. For example, entries of 10.00 and
        ' 15.50 sharing all three give total 25.50 and qtdlancamentos 2. The inner joins drop
        ' entries without a matching venda_cabec or venda_pagto row. The cast constants for obs,
        ' cod_movimento and ordem give this result the same eight columns, in the same order, as
        ' outras.
        cmdvendas.CommandText = "Select sum(venda_financeiro.valor) As total,count(venda_financeiro.codigo) As qtdlancamentos,venda_cabec.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo,cast('' as varchar) as obs,cast(0 as int) as cod_movimento,cast(0 as int) as ordem from venda_financeiro inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_tipo <= 3 and venda_cabec.cod_loja=@pcod_loja and venda_financeiro.data=@pdata group by venda_cabec.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo"
        cmdvendas.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdvendas.Parameters.Add("pdata", SqlDbType.Date)
        cmdvendas.Parameters("pcod_loja").Value = wn_loja
        cmdvendas.Parameters("pdata").Value = wd_data

        Dim cmdoutras As SqlCommand
        cmdoutras = New SqlCommand
        cmdoutras.Connection = connx
        ' The cod_tipo > 3 test is the complement of the vendas test, so an entry never lands in
        ' both tables. Here cod_tipo is taken from caixa_operacoes, not venda_financeiro. Grouping
        ' also by obs and cod_movimento splits otherwise equal rows whose notes or movement
        ' differ. The inner join on venda_movimento leaves out entries without a matching
        ' movement.
        cmdoutras.CommandText = "select sum(venda_financeiro.valor) as total,count(venda_financeiro.codigo) as qtdlancamentos,caixa_operacoes.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo,caixa_operacoes.obs,venda_financeiro.cod_movimento,cast(0 as int) as ordem from venda_financeiro inner join venda_movimento on venda_financeiro.cod_movimento=venda_movimento.codigo inner join caixa_operacoes on venda_financeiro.cod_origem=caixa_operacoes.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_tipo > 3 and caixa_operacoes.cod_loja=@pcod_loja and venda_financeiro.data=@pdata group by caixa_operacoes.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo,caixa_operacoes.obs,venda_financeiro.cod_movimento"
        cmdoutras.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdoutras.Parameters.Add("pdata", SqlDbType.Date)
        cmdoutras.Parameters("pcod_loja").Value = wn_loja
        cmdoutras.Parameters("pdata").Value = wd_data

        ' The connection is never opened explicitly. SqlDataAdapter.Fill opens a closed connection
        ' and closes it again, so each of the six fills makes its own open and close.
        Try
            da = New SqlDataAdapter(cmdvendatipo)
            da.Fill(cds.Tables("venda_tipo"))

            da = New SqlDataAdapter(cmdvendapagto)
            da.Fill(cds.Tables("venda_pagto"))

            da = New SqlDataAdapter(cmdvendapagtogrupo)
            da.Fill(cds.Tables("venda_pagtogrupo"))

            da = New SqlDataAdapter(cmdvendamovimento)
            da.Fill(cds.Tables("venda_movimento"))

            da = New SqlDataAdapter(cmdvendas)
            da.Fill(cds.Tables("vendas"))

            da = New SqlDataAdapter(cmdoutras)
            da.Fill(cds.Tables("outras"))
        Catch ex As Exception
            ' Clearing removes all six tables, including those already filled, and the exception
            ' is discarded. Callers receive a DataSet with zero tables and should check
            ' Tables.Count before indexing by name.
            cds.Tables.Clear()
        End Try

        Return cds
    End Function


    ''' <summary>
    ''' Same result shape as frmListagemCaixaDetalhado. Only the two summaries are narrowed to
    ''' station wc_estacao. The four lookup tables stay complete.
    ''' </summary>
    Public Function frmListagemCaixaDetalhadoEstacao(wn_registro As Integer, wn_loja As Integer, wd_data As Date, wc_estacao As String) As DataSet
        Dim connx As New SqlConnection
        Dim cds As DataSet
        Dim da As SqlDataAdapter

        connx.ConnectionString = string_conexao(wn_registro)
        cds = New DataSet
        criar_tabela("venda_tipo", cds)
        criar_tabela("venda_pagto", cds)
        criar_tabela("venda_pagtogrupo", cds)
        criar_tabela("venda_movimento", cds)
        criar_tabela("vendas", cds)
        criar_tabela("outras", cds)

        Dim cmdvendatipo As SqlCommand
        cmdvendatipo = New SqlCommand
        cmdvendatipo.Connection = connx
        cmdvendatipo.CommandText = "select * from venda_tipo"

        Dim cmdvendapagto As SqlCommand
        cmdvendapagto = New SqlCommand
        cmdvendapagto.Connection = connx
        cmdvendapagto.CommandText = "select * from venda_pagto"

        Dim cmdvendapagtogrupo As SqlCommand
        cmdvendapagtogrupo = New SqlCommand
        cmdvendapagtogrupo.Connection = connx
        cmdvendapagtogrupo.CommandText = "select * from venda_pagtogrupo"

        Dim cmdvendamovimento As SqlCommand
        cmdvendamovimento = New SqlCommand
        cmdvendamovimento.Connection = connx
        cmdvendamovimento.CommandText = "select * from venda_movimento"

        Dim cmdvendas As SqlCommand
        cmdvendas = New SqlCommand
        cmdvendas.Connection = connx
        ' The station test uses venda_cabec.estacao, so an entry counts for the station recorded
        ' on its sale header.
        cmdvendas.CommandText = "select sum(venda_financeiro.valor) as total,count(venda_financeiro.codigo) as qtdlancamentos,venda_cabec.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo,cast('' as varchar) as obs,cast(0 as int) as cod_movimento,cast(0 as int) as ordem from venda_financeiro inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_tipo <= 3 and venda_cabec.cod_loja=@pcod_loja and venda_financeiro.data=@pdata and venda_cabec.estacao=@pestacao group by venda_cabec.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo"
        cmdvendas.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdvendas.Parameters.Add("pdata", SqlDbType.Date)
        cmdvendas.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmdvendas.Parameters("pcod_loja").Value = wn_loja
        cmdvendas.Parameters("pdata").Value = wd_data
        cmdvendas.Parameters("pestacao").Value = wc_estacao

        Dim cmdoutras As SqlCommand
        cmdoutras = New SqlCommand
        cmdoutras.Connection = connx
        ' The station test here uses caixa_operacoes.estacao, the station stored on the operation
        ' that the entry points to through cod_origem.
        cmdoutras.CommandText = "select sum(venda_financeiro.valor) as total,count(venda_financeiro.codigo) as qtdlancamentos,caixa_operacoes.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo,caixa_operacoes.obs,venda_financeiro.cod_movimento,cast(0 as int) as ordem from venda_financeiro inner join venda_movimento on venda_financeiro.cod_movimento=venda_movimento.codigo inner join caixa_operacoes on venda_financeiro.cod_origem=caixa_operacoes.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.cod_tipo > 3 and caixa_operacoes.cod_loja=@pcod_loja and venda_financeiro.data=@pdata and caixa_operacoes.estacao=@pestacao group by caixa_operacoes.cod_tipo,venda_financeiro.cod_pagto,venda_pagto.cod_grupo,caixa_operacoes.obs,venda_financeiro.cod_movimento"
        cmdoutras.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdoutras.Parameters.Add("pdata", SqlDbType.Date)
        cmdoutras.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmdoutras.Parameters("pcod_loja").Value = wn_loja
        cmdoutras.Parameters("pdata").Value = wd_data
        cmdoutras.Parameters("pestacao").Value = wc_estacao

        Try
            da = New SqlDataAdapter(cmdvendatipo)
            da.Fill(cds.Tables("venda_tipo"))

            da = New SqlDataAdapter(cmdvendapagto)
            da.Fill(cds.Tables("venda_pagto"))

            da = New SqlDataAdapter(cmdvendapagtogrupo)
            da.Fill(cds.Tables("venda_pagtogrupo"))

            da = New SqlDataAdapter(cmdvendamovimento)
            da.Fill(cds.Tables("venda_movimento"))

            da = New SqlDataAdapter(cmdvendas)
            da.Fill(cds.Tables("vendas"))

            da = New SqlDataAdapter(cmdoutras)
            da.Fill(cds.Tables("outras"))
        Catch ex As Exception
            ' As in the store-wide version, a failure at any step discards every table and returns
            ' an empty DataSet instead of raising.
            cds.Tables.Clear()
        End Try

        Return cds
    End Function

End Module
