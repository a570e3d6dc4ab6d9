' Loads the data a cash register needs for one sale, and moves a sale to another register.
' dsCaixa_caixa_produtos_e_cliente reads the sale's items first. It then uses the customer and
' exchange-repository codes from the first item row to fetch the customer and cupom rows, and any
' failure leaves an empty DataSet. transferir_caixa rewrites the sale header and its financial
' entries inside one transaction and reports the outcome in a single-row retorno table.
Imports System.Data.SqlClient
Imports LordaNor.dsRetornoWeb

Partial Module WebServiceLocal
#Region "Caixa inicial"
    ''' <summary>
    ''' Returns a DataSet with tables venda, cliente and cupom for sale wn_codvenda. On error, the
    ''' DataSet has no tables at all, so callers should check the table count before reading.
    ''' </summary>
    Function dsCaixa_caixa_produtos_e_cliente(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds_caixa As New DataSet
        criar_tabela("venda", ds_caixa)
        criar_tabela("cliente", ds_caixa)
        criar_tabela("cupom", ds_caixa)
        Dim da As SqlDataAdapter
        Dim vcmd As New SqlCommand
        vcmd.Connection = cn
        ' Each row is one sale item joined with its header, product, size, color, model and brand.
        ' The header columns repeat on every row, so row 0 is enough to read them.
        vcmd.CommandText = "select venda_item.*,venda_cabec.codcliente,venda_cabec.cod_respositorisattroca,marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,modelo.cod_unidade,modelo.cod_categoria,modelo.ncm,produto.codbarras,produto.codEAN,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo where cod_venda=@pcod_venda"
        vcmd.Parameters.Add("pcod_venda", SqlDbType.Int)
        vcmd.Parameters("pcod_venda").Value = wn_codvenda

        Dim vcmd_cliente As New SqlCommand
        vcmd_cliente.Connection = cn
        vcmd_cliente.CommandText = "select * from clientes where codigo=@pcodigo"
        vcmd_cliente.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim vcmd_repositorio As New SqlCommand
        vcmd_repositorio.Connection = cn
        vcmd_repositorio.CommandText = "select * from repositoriosat where codigo=@pcodigo"
        vcmd_repositorio.Parameters.Add("pcodigo", SqlDbType.Int)


        ' Zero stands in when the header column is NULL. The lookup still runs and simply finds
        ' whatever row has codigo 0, usually none.
        Dim n_cod_cliente As Integer = 0
        Dim n_cod_repositorio_cupom As Integer = 0

        Try
            ' The connection is never opened here; Fill opens and closes it itself around each
            ' query.
            da = New SqlDataAdapter(vcmd)
            da.Fill(ds_caixa.Tables("venda"))
            ' A sale with no items makes Rows(0) throw. Control then jumps to the Catch, and the
            ' caller gets an empty DataSet.
            If Not IsDBNull(ds_caixa.Tables("venda").Rows(0)("codcliente")) Then
                n_cod_cliente = CInt(ds_caixa.Tables("venda").Rows(0)("codcliente"))
            End If
            vcmd_cliente.Parameters("pcodigo").Value = n_cod_cliente
            da = New SqlDataAdapter(vcmd_cliente)
            da.Fill(ds_caixa.Tables("cliente"))

            If Not IsDBNull(ds_caixa.Tables("venda").Rows(0)("cod_respositorisattroca")) Then
                n_cod_repositorio_cupom = CInt(ds_caixa.Tables("venda").Rows(0)("cod_respositorisattroca"))
            End If
            vcmd_repositorio.Parameters("pcodigo").Value = n_cod_repositorio_cupom
            da = New SqlDataAdapter(vcmd_repositorio)
            da.Fill(ds_caixa.Tables("cupom"))

        Catch ex As Exception
            ' Clearing drops even tables already filled, so partial results are never returned.
            ds_caixa.Tables.Clear()
        End Try
        Return ds_caixa
    End Function

    ''' <summary>
    ''' Moves sale wn_codvenda to register wn_chavecaixa and station wc_estacao and sets its date.
    ''' It also redates the venda_financeiro rows of type wn_tipo that originate from this sale.
    ''' </summary>
    Function transferir_caixa(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wn_chavecaixa As Integer, ByVal wc_estacao As String, ByVal wd_dtvenda As Date, ByVal wn_tipo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim venviar As New dsRetornoWeb.retornoDataTable
        ' The single result row starts as failure. codigo stays 0 on every path, and only vf and
        ' mensagem carry the outcome.
        venviar.Rows.Add()
        venviar.Rows(0)("codigo") = 0
        venviar.Rows(0)("mensagem") = ""
        venviar.Rows(0)("vf") = False
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update venda_cabec set cod_caixa=@pcod_caixa,estacao=@pestacao,dtvenda=@pdtvenda where codigo=@pcodigo"
        cmd.Parameters.Add("pcod_caixa", SqlDbType.Int)
        cmd.Parameters.Add("pestacao", SqlDbType.VarChar)
        ' SqlDbType.Date stores only the day, so any time part of wd_dtvenda is discarded.
        cmd.Parameters.Add("pdtvenda", SqlDbType.Date)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcod_caixa").Value = wn_chavecaixa
        cmd.Parameters("pestacao").Value = wc_estacao
        cmd.Parameters("pdtvenda").Value = wd_dtvenda
        cmd.Parameters("pcodigo").Value = wn_codvenda

        Dim cmd_financeiro As New SqlCommand
        cmd_financeiro.Connection = cn
        cmd_financeiro.CommandText = "update venda_financeiro set data=@pdata where cod_origem=@pcod_origem and cod_tipo=@pcod_tipo"
        cmd_financeiro.Parameters.Add("pdata", SqlDbType.Date)
        cmd_financeiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmd_financeiro.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_financeiro.Parameters("pdata").Value = wd_dtvenda
        cmd_financeiro.Parameters("pcod_origem").Value = wn_codvenda
        cmd_financeiro.Parameters("pcod_tipo").Value = wn_tipo

        Dim vtran As SqlTransaction
        Try
            ' Opening the connection and starting the transaction are guarded apart from the
            ' updates. A failure here has no transaction to roll back, so it only closes the
            ' connection and reports.
            abrir_cnSQL(cn)
            vtran = cn.BeginTransaction
            cmd.Transaction = vtran
            cmd_financeiro.Transaction = vtran
        Catch ex As Exception
            fechar_cn(cn)
            venviar.Rows(0)("codigo") = 0
            venviar.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            venviar.Rows(0)("vf") = False
            Return venviar
        End Try
        Try
            ' Both updates run in the same transaction and commit together, so the header and
            ' financial dates cannot diverge. If either throws, the Catch rolls back both.
            cmd.ExecuteNonQuery()
            cmd_financeiro.ExecuteNonQuery()
            vtran.Commit()
            fechar_cn(cn)
            venviar.Rows(0)("codigo") = 0
            venviar.Rows(0)("mensagem") = ""
            venviar.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' Rollback can itself fail, for example if the connection dropped. The inner Catch
                ' then falls back to a generic communication message.
                vtran.Rollback()
                fechar_cn(cn)
                venviar.Rows(0)("codigo") = 0
                ' mensagem_erro_comum turns the database error text into the message returned to
                ' the client.
                venviar.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                venviar.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                venviar.Rows(0)("codigo") = 0
                venviar.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                venviar.Rows(0)("vf") = False
            End Try

        End Try
        Return venviar
    End Function

#End Region
End Module
