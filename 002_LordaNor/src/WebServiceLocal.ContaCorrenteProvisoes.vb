' Three database routines for a current account and its provisions, each opening its own
' SqlConnection built from string_conexao(wn_registro). The statement routine runs three
' parameterised queries over cp_extrato for one account and date range and merges them, day by
' day, into a single table of credit and debit totals. The transfer routine writes a debit row to
' one account and a credit row to another, each carrying a running balance, inside one
' transaction. The duplication routine copies a cp_provisaocab header and its cp_provisaodet rows
' into new rows, either moving every due date one year ahead or assigning the copy to another cost
' centre. The two writing routines report their outcome in a one-row dsRetornoWeb.retornoDataTable
' through mensagem and vf, plus codigo for duplication.
Imports System.ServiceModel
Imports RestSharp
Imports Newtonsoft.Json
Partial Module WebServiceLocal
    ''' <summary>
    ''' Produces one output row per grouped movement, ordered by date. Within each date, rows
    ''' without a title come before rows with a title. The connection is never opened explicitly:
    ''' SqlDataAdapter.Fill opens a closed connection and closes it again after each query.
    ''' </summary>
    Function dsPagar_extrato_cc_subgrupo(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("valorcredito", GetType(Double))
        dt_retorno.Columns.Add("valordebito", GetType(Double))
        ' saldo is part of the schema, but this routine always fills it with 0 and computes no
        ' balance.
        dt_retorno.Columns.Add("saldo", GetType(Double))
        dt_retorno.Columns.Add("descricao", GetType(String))
        dt_retorno.Columns.Add("data", GetType(Date))
        dt_retorno.Columns.Add("tipodc", GetType(String))
        Dim dt_auxtitulo As New DataTable("auxtitulo")
        Dim dt_aux As New DataTable("aux")
        Dim dt_datas As New DataTable("datas")
        Dim da As SqlClient.SqlDataAdapter

        'título
        Dim cmdex As New SqlClient.SqlCommand
        cmdex.Connection = cn
        ' The inner joins keep only movements that reach a subgroup through their title and nota.
        ' Movements whose cod_titulo is null fall out here and are picked up by the second query.
        ' Grouping by date, tipodc and subgroup description sums all of one subgroup's credits on
        ' a day into one row, and its debits into another.
        cmdex.CommandText = "select sum(valorc) as valorcredito, sum(valord) as valordebito, cp_subgrupo.descricao, cp_extrato.data, cp_extrato.tipodc from " & _
            " cp_extrato " & _
            " inner join cp_titulo on cp_extrato.cod_titulo=cp_titulo.codigo " & _
            " inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo " & _
            " inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo " & _
            " where cp_extrato.cod_cc=@pcod_cc and cp_extrato.data>=@pdtinicio and cp_extrato.data<=@pdtfinal" & _
            " group by cp_extrato.data,cp_extrato.tipodc,cp_subgrupo.descricao " & _
            " order by cp_extrato.data"
        cmdex.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmdex.Parameters.Add("pdtfinal", SqlDbType.Date)
        cmdex.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdex.Parameters("pdtinicio").Value = wd_dtinicio
        cmdex.Parameters("pdtfinal").Value = wd_dtfinal
        cmdex.Parameters("pcod_cc").Value = wn_codcc


        'cp_extrato sem titulo
        Dim cmdexsemcp As New SqlClient.SqlCommand
        cmdexsemcp.Connection = cn
        ' Covers movements that have no title. They are grouped by their own descricao, so two
        ' untitled debits with the same text on the same day add up into one row.
        cmdexsemcp.CommandText = "select sum(valorc) as valorcredito, sum(valord) as valordebito, cp_extrato.descricao, cp_extrato.data, cp_extrato.tipodc from " & _
            " cp_extrato " & _
            " where cp_extrato.cod_titulo is null and cp_extrato.cod_cc=@pcod_cc and cp_extrato.data>=@pdtinicio and cp_extrato.data<=@pdtfinal" & _
            " group by cp_extrato.tipodc,cp_extrato.data,cp_extrato.descricao" & _
            " order by cp_extrato.data"
        cmdexsemcp.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmdexsemcp.Parameters.Add("pdtfinal", SqlDbType.Date)
        cmdexsemcp.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdexsemcp.Parameters("pdtinicio").Value = wd_dtinicio
        cmdexsemcp.Parameters("pdtfinal").Value = wd_dtfinal
        cmdexsemcp.Parameters("pcod_cc").Value = wn_codcc

        'datas
        Dim cmddatas As New SqlClient.SqlCommand
        cmddatas.Connection = cn
        ' Lists each distinct movement date in the range once. These dates drive the merge loop
        ' below and fix the order of the output.
        cmddatas.CommandText = "select cp_extrato.data from cp_extrato where cp_extrato.cod_cc=@pcod_cc and cp_extrato.data>=@pdtinicio and cp_extrato.data<=@pdtfinal" & _
            " group by cp_extrato.data" & _
            " order by cp_extrato.data"
        cmddatas.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmddatas.Parameters.Add("pdtfinal", SqlDbType.Date)
        cmddatas.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmddatas.Parameters("pdtinicio").Value = wd_dtinicio
        cmddatas.Parameters("pdtfinal").Value = wd_dtfinal
        cmddatas.Parameters("pcod_cc").Value = wn_codcc

        Try
            da = New SqlClient.SqlDataAdapter(cmdex)
            da.Fill(dt_auxtitulo)

            da = New SqlClient.SqlDataAdapter(cmdexsemcp)
            da.Fill(dt_aux)

            da = New SqlClient.SqlDataAdapter(cmddatas)
            da.Fill(dt_datas)

            Dim i As Integer
            ' For each date, both result sets are scanned in full and the rows for that date are
            ' copied. For example, a day with two untitled groups and one titled group gives three
            ' output rows: the two untitled ones first, then the titled one.
            For i = 0 To dt_datas.Rows.Count - 1
                Dim di2 As Integer
                For di2 = 0 To dt_aux.Rows.Count - 1
                    If dt_datas.Rows(i).Item("data") = dt_aux.Rows(di2).Item("data") Then
                        dt_retorno.Rows.Add()
                        With dt_retorno.Rows(dt_retorno.Rows.Count - 1)
                            .Item("valorcredito") = dt_aux.Rows(di2).Item("valorcredito")
                            .Item("valordebito") = dt_aux.Rows(di2).Item("valordebito")
                            .Item("saldo") = 0
                            .Item("descricao") = dt_aux.Rows(di2).Item("descricao")
                            .Item("data") = dt_aux.Rows(di2).Item("data")
                            .Item("tipodc") = dt_aux.Rows(di2).Item("tipodc")
                        End With
                    End If
                Next

                Dim di3 As Integer
                For di3 = 0 To dt_auxtitulo.Rows.Count - 1
                    ' The same copy as the loop above, applied to the title-based sums from the
                    ' first query.
                    If dt_datas.Rows(i).Item("data") = dt_auxtitulo.Rows(di3).Item("data") Then
                        dt_retorno.Rows.Add()
                        With dt_retorno.Rows(dt_retorno.Rows.Count - 1)
                            .Item("valorcredito") = dt_auxtitulo.Rows(di3).Item("valorcredito")
                            .Item("valordebito") = dt_auxtitulo.Rows(di3).Item("valordebito")
                            .Item("saldo") = 0
                            .Item("descricao") = dt_auxtitulo.Rows(di3).Item("descricao")
                            .Item("data") = dt_auxtitulo.Rows(di3).Item("data")
                            .Item("tipodc") = dt_auxtitulo.Rows(di3).Item("tipodc")
                        End With
                    End If
                Next
            Next

        Catch ex As Exception
            ' Any failure is swallowed here. The caller can tell it happened only because the
            ' returned table has no columns; no message is returned.
            dt_retorno.Columns.Clear()
        End Try

        Return dt_retorno
    End Function
    ''' <summary>
    ''' Debits wn_valor from wn_codccsai and credits it to wn_codccentra. The result is vf True only
    ''' after both extrato rows are committed together.
    ''' </summary>
    Function frmContaCorrente_Transferir(ByVal wn_registro As String, ByVal wn_codccsai As Integer, ByVal wn_codccentra As Integer, ByVal wc_descricaoSAI As String, ByVal wc_descricaoENTRA As String, ByVal wn_valor As Double, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result starts as a failure with an empty message and becomes a success only after
        ' the commit.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim sld As Double = 0
        Dim dr As SqlClient.SqlDataReader
        'pesquisa saldo cc
        Dim cmdsaldo As New SqlClient.SqlCommand
        cmdsaldo.Connection = cn
        ' Reads the account's latest saldo, taken from the row with the highest codigo. The
        ' updlock and holdlock hints keep that read locked until the transaction ends, so a
        ' concurrent transfer on the same account waits for it instead of reading the same
        ' balance.
        cmdsaldo.CommandText = "select top 1 saldo from cp_extrato with (updlock, holdlock) where cod_cc=@pcod_cc order by codigo desc"
        cmdsaldo.Parameters.Add("pcod_cc", SqlDbType.Int)
        'grava extrato
        Dim cmdextrato As New SqlClient.SqlCommand
        cmdextrato.Connection = cn
        ' Each insert stores the new running balance in saldo. The next transfer reads that saldo
        ' back as its starting point.
        cmdextrato.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmdextrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdextrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdextrato.Parameters.Add("phora", SqlDbType.VarChar)
        cmdextrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdextrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdextrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdextrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmdextrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmdextrato.Parameters.Add("psaldo", SqlDbType.Decimal)

        'transacao
        Dim tr As SqlClient.SqlTransaction

        ' Opening the connection and starting the transaction are kept apart from the writes. A
        ' failure at this point returns a connection message without any rollback, because nothing
        ' has been written yet.
        Try
            abrir_cnSQL(cn)
            'transacao
            tr = cn.BeginTransaction
            cmdsaldo.Transaction = tr
            cmdextrato.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try


        Try
            'conta de saida------------
            cmdsaldo.Parameters("pcod_cc").Value = wn_codccsai
            sld = 0
            dr = cmdsaldo.ExecuteReader
            If dr.Read Then sld = dr.GetDecimal(0)
            dr.Close()
            'extrato
            cmdextrato.Parameters("pdescricao").Value = wc_descricaoSAI
            cmdextrato.Parameters("pdata").Value = data12(Today)
            ' Hour and minute are read from separate calls to Now.
            cmdextrato.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmdextrato.Parameters("pcod_cc").Value = wn_codccsai
            cmdextrato.Parameters("pcod_usuario").Value = wn_codusuario
            cmdextrato.Parameters("ptipodc").Value = "D"
            sld = sld - wn_valor
            cmdextrato.Parameters("pvalorc").Value = 0
            cmdextrato.Parameters("pvalord").Value = wn_valor
            cmdextrato.Parameters("psaldo").Value = sld
            cmdextrato.ExecuteNonQuery()

            'conta de entrada----------
            cmdsaldo.Parameters("pcod_cc").Value = wn_codccentra
            sld = 0
            dr = cmdsaldo.ExecuteReader
            If dr.Read Then sld = dr.GetDecimal(0)
            dr.Close()
            'extrato
            cmdextrato.Parameters("pdescricao").Value = wc_descricaoENTRA
            cmdextrato.Parameters("pdata").Value = data12(Today)
            cmdextrato.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmdextrato.Parameters("pcod_cc").Value = wn_codccentra
            cmdextrato.Parameters("pcod_usuario").Value = wn_codusuario
            cmdextrato.Parameters("ptipodc").Value = "C"
            ' For example, a last saldo of 50 and a wn_valor of 120 give a credit row with valorc
            ' 120 and saldo 170.
            sld = sld + wn_valor
            cmdextrato.Parameters("pvalorc").Value = wn_valor
            cmdextrato.Parameters("pvalord").Value = 0
            cmdextrato.Parameters("psaldo").Value = sld
            cmdextrato.ExecuteNonQuery()

            ' Committing only after both inserts means the debit and the credit are stored
            ' together or not at all.
            tr.Commit()

            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The rollback is wrapped in its own Try. If the rollback or the message lookup fails
            ' as well, a generic communication message is returned instead.
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try

        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Copies header wn_codigonota and all of its detail rows into new records. When wn_centrocusto
    ''' is 0, the copy keeps the original cost centre and every date moves one year ahead. Any other
    ''' value assigns the copy to that cost centre and keeps the original dates.
    ''' </summary>
    Function frmProvisoesDuplicarAno(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wn_centrocusto As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False
        retorno.Rows(0).Item("codigo") = 0

        'cp_provisaocab original
        Dim cmdpesquisacp As New SqlClient.SqlCommand
        cmdpesquisacp.Connection = cn
        ' Both reads run inside the transaction, so they share it with the inserts that follow.
        cmdpesquisacp.CommandText = "select * from cp_provisaocab where codigo=@pcodigo"
        cmdpesquisacp.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdpesquisacp.Parameters("pcodigo").Value = wn_codigonota
        'cp_provisaodet original
        Dim cmdpesquisa As New SqlClient.SqlCommand
        cmdpesquisa.Connection = cn
        cmdpesquisa.CommandText = "select * from cp_provisaodet where cod_nota=@pcod_nota"
        cmdpesquisa.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdpesquisa.Parameters("pcod_nota").Value = wn_codigonota


        'cp_provisaocab
        Dim cmdnota As New SqlClient.SqlCommand
        cmdnota.Connection = cn
        cmdnota.CommandText = "insert into cp_provisaocab (cod_ccusto,cod_grupo,cod_subgrupo,dtlanca,vlliquido,obs,tipodc,qtdparcelas,dtprimeirovencimento,dtultimovencimento) values (@pcod_ccusto,@pcod_grupo,@pcod_subgrupo,@pdtlanca,@pvlliquido,@pobs,@ptipodc,@pqtdparcelas,@pdtprimeirovencimento,@pdtultimovencimento); select cast(scope_identity() as int)"
        cmdnota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmdnota.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmdnota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdnota.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmdnota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmdnota.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdnota.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdnota.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmdnota.Parameters.Add("pdtprimeirovencimento", SqlDbType.Date)
        cmdnota.Parameters.Add("pdtultimovencimento", SqlDbType.Date)
        'titulo
        Dim cmdtitulo As New SqlClient.SqlCommand
        cmdtitulo.Connection = cn
        cmdtitulo.CommandText = "insert into cp_provisaodet (cod_nota,nparcela,dtvencimento,vloriginal) values (@pcod_nota,@pnparcela,@pdtvencimento,@pvloriginal)"
        cmdtitulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdtitulo.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdtitulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmdtitulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)


        'transacao
        Dim tr As SqlClient.SqlTransaction

        ' These tables hold the original header row and its detail rows.
        Dim dt_nota As New DataTable("nota")
        Dim dt_titulo As New DataTable("titulo")
        Dim da As SqlClient.SqlDataAdapter
        Dim i As Integer
        Dim dtvencimento As Date

        ' These defaults remain in place when the original header has no qtdparcelas: the copy
        ' then gets 0 installments and today as both its first and last due date, whatever
        ' wn_centrocusto is.
        Dim qtdparcelas As Integer = 0
        Dim dtinicio As Date = Today
        Dim dtfinal As Date = Today

        Try
            ' If the connection cannot be opened or the transaction cannot be started, the routine
            ' returns a failure with codigo 0 before any reads.
            abrir_cnSQL(cn)
            'transacao
            tr = cn.BeginTransaction
            cmdpesquisacp.Transaction = tr
            cmdpesquisa.Transaction = tr
            cmdnota.Transaction = tr
            cmdtitulo.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            retorno.Rows(0).Item("codigo") = 0
            Return retorno
        End Try


        Try

            da = New SqlClient.SqlDataAdapter(cmdpesquisacp)
            da.Fill(dt_nota)

            da = New SqlClient.SqlDataAdapter(cmdpesquisa)
            da.Fill(dt_titulo)

            ' If no header has this code, Rows(0) throws, and the catch below rolls back and
            ' reports the error.
            If IsDBNull(dt_nota.Rows(0).Item("qtdparcelas")) = False Then
                qtdparcelas = dt_nota.Rows(0).Item("qtdparcelas")
                dtinicio = dt_nota.Rows(0).Item("dtprimeirovencimento")
                dtfinal = dt_nota.Rows(0).Item("dtultimovencimento")
                If wn_centrocusto = 0 Then
                    ' AddYears(1) keeps the day and month and only moves the year forward.
                    dtinicio = dtinicio.AddYears(1)
                    dtfinal = dtfinal.AddYears(1)
                End If
            End If

            With dt_nota.Rows(0)
                'cp_provisaocab
                If wn_centrocusto = 0 Then
                    ' A wn_centrocusto of 0 keeps the original cost centre; any other value
                    ' replaces it.
                    cmdnota.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                Else
                    cmdnota.Parameters("pcod_ccusto").Value = wn_centrocusto
                End If
                cmdnota.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                cmdnota.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                ' The launch date of the copy is always today, not the original launch date.
                cmdnota.Parameters("pdtlanca").Value = Today
                cmdnota.Parameters("pvlliquido").Value = .Item("vlliquido")
                cmdnota.Parameters("pobs").Value = .Item("obs")
                cmdnota.Parameters("ptipodc").Value = .Item("tipodc")
                cmdnota.Parameters("pqtdparcelas").Value = qtdparcelas
                cmdnota.Parameters("pdtprimeirovencimento").Value = dtinicio
                cmdnota.Parameters("pdtultimovencimento").Value = dtfinal
                ' The insert returns the new header's code. Both the detail rows and the returned
                ' codigo depend on it.
                wn_codigonota = cmdnota.ExecuteScalar
            End With
            'cp_provisaodet
            For i = 0 To dt_titulo.Rows.Count - 1
                ' Each detail row keeps its nparcela and vloriginal and is linked to the new
                ' header code returned by the insert above.
                With dt_titulo.Rows(i)
                    dtvencimento = .Item("dtvencimento")
                    ' The one-year shift follows the same wn_centrocusto rule as the header dates.
                    ' data_sem_hora is applied after the shift.
                    If wn_centrocusto = 0 Then dtvencimento = dtvencimento.AddYears(1)
                    dtvencimento = data_sem_hora(dtvencimento)

                    cmdtitulo.Parameters("pcod_nota").Value = wn_codigonota
                    cmdtitulo.Parameters("pnparcela").Value = .Item("nparcela")
                    cmdtitulo.Parameters("pdtvencimento").Value = dtvencimento
                    cmdtitulo.Parameters("pvloriginal").Value = .Item("vloriginal")
                    cmdtitulo.ExecuteNonQuery()
                End With
            Next

            ' The new header and all of its details become visible together. The new header code
            ' is returned in codigo.
            tr.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
            retorno.Rows(0).Item("codigo") = wn_codigonota
        Catch ex As Exception
            Try
                ' On failure, codigo is reset to 0, so callers must not use it unless vf is True.
                tr.Rollback()
                fechar_cn(cn)

                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0

            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            End Try

        End Try


        ' The single result row is returned on every path.
        Return retorno
    End Function
End Module
