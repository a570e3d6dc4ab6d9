' Saves credit settings and credit agreement discount ranges to SQL Server, and reports each
' outcome in a one-row return table with mensagem, vf and, for ranges, codigo. Both functions take
' the connection string from string_conexao for the given wn_registro and build their commands
' before opening anything. A first Try only opens the connection and begins a transaction, and
' returns a fixed connection message if that fails. A second Try runs the write, commits and
' closes. On failure it rolls back and stores the text from mensagem_erro_comum, or a fixed
' communication message if the rollback itself throws.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Copies the columns of the first row of tbParametros into cred_parametros in a single
    ''' transaction; any other rows in the table are ignored. tbParametros needs at least one row
    ''' and every column named below. Otherwise Rows(0) or Item throws before any Try is entered,
    ''' and the exception reaches the caller instead of being reported in the return table.
    ''' </summary>
    Public Function frmCredParametros_salvar(ByVal wn_registro As Integer, ByVal tbParametros As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result row starts in the failed state (empty mensagem, vf False), so only the
        ' success path has to set vf True.
        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("vf") = False
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The update has no where clause, so it sets these columns on every row of
        ' cred_parametros, which is treated as a single settings record.
        cm.CommandText = "update cred_parametros " &
            "set " &
            "fidade=@pfidade,vidade=@pvidade,frenda=@pfrenda,vrenda=@pvrenda,fatrasoaberto=@pfatrasoaberto," &
                "vatrasoaberto=@pvatrasoaberto,fmaioratraso=@pfmaioratraso,vmaioratraso=@pvmaioratraso," &
                "fmediaatraso=@pfmediaatraso,vmediaatraso=@pvmediaatraso,tipocalculo=@ptipocalculo," &
                "fvendeemacordo=@pfvendeemacordo,limite1c=@plimite1c,limite1s=@plimite1s,limite2c=@plimite2c," &
                "limite2s=@plimite2s,validadeconsulta=@pvalidadeconsulta,vlmulta=@pvlmulta,vldiasmulta=@pvldiasmulta," &
                "vliniciocontagem=@pvliniciocontagem," &
                "minvalor=@pminvalor,minparcela=@pminparcela," &
                "maxvalor=@pmaxvalor,maxparcela=@pmaxparcela," &
                "facordoparcelado=@pfacordoparcelado,vacordoparcelado=@pvacordoparcelado," &
                "modelocontrato=@pmodelocontrato,modeloautorizacao=@pmodeloautorizacao,modelocarne=@pmodelocarne," &
                "fimpcontrato=@pfimpcontrato,fimpautorizacao=@pfimpautorizacao,fimpcarne=@pfimpcarne," &
                "modelocontratoa=@pmodelocontratoa,modeloautorizacaoa=@pmodeloautorizacaoa,modelocarnea=@pmodelocarnea," &
                "modeloquitacaoa=@pmodeloquitacaoa," &
                "acordodeacordo=@pacordodeacordo," &
                "validacaocelativa=@pvalidacaocelativa," &
                "diasvalidadecel=@pdiasvalidadecel," &
                "alteravencecaixa=@palteravencecaixa," &
                "alteravencemargem=@palteravencemargem," &
                "alteravalorcaixa=@palteravalorcaixa," &
                "limitealteravencimento=@plimitealteravencimento," &
                "alteravalormargem=@palteravalormargem,imppagtolojaseparado=@pimppagtolojaseparado," &
                "tipoanalisecliente=@ptipoanalisecliente," &
                "usarpreanalise=@pusarpreanalise"

        ' Each parameter is declared with its SQL type before any value is set. The values below
        ' are assigned as plain objects from the row, so a DBNull in a column is sent as SQL NULL.
        cm.Parameters.Add("pfidade", SqlDbType.Bit)
        cm.Parameters.Add("pvidade", SqlDbType.Int)
        cm.Parameters.Add("pfrenda", SqlDbType.Bit)
        cm.Parameters.Add("pvrenda", SqlDbType.Decimal)
        cm.Parameters.Add("pfatrasoaberto", SqlDbType.Bit)
        cm.Parameters.Add("pvatrasoaberto", SqlDbType.Int)
        cm.Parameters.Add("pfmaioratraso", SqlDbType.Bit)
        cm.Parameters.Add("pvmaioratraso", SqlDbType.Int)
        cm.Parameters.Add("pfmediaatraso", SqlDbType.Bit)
        cm.Parameters.Add("pvmediaatraso", SqlDbType.Int)
        cm.Parameters.Add("ptipocalculo", SqlDbType.Int)
        cm.Parameters.Add("pfvendeemacordo", SqlDbType.Bit)
        cm.Parameters.Add("plimite1c", SqlDbType.Decimal)
        cm.Parameters.Add("plimite1s", SqlDbType.Decimal)
        cm.Parameters.Add("plimite2c", SqlDbType.Decimal)
        cm.Parameters.Add("plimite2s", SqlDbType.Decimal)
        cm.Parameters.Add("pvalidadeconsulta", SqlDbType.Int)
        cm.Parameters.Add("pvlmulta", SqlDbType.Decimal)
        cm.Parameters.Add("pvldiasmulta", SqlDbType.Int)
        cm.Parameters.Add("pvliniciocontagem", SqlDbType.Int)
        cm.Parameters.Add("pminvalor", SqlDbType.Decimal)
        cm.Parameters.Add("pminparcela", SqlDbType.Decimal)
        cm.Parameters.Add("pmaxvalor", SqlDbType.Decimal)
        cm.Parameters.Add("pmaxparcela", SqlDbType.Decimal)
        cm.Parameters.Add("pfacordoparcelado", SqlDbType.Bit)
        cm.Parameters.Add("pvacordoparcelado", SqlDbType.Int)
        cm.Parameters.Add("pmodelocontrato", SqlDbType.Int)
        cm.Parameters.Add("pmodeloautorizacao", SqlDbType.Int)
        cm.Parameters.Add("pmodelocarne", SqlDbType.Int)
        cm.Parameters.Add("pfimpcontrato", SqlDbType.Bit)
        cm.Parameters.Add("pfimpautorizacao", SqlDbType.Bit)
        cm.Parameters.Add("pfimpcarne", SqlDbType.Bit)
        cm.Parameters.Add("pmodelocontratoa", SqlDbType.Int)
        cm.Parameters.Add("pmodeloautorizacaoa", SqlDbType.Int)
        cm.Parameters.Add("pmodelocarnea", SqlDbType.Int)
        cm.Parameters.Add("pmodeloquitacaoa", SqlDbType.Int)
        cm.Parameters.Add("pacordodeacordo", SqlDbType.Bit)
        cm.Parameters.Add("pvalidacaocelativa", SqlDbType.Bit)
        cm.Parameters.Add("pdiasvalidadecel", SqlDbType.Int)
        cm.Parameters.Add("palteravencecaixa", SqlDbType.Bit)
        cm.Parameters.Add("palteravencemargem", SqlDbType.Int)
        cm.Parameters.Add("palteravalorcaixa", SqlDbType.Bit)
        cm.Parameters.Add("palteravalormargem", SqlDbType.Decimal)
        cm.Parameters.Add("plimitealteravencimento", SqlDbType.Int)
        cm.Parameters.Add("pimppagtolojaseparado", SqlDbType.Bit)
        cm.Parameters.Add("ptipoanalisecliente", SqlDbType.Int)
        cm.Parameters.Add("pusarpreanalise", SqlDbType.Bit)
        ' Each value is read by column name from the first row. A column name that does not exist
        ' in tbParametros throws here, outside the error handling.
        With tbParametros.Rows(0)
            cm.Parameters("pfidade").Value = .Item("fidade")
            cm.Parameters("pvidade").Value = .Item("vidade")
            cm.Parameters("pfrenda").Value = .Item("frenda")
            cm.Parameters("pvrenda").Value = .Item("vrenda")
            cm.Parameters("pfatrasoaberto").Value = .Item("fatrasoaberto")
            cm.Parameters("pvatrasoaberto").Value = .Item("vatrasoaberto")
            cm.Parameters("pfmaioratraso").Value = .Item("fmaioratraso")
            cm.Parameters("pvmaioratraso").Value = .Item("vmaioratraso")
            cm.Parameters("pfmediaatraso").Value = .Item("fmediaatraso")
            cm.Parameters("pvmediaatraso").Value = .Item("vmediaatraso")
            cm.Parameters("ptipocalculo").Value = .Item("tipocalculo")
            cm.Parameters("pfvendeemacordo").Value = .Item("fvendeemacordo")
            cm.Parameters("plimite1c").Value = .Item("limite1c")
            cm.Parameters("plimite1s").Value = .Item("limite1s")
            cm.Parameters("plimite2c").Value = .Item("limite2c")
            cm.Parameters("plimite2s").Value = .Item("limite2s")
            cm.Parameters("pvalidadeconsulta").Value = .Item("validadeconsulta")
            cm.Parameters("pvlmulta").Value = .Item("vlmulta")
            cm.Parameters("pvldiasmulta").Value = .Item("vldiasmulta")
            cm.Parameters("pvliniciocontagem").Value = .Item("vliniciocontagem")
            cm.Parameters("pminvalor").Value = .Item("minvalor")
            cm.Parameters("pminparcela").Value = .Item("minparcela")
            cm.Parameters("pmaxvalor").Value = .Item("maxvalor")
            cm.Parameters("pmaxparcela").Value = .Item("maxparcela")
            cm.Parameters("pfacordoparcelado").Value = .Item("facordoparcelado")
            cm.Parameters("pvacordoparcelado").Value = .Item("vacordoparcelado")
            cm.Parameters("pmodelocontrato").Value = .Item("modelocontrato")
            cm.Parameters("pmodeloautorizacao").Value = .Item("modeloautorizacao")
            cm.Parameters("pmodelocarne").Value = .Item("modelocarne")
            cm.Parameters("pfimpcontrato").Value = .Item("fimpcontrato")
            cm.Parameters("pfimpautorizacao").Value = .Item("fimpautorizacao")
            cm.Parameters("pfimpcarne").Value = .Item("fimpcarne")
            cm.Parameters("pmodelocontratoa").Value = .Item("modelocontratoa")
            cm.Parameters("pmodeloautorizacaoa").Value = .Item("modeloautorizacaoa")
            cm.Parameters("pmodelocarnea").Value = .Item("modelocarnea")
            cm.Parameters("pmodeloquitacaoa").Value = .Item("modeloquitacaoa")
            cm.Parameters("pacordodeacordo").Value = .Item("acordodeacordo")
            cm.Parameters("pvalidacaocelativa").Value = .Item("validacaocelativa")
            cm.Parameters("pdiasvalidadecel").Value = .Item("diasvalidadecel")
            cm.Parameters("palteravencecaixa").Value = .Item("alteravencecaixa")
            cm.Parameters("palteravencemargem").Value = .Item("alteravencemargem")
            cm.Parameters("palteravalorcaixa").Value = .Item("alteravalorcaixa")
            cm.Parameters("palteravalormargem").Value = .Item("alteravalormargem")
            cm.Parameters("plimitealteravencimento").Value = .Item("limitealteravencimento")
            cm.Parameters("pimppagtolojaseparado").Value = .Item("imppagtolojaseparado")
            cm.Parameters("ptipoanalisecliente").Value = .Item("tipoanalisecliente")
            cm.Parameters("pusarpreanalise").Value = .Item("usarpreanalise")
        End With
        ' Declared outside both Try blocks so the second block can commit or roll back the
        ' transaction begun in the first one.
        Dim lg_transacao As SqlClient.SqlTransaction
        ' Only opening the connection and starting the transaction are covered here, so a failure
        ' at this stage returns the connection message without trying a rollback.
        Try
            abrir_cnSQL(cn)
            lg_transacao = cn.BeginTransaction
            cm.Transaction = lg_transacao
        Catch ex As Exception
            ' fechar_cn is called even when the failure came from abrir_cnSQL itself, so the
            ' connection is closed on every early return.
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("vf") = False
            Return dtRetorno
        End Try
        Try
            ' The affected row count is ignored. If cred_parametros has no rows, nothing is
            ' written but vf is still set to True.
            cm.ExecuteNonQuery()
            lg_transacao.Commit()
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback is wrapped in its own Try because it can throw when the connection has
            ' already dropped. In that case the generic communication message replaces the
            ' formatted error.
            Try
                lg_transacao.Rollback()
                fechar_cn(cn)
                ' The message shown to the caller is built by mensagem_erro_comum from the
                ' original exception text, not from any rollback error.
                dtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return dtRetorno
    End Function

    ''' <summary>
    ''' Inserts or updates one range row with inicio, final and desconto. wn_tipo 1 selects
    ''' cred_faixaacordoparcelado and any other value selects cred_faixaacordoavista. wn_codigo 0
    ''' means insert; any other value updates the row with that codigo. For example, wn_tipo 2,
    ''' wn_codigo 0, range 1 to 30, desconto 5 inserts into cred_faixaacordoavista and returns the
    ''' new codigo. wn_codigo 7 updates row 7 and returns 7.
    ''' </summary>
    Public Function frmCredFaixaAcordoManutencao_IU(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_codigo As Integer,
                                                  ByVal wn_incio As Integer, ByVal wn_final As Integer, ByVal wn_desconto As Single) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' Besides mensagem and vf, the result row carries codigo, which starts at 0 and stays 0
        ' unless the write commits.
        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("vf") = False
        dtRetorno.Rows(0)("codigo") = 0
        ' Both commands are prepared up front with the same values, but only one of them runs,
        ' depending on wn_codigo.
        Dim cmInsert As New SqlCommand
        cmInsert.Connection = cn
        If wn_tipo = 1 Then
            cmInsert.CommandText = "insert into cred_faixaacordoparcelado (inicio,final,desconto) output inserted.codigo values (@pinicio,@pfinal,@pdesconto)"
        Else
            cmInsert.CommandText = "insert into cred_faixaacordoavista (inicio,final,desconto) output inserted.codigo values (@pinicio,@pfinal,@pdesconto)"
        End If
        cmInsert.Parameters.Add("pinicio", SqlDbType.Int)
        cmInsert.Parameters.Add("pfinal", SqlDbType.Int)
        cmInsert.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmInsert.Parameters("pinicio").Value = wn_incio
        cmInsert.Parameters("pfinal").Value = wn_final
        cmInsert.Parameters("pdesconto").Value = wn_desconto

        ' The update targets the same table as the insert, chosen by the same wn_tipo test, and
        ' matches rows by codigo.
        Dim cmUpdate As New SqlCommand
        cmUpdate.Connection = cn
        If wn_tipo = 1 Then
            cmUpdate.CommandText = "update cred_faixaacordoparcelado set inicio=@pinicio,final=@pfinal,desconto=@pdesconto where codigo=@pcodigo"
        Else
            cmUpdate.CommandText = "update cred_faixaacordoavista set inicio=@pinicio,final=@pfinal,desconto=@pdesconto where codigo=@pcodigo"
        End If
        cmUpdate.Parameters.Add("pinicio", SqlDbType.Int)
        cmUpdate.Parameters.Add("pfinal", SqlDbType.Int)
        cmUpdate.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUpdate.Parameters("pinicio").Value = wn_incio
        cmUpdate.Parameters("pfinal").Value = wn_final
        cmUpdate.Parameters("pdesconto").Value = wn_desconto
        cmUpdate.Parameters("pcodigo").Value = wn_codigo

        Dim lg_transacao As SqlClient.SqlTransaction
        Dim ln_codigo As Integer
        ' Both commands join the same transaction, so whichever one runs is committed or rolled
        ' back as one unit.
        Try
            abrir_cnSQL(cn)
            lg_transacao = cn.BeginTransaction
            cmInsert.Transaction = lg_transacao
            cmUpdate.Transaction = lg_transacao
        Catch ex As Exception
            ' A failure while opening returns codigo 0 with the connection message, and neither
            ' command is executed.
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("vf") = False
            dtRetorno.Rows(0)("codigo") = 0
            Return dtRetorno
        End Try
        Try
            ' ExecuteScalar returns an Object holding the value from the output clause, which is
            ' converted implicitly to Integer when assigned to ln_codigo.
            If wn_codigo = 0 Then
                ' The new record's code is returned by the insert itself through its output
                ' clause.
                ln_codigo = cmInsert.ExecuteScalar
            Else
                ' The affected row count is not checked. A wn_codigo that matches no row still
                ' commits and reports success with that same codigo.
                cmUpdate.ExecuteNonQuery()
                ln_codigo = wn_codigo
            End If
            ' The commit runs before the result row is filled, so a failed commit falls into the
            ' Catch and codigo stays 0.
            lg_transacao.Commit()
            fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("vf") = True
            ' Success returns the codigo of the row that was written: the generated one for an
            ' insert, or the caller's own codigo for an update.
            dtRetorno.Rows(0)("codigo") = ln_codigo
        Catch ex As Exception
            Try
                ' After a failed insert or update, the rollback undoes the write so no partial
                ' range row is left.
                lg_transacao.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtRetorno.Rows(0)("vf") = False
                ' codigo is reset to 0 on every failure path, so a caller can treat a non-zero
                ' codigo as proof of a committed write.
                dtRetorno.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                fechar_cn(cn)
                ' This fixed message is used only when the rollback or the close inside the
                ' handler throws as well.
                dtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0)("vf") = False
                dtRetorno.Rows(0)("codigo") = 0
            End Try
        End Try
        Return dtRetorno
    End Function

End Module
