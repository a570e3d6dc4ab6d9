' Tests of the WebServiceLocal functions of WebServiceLocal.ClientesConciliacaoCrediarioPagar.vb against the SQL Server stand-in started by tests/run.sh, and of the size-label text rule.
Imports System.Data.SqlClient
Imports LordaNor

Public Class WebServiceLocalCrediarioConciliacaoTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ''' <summary>
    ''' Runs an insert whose parameters come as name/value pairs, with names at even positions and
    ''' values at odd ones; a trailing unpaired element is skipped, and with no parameters the loop
    ''' runs zero times. It then returns max(codigo) of the table named by the third space-separated
    ''' word of the SQL. Every statement must therefore begin with "insert into &lt;table&gt; "
    ''' using single spaces.
    ''' </summary>
    Private Function gravar(ByVal wc_sql As String, ByVal ParamArray wo_param() As Object) As Integer
        Using cn As New SqlConnection(VariaveisPublicas.wc_cnDireta)
            cn.Open()
            Dim cm As New SqlCommand(wc_sql, cn)
            For i As Integer = 0 To wo_param.Length - 2 Step 2
                cm.Parameters.AddWithValue(wo_param(i), wo_param(i + 1))
            Next
            cm.ExecuteNonQuery()
            cm.CommandText = "select max(codigo) from " & wc_sql.Split(" "c)(2)
            cm.Parameters.Clear()
            Return CInt(cm.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub Retirar_TAC_refaz_total_e_parcelas_menos_a_entrada()
        ' A contract totalling 110 with a TAC of 10, an entry of 20 (tipoentrada 1, nparcela 0)
        ' and two installments of 55 each.
        Dim wn_contrato As Integer = gravar("insert into cred_contrato (codstatus,qtdparcelas,vltac,vltotal) values (1,2,@ptac,@ptotal)", "ptac", 10D, "ptotal", 110D)
        gravar("insert into cred_parcela (codcontrato,tipoentrada,nparcela,valor) values (@pc,1,0,@pv)", "pc", wn_contrato, "pv", 20D)
        gravar("insert into cred_parcela (codcontrato,tipoentrada,nparcela,valor) values (@pc,0,1,@pv)", "pc", wn_contrato, "pv", 55D)
        gravar("insert into cred_parcela (codcontrato,tipoentrada,nparcela,valor) values (@pc,0,2,@pv)", "pc", wn_contrato, "pv", 55D)

        ' Passes 100 as the new total and 50 as the installment value. The checks below expect the
        ' TAC at 0, vltotal at 100, the entry left at 20 and both installments at 50. Ordering by
        ' nparcela puts the entry first in the compared array.
        Assert.True(WebServiceLocal.frmCredRetirarTAC(1, wn_contrato, 100, 50).Rows(0)("vf"))

        Dim tbc As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select vltac,vltotal from cred_contrato where codigo=" & wn_contrato)
        Assert.Equal(0D, CDec(tbc.Rows(0)("vltac")))
        Assert.Equal(100D, CDec(tbc.Rows(0)("vltotal")))
        Dim tbp As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select valor from cred_parcela where codcontrato=" & wn_contrato & " order by nparcela")
        Assert.Equal({20D, 50D, 50D}, tbp.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("valor"))).ToArray)
    End Sub

    <Fact>
    Public Sub Apagar_arquivo_devolve_o_pagamento_a_pendente()
        ' Builds the chain file → transaction → installment, plus a financial row that points at
        ' the file and the transaction with reconciliation status 2.
        Dim wn_arquivo As Integer = gravar("insert into co_arquivo (nome,cod_status) values ('teste.txt',2)")
        Dim wn_transacao As Integer = gravar("insert into co_transacao (cod_arquivo,cod_status) values (@pa,2)", "pa", wn_arquivo)
        gravar("insert into co_parcelas (cod_transacao,nparcela) values (@pt,1)", "pt", wn_transacao)
        Dim wn_fin As Integer = gravar("insert into venda_financeiro (cod_arquivo,cod_concilia,cod_statusconcilia) values (@pa,@pt,2)", "pa", wn_arquivo, "pt", wn_transacao)

        ' Deleting the file is expected to remove all three co_ rows and to set the financial row
        ' back to status 1 with a null cod_concilia.
        Assert.True(WebServiceLocal.frmConciliacao_ApagarArquivo(1, wn_arquivo).Rows(0)("vf"))

        Assert.Equal(0, WebServiceLocal.carrega_cadastro_query(1, "select codigo from co_arquivo where codigo=" & wn_arquivo).Rows.Count)
        Assert.Equal(0, WebServiceLocal.carrega_cadastro_query(1, "select codigo from co_transacao where cod_arquivo=" & wn_arquivo).Rows.Count)
        Assert.Equal(0, WebServiceLocal.carrega_cadastro_query(1, "select codigo from co_parcelas where cod_transacao=" & wn_transacao).Rows.Count)
        Dim tbf As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select cod_statusconcilia,cod_concilia from venda_financeiro where codigo=" & wn_fin)
        Assert.Equal(1, CInt(tbf.Rows(0)("cod_statusconcilia")))
        Assert.True(IsDBNull(tbf.Rows(0)("cod_concilia")))
    End Sub

    <Fact>
    Public Sub Etiqueta_de_grade_pega_o_inicio_e_o_fim_validos()
        ' Only digits and upper-case letters count as valid label characters.
        Dim wc_validos As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        ' The forward reading keeps the leading run of valid characters, so "36 (P)" stops at the
        ' space and gives "36". The reverse reading keeps the trailing run, so "TAM 44" gives
        ' "44", and "G)" gives "" because its last character is not valid.
        Assert.Equal("36", RotinasTexto.conteudo_linha_enquanto_cadeia("36 (P)", wc_validos))
        Assert.Equal("44", RotinasTexto.conteudo_linha_enquanto_cadeia_inverso("TAM 44", wc_validos))
        Assert.Equal("", RotinasTexto.conteudo_linha_enquanto_cadeia_inverso("G)", wc_validos))
    End Sub

End Class
