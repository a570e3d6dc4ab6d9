' Five of these functions write payment-form and sales-goal settings to SQL Server, and
' frmDesconto_valida_codigo only reads a store name and a product description. Each function opens
' its own connection from string_conexao(wn_registro) and runs all its statements inside one
' SqlTransaction. Four of the write functions replace data: they delete the existing rows for a
' key and then insert one row per row of the DataTable passed in, so that table becomes the
' complete new set. Each function returns a one-row DataTable whose vf column becomes True only
' after Commit succeeds; otherwise a Portuguese message goes in mensagem, or in fantasia for the
' read function. A failure while connecting returns before any command runs, and a failure during
' the commands rolls the transaction back.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Looks up the store's fantasia and builds a product description and sale price from the
    ''' brand, model and colour tables. It returns its own "retorno" table with columns vf,
    ''' fantasia, produto and vloriginal instead of dsRetornoWeb.retornoDataTable, and fantasia also
    ''' carries the error message whenever vf is False.
    ''' </summary>
    Public Function frmDesconto_valida_codigo(wn_registro As Integer, wn_codloja As Integer, wn_codproduto As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim msreader As SqlDataReader
        Dim subrreader As SqlDataReader
        Dim dt As New DataTable("retorno")
        dt.Columns.Add("vf", GetType(Boolean))
        dt.Columns.Add("fantasia", GetType(String))
        dt.Columns.Add("produto", GetType(String))
        dt.Columns.Add("vloriginal", GetType(Single))
        ' The single row starts with failure values, so any path that returns before the final
        ' assignments reports vf False.
        dt.Rows.Add()
        dt.Rows(0).Item("vf") = False
        dt.Rows(0).Item("fantasia") = "Não foi possível completar a operação."
        dt.Rows(0).Item("produto") = ""
        dt.Rows(0).Item("vloriginal") = 0

        Dim mscmd As New SqlCommand
        mscmd.Connection = cn
        mscmd.CommandText = "select fantasia from loja where codigo=@pcodigo"
        mscmd.Parameters.Add("pcodigo", SqlDbType.Int)
        mscmd.Parameters("pcodigo").Value = wn_codloja

        Dim subcmd As New SqlCommand
        subcmd.Connection = cn
        subcmd.CommandText = "select marca.descricao,modelo.descricao,modelo_cor.cor_aux,modelo_cor.precovenda from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo where produto.codigo=@pcodigo"
        subcmd.Parameters.Add("pcodigo", SqlDbType.Int)
        subcmd.Parameters("pcodigo").Value = wn_codproduto

        Dim tr As SqlTransaction
        Dim ms_fantasia As String = ""
        Dim sub_produto As String = ""
        Dim n_valor As Single = 0
        ' Opening the connection and starting the transaction sit in their own Try, so a
        ' connection failure returns early and never reaches a Rollback on a transaction that was
        ' never started.
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            mscmd.Transaction = tr
            subcmd.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dt.Rows(0).Item("vf") = False
            dt.Rows(0).Item("fantasia") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("produto") = ""
            dt.Rows(0).Item("vloriginal") = 0
            Return dt
        End Try

        Try
            ' Both readers share one connection, so the first reader is closed before the second
            ' command runs. Unless the connection string enables multiple active result sets,
            ' executing a command while a reader is still open throws.
            msreader = mscmd.ExecuteReader
            ' If no store matches, ms_fantasia stays empty and vf still becomes True. Likewise, a
            ' missing product leaves produto empty and vloriginal at 0 without any error.
            If msreader.Read Then
                ms_fantasia = msreader.GetString(0)
            End If
            msreader.Close()

            subrreader = subcmd.ExecuteReader
            If subrreader.Read Then
                ' With brand "A", model "B" and cor_aux "C", produto becomes "A B C". GetString
                ' throws on a NULL column, and that exception lands in the Catch below, which
                ' returns vf False.
                sub_produto = subrreader.GetString(0) & " " & subrreader.GetString(1) & " " & subrreader.GetString(2)
                ' precovenda is read as Decimal and narrowed to Single to fit the vloriginal
                ' column.
                n_valor = subrreader.GetDecimal(3)
            End If
            subrreader.Close()
            tr.Commit()

            Rotinas.fechar_cn(cn)

            dt.Rows(0).Item("vf") = True
            dt.Rows(0).Item("fantasia") = ms_fantasia
            dt.Rows(0).Item("produto") = sub_produto
            dt.Rows(0).Item("vloriginal") = n_valor
        Catch ex As Exception
            ' Rollback can itself throw, for example when the connection has already dropped. The
            ' inner Catch still closes the connection and returns the same failure row.
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("fantasia") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("produto") = ""
                dt.Rows(0).Item("vloriginal") = 0
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("fantasia") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("produto") = ""
                dt.Rows(0).Item("vloriginal") = 0
            End Try
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Replaces every seller goal of one store for the month wn_mes and year wn_ano with the rows
    ''' of tbMetas. Each row must have cod_vendedor and meta_vendedor columns.
    ''' </summary>
    Public Function frmMetasVendedores_Salvar(wn_registro As Integer, wn_loja As Integer, wn_mes As Integer, wn_ano As Integer, tbMetas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd_m As New SqlCommand
        cmd_m.Connection = cn
        cmd_m.CommandText = "insert into metas_loja_vendedor (cod_loja,cod_vendedor,mes,ano,meta_vendedor) values (@pcod_loja,@pcod_vendedor,@pmes,@pano,@pmeta_vendedor)"
        cmd_m.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_m.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cmd_m.Parameters.Add("pmes", SqlDbType.Int)
        cmd_m.Parameters.Add("pano", SqlDbType.Int)
        cmd_m.Parameters.Add("pmeta_vendedor", SqlDbType.Decimal)
        ' Store, month and year are fixed for the whole call, so the loop only changes the seller
        ' and goal parameters.
        cmd_m.Parameters("pcod_loja").Value = wn_loja
        cmd_m.Parameters("pmes").Value = wn_mes
        cmd_m.Parameters("pano").Value = wn_ano

        Dim cmd_apagar As New SqlCommand
        cmd_apagar.Connection = cn
        cmd_apagar.CommandText = "delete from metas_loja_vendedor where cod_loja=@pcod_loja and mes=@pmes and ano=@pano"
        cmd_apagar.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_apagar.Parameters.Add("pmes", SqlDbType.Int)
        cmd_apagar.Parameters.Add("pano", SqlDbType.Int)
        cmd_apagar.Parameters("pcod_loja").Value = wn_loja
        cmd_apagar.Parameters("pmes").Value = wn_mes
        cmd_apagar.Parameters("pano").Value = wn_ano

        Dim i As Integer

        Dim tr As SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_m.Transaction = tr
            cmd_apagar.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        ' The delete and the inserts share one transaction. If any insert fails, the rollback also
        ' undoes the delete, so the store keeps its previous goals for that month.
        Try
            'apagar o restante
            cmd_apagar.ExecuteNonQuery()
            'inserir os intens
            For i = 0 To tbMetas.Rows.Count - 1
                With tbMetas.Rows(i)
                    ' A zero goal is never stored; it simply leaves that seller without a row. For
                    ' example, rows with goals 1500, 0 and 2000 produce two inserts. An empty
                    ' tbMetas just clears the month.
                    If .Item("meta_vendedor") <> 0 Then
                        cmd_m.Parameters("pcod_vendedor").Value = .Item("cod_vendedor")
                        cmd_m.Parameters("pmeta_vendedor").Value = .Item("meta_vendedor")
                        cmd_m.ExecuteNonQuery()
                    End If
                End With
            Next
            tr.Commit()
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                ' Errors from the commands pass their text through mensagem_erro_comum, while a
                ' failed rollback falls back to the fixed message below.
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Saves the installment setup of one payment form. It updates controleativo and periodicidade
    ''' on the venda_pagto row, then replaces all of its venda_pagtoparcelas rows with the rows of
    ''' tbParcelas, which needs qtdparcelas and taxa columns and may have an antecipar column.
    ''' </summary>
    Public Function frmVendaPagtoParcelas_Grava(wn_registro As Integer, wn_codvendapagto As Integer, wl_controleativo As Boolean, wn_periodicidade As Integer, tbParcelas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmdi As New SqlCommand
        cmdi.Connection = cn
        cmdi.CommandText = "insert into venda_pagtoparcelas (cod_vendapagto,qtdparcelas,taxa,antecipar) values (@pcod_vendapagto,@pqtdparcelas,@ptaxa,@pantecipar)"
        cmdi.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmdi.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmdi.Parameters.Add("ptaxa", SqlDbType.Decimal)
        cmdi.Parameters.Add("pantecipar", SqlDbType.Bit)
        ' The payment form code is set once, so every inserted installment row belongs to the same
        ' wn_codvendapagto.
        cmdi.Parameters("pcod_vendapagto").Value = wn_codvendapagto

        'Apagar itens
        Dim cmda_int As New SqlCommand
        cmda_int.Connection = cn
        cmda_int.CommandText = "delete from venda_pagtoparcelas where cod_vendapagto=@pcod_vendapagto"
        cmda_int.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmda_int.Parameters("pcod_vendapagto").Value = wn_codvendapagto

        'Cadastro
        Dim cmdc As New SqlCommand
        cmdc.Connection = cn
        cmdc.CommandText = "update venda_pagto set controleativo=@pcontroleativo,periodicidade=@pperiodicidade where codigo=@pcodigo"
        cmdc.Parameters.Add("pcontroleativo", SqlDbType.Bit)
        cmdc.Parameters.Add("pperiodicidade", SqlDbType.Int)
        cmdc.Parameters.Add("pcodigo", SqlDbType.Decimal)
        cmdc.Parameters("pcontroleativo").Value = wl_controleativo
        cmdc.Parameters("pperiodicidade").Value = wn_periodicidade
        cmdc.Parameters("pcodigo").Value = wn_codvendapagto

        Dim i As Integer
        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdi.Transaction = tr
            cmda_int.Transaction = tr
            cmdc.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        ' The order inside the transaction is delete, then header update, then inserts. An update
        ' that matches no venda_pagto row affects zero rows without raising an error, so the
        ' installments are still written and committed.
        Try
            cmda_int.ExecuteNonQuery()
            cmdc.ExecuteNonQuery()

            'inserir os intens
            For i = 0 To tbParcelas.Rows.Count - 1
                With tbParcelas.Rows(i)
                    cmdi.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
                    cmdi.Parameters("ptaxa").Value = .Item("taxa")
                    ' When the caller's table has no antecipar column, every row is stored with
                    ' antecipar False. For example, a two-column table with three rows inserts
                    ' three rows that all have antecipar 0.
                    If tbParcelas.Columns.Contains("antecipar") Then
                        cmdi.Parameters("pantecipar").Value = .Item("antecipar")
                    Else
                        cmdi.Parameters("pantecipar").Value = False
                    End If
                    cmdi.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Replaces the store/account links of one payment form in cp_contacorrenteconcilia. The delete
    ''' is keyed only on cod_vendapagto, so links for every store are removed and only the
    ''' cod_loja/cod_conta pairs in tbConta remain. An empty tbConta leaves the payment form with no
    ''' links.
    ''' </summary>
    Public Function frmVendaPagtoConciliaConta_Grava(wn_registro As Integer, wn_codvendapagto As Integer, tbConta As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmdi As New SqlCommand
        cmdi.Connection = cn
        cmdi.CommandText = "insert into cp_contacorrenteconcilia (cod_loja,cod_conta,cod_vendapagto) values (@pcod_loja,@pcod_conta,@pcod_vendapagto)"
        cmdi.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdi.Parameters.Add("pcod_conta", SqlDbType.Int)
        cmdi.Parameters.Add("pcod_vendapagto", SqlDbType.Int)

        'Apagar itens
        Dim cmda_int As New SqlCommand
        cmda_int.Connection = cn
        cmda_int.CommandText = "delete from cp_contacorrenteconcilia where cod_vendapagto=@pcod_vendapagto"
        cmda_int.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmda_int.Parameters("pcod_vendapagto").Value = wn_codvendapagto

        Dim i As Integer
        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdi.Transaction = tr
            cmda_int.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            cmda_int.ExecuteNonQuery()

            'inserir os intens
            For i = 0 To tbConta.Rows.Count - 1
                With tbConta.Rows(i)
                    cmdi.Parameters("pcod_loja").Value = .Item("cod_loja")
                    cmdi.Parameters("pcod_conta").Value = .Item("cod_conta")
                    ' The payment form parameter gets the same value on every pass, so all
                    ' inserted links point at wn_codvendapagto.
                    cmdi.Parameters("pcod_vendapagto").Value = wn_codvendapagto
                    cmdi.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' The per-store variant of frmVendaPagtoParcelas_Grava. Installments go to
    ''' venda_pagtoparcelasloja, and the delete is keyed on both wn_codloja and wn_codvendapagto, so
    ''' other stores' installments for the same payment form are untouched. Unlike the general
    ''' version, it does not update the venda_pagto header.
    ''' </summary>
    Public Function frmVendaPagtoParcelas_GravaLoja(wn_registro As Integer, wn_codvendapagto As Integer, wn_codloja As Integer, tbParcelas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmdi As New SqlCommand
        cmdi.Connection = cn
        cmdi.CommandText = "insert into venda_pagtoparcelasloja (cod_loja,cod_vendapagto,qtdparcelas,taxa,antecipar) values (@pcod_loja,@pcod_vendapagto,@pqtdparcelas,@ptaxa,@pantecipar)"
        cmdi.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdi.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmdi.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmdi.Parameters.Add("ptaxa", SqlDbType.Decimal)
        cmdi.Parameters.Add("pantecipar", SqlDbType.Bit)
        ' Store and payment form are bound once, before the loop. Only qtdparcelas, taxa and
        ' antecipar vary per row.
        cmdi.Parameters("pcod_loja").Value = wn_codloja
        cmdi.Parameters("pcod_vendapagto").Value = wn_codvendapagto

        'Apagar itens
        Dim cmda_int As New SqlCommand
        cmda_int.Connection = cn
        cmda_int.CommandText = "delete from venda_pagtoparcelasloja where cod_loja=@pcod_loja and cod_vendapagto=@pcod_vendapagto"
        cmda_int.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmda_int.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmda_int.Parameters("pcod_loja").Value = wn_codloja
        cmda_int.Parameters("pcod_vendapagto").Value = wn_codvendapagto

        Dim i As Integer
        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdi.Transaction = tr
            cmda_int.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            cmda_int.ExecuteNonQuery()

            'inserir os intens
            For i = 0 To tbParcelas.Rows.Count - 1
                With tbParcelas.Rows(i)
                    cmdi.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
                    cmdi.Parameters("ptaxa").Value = .Item("taxa")
                    ' Same fallback as the general version: without an antecipar column, each row
                    ' is saved with antecipar False.
                    If tbParcelas.Columns.Contains("antecipar") Then
                        cmdi.Parameters("pantecipar").Value = .Item("antecipar")
                    Else
                        cmdi.Parameters("pantecipar").Value = False
                    End If
                    cmdi.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Creates a new payment form. For each store listed in tbLojas (read through its codigo
    ''' column), it then records an 'I' entry in venda_pagto_atualiza and increments that store's
    ''' comunica counter, all inside one transaction.
    ''' </summary>
    Public Function frmVendaPagtoManutencao_GravaINovo(wn_registro As Integer, wc_descricao As String, wc_descricaocupom As String, wn_codgrupo As Integer, tbLojas As DataTable, wc_pagacomissao As String, wc_IDpagto As String,
                                                        wn_descontoforma As Single, wl_descontoacumulado As Boolean, wc_codtef As String, wl_solicitaNSU As Boolean, wn_codadm As Integer, wn_codsistematef As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd_n As New SqlCommand
        cmd_n.Connection = cn
        ' The batch returns scope_identity(), the identity value generated by this insert's own
        ' scope, so identities created by triggers on other tables are not picked up. The cast to
        ' int matches ncod.
        cmd_n.CommandText = "insert into venda_pagto (descricao,descricao_cupom,cod_grupo,pagacomissao,IDpagto,descontoforma,descontoacumulado,cod_tef,solicitaNSU,cod_adm,cod_sistematef) values (@pdescricao,@pdescricao_cupom,@pcod_grupo,@ppagacomissao,@pIDpagto,@pdescontoforma,@pdescontoacumulado,@pcod_tef,@psolicitaNSU,@pcod_adm,@pcod_sistematef); select cast(scope_identity() as int)"
        cmd_n.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_n.Parameters.Add("pdescricao_cupom", SqlDbType.VarChar)
        cmd_n.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmd_n.Parameters.Add("ppagacomissao", SqlDbType.VarChar)
        cmd_n.Parameters.Add("pIDpagto", SqlDbType.VarChar)
        cmd_n.Parameters.Add("pdescontoforma", SqlDbType.Decimal)
        cmd_n.Parameters.Add("pdescontoacumulado", SqlDbType.Bit)
        cmd_n.Parameters.Add("pcod_tef", SqlDbType.VarChar)
        cmd_n.Parameters.Add("psolicitaNSU", SqlDbType.Bit)
        cmd_n.Parameters.Add("pcod_adm", SqlDbType.Int)
        cmd_n.Parameters.Add("pcod_sistematef", SqlDbType.Int)
        cmd_n.Parameters("pdescricao").Value = wc_descricao
        cmd_n.Parameters("pdescricao_cupom").Value = wc_descricaocupom
        cmd_n.Parameters("pcod_grupo").Value = wn_codgrupo
        cmd_n.Parameters("ppagacomissao").Value = wc_pagacomissao
        cmd_n.Parameters("pIDpagto").Value = wc_IDpagto
        cmd_n.Parameters("pdescontoforma").Value = wn_descontoforma
        cmd_n.Parameters("pdescontoacumulado").Value = wl_descontoacumulado
        cmd_n.Parameters("pcod_tef").Value = wc_codtef
        cmd_n.Parameters("psolicitaNSU").Value = wl_solicitaNSU
        cmd_n.Parameters("pcod_adm").Value = wn_codadm
        cmd_n.Parameters("pcod_sistematef").Value = wn_codsistematef


        Dim cmd_esta As New SqlCommand
        cmd_esta.Connection = cn
        ' operacao is fixed to 'I' in the SQL text, so only the store and the new payment form
        ' code are bound per row.
        cmd_esta.CommandText = "insert into venda_pagto_atualiza (loja,cod_venda_pagto,operacao) values (@ploja,@pcod_venda_pagto,'I')"
        cmd_esta.Parameters.Add("ploja", SqlDbType.Int)
        cmd_esta.Parameters.Add("pcod_venda_pagto", SqlDbType.Int)

        Dim cmd_loja As New SqlCommand
        cmd_loja.Connection = cn
        ' comunica is incremented relative to its stored value rather than overwritten. A store
        ' listed twice in tbLojas gets two queue rows and a counter raised by 2.
        cmd_loja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmd_loja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim i As Integer

        Dim ncod As Integer
        Dim tr As SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_n.Transaction = tr
            cmd_esta.Transaction = tr
            cmd_loja.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            ' The insert returns the new codigo. Every store row below is tied to that value.
            ncod = cmd_n.ExecuteScalar

            'inserção das lojas e status
            For i = 0 To tbLojas.Rows.Count - 1
                With tbLojas.Rows(i)
                    cmd_esta.Parameters("ploja").Value = .Item("codigo")
                    cmd_esta.Parameters("pcod_venda_pagto").Value = ncod
                    cmd_esta.ExecuteNonQuery()
                    cmd_loja.Parameters("pcodigo").Value = .Item("codigo")
                    cmd_loja.ExecuteNonQuery()
                End With
            Next

            ' One commit covers the header, the queue rows and the counters. A failure at any
            ' store rolls back the new payment form as well, so it never exists without its store
            ' entries.
            tr.Commit()
            Rotinas.fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        ' The returned table carries only vf and mensagem. The new code in ncod is not sent back
        ' to the caller.
        Return dt
    End Function

End Module
