' Saves the results of an electronic invoice (NF-e) distribution query into the store's SQL Server
' database, and later records the manifest type chosen for stored notes. The first function runs
' everything in one transaction. It updates the store's control row, then inserts summary headers,
' then replaces each summary with its full note and that note's child rows. Child rows are linked
' to the header's codigo and matched by access key. The second function sets cod_tipomanifesto on
' a list of stored notes as one all-or-nothing batch. Both return a one-row "retorno" table whose
' vf column is True only after a successful commit.
Imports System.Net.Dns
Imports System.Linq
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports LordaNor.WebReferenceBoleto

Partial Module WebServiceLocal

#Region "NFE"

#Region "DISTRIBUIGAO NFE"
    ''' <summary>
    ''' Expects tbControle row 0 to carry codigo, UltimoRetornoDistribuicao, ultNSU, maxNSU and
    ''' aumentar75minutos. tbResumos holds summary notes. ds must contain the tables cabec, prod,
    ''' dup, info and enderEmit, each with a chaveacessonfe column used to match children to their
    ''' header. Every command shares one connection and, later, one transaction.
    ''' </summary>
    Public Function NFE_DistribuicaoGravarVariaveisXML(ByVal wn_registro As Integer, ByVal tbControle As DataTable, ByVal tbResumos As DataTable, ByVal ds As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result row starts as failure with an empty message, so any early return reports vf
        ' False unless the commit path overwrites it.
        Dim tb As New DataTable("retorno")
        tb.Columns.Add("mensagem", GetType(String))
        tb.Columns.Add("vf", GetType(Boolean))
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim strSQL As String

        ' Builds the SET clause column by column; an NSU value of -1 means leave that column
        ' unchanged. For example, ultNSU=500, maxNSU=-1 and aumentar75minutos False yields "update
        ' loja set UltimoRetornoDistribuicao=@pUltimoRetornoDistribuicao,ultNSU=@pultNSU where
        ' codigo=@pcodigo".
        strSQL = "UltimoRetornoDistribuicao=@pUltimoRetornoDistribuicao"
        If tbControle.Rows(0)("ultNSU") <> -1 Then
            strSQL += ",ultNSU=@pultNSU"
        End If
        If tbControle.Rows(0)("maxNSU") <> -1 Then
            strSQL += ",maxNSU=@pmaxNSU"
        End If
        If tbControle.Rows(0)("aumentar75minutos") = True Then
            strSQL += ",horaliberasefaz=@phoraliberasefaz"
        End If
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update loja set " & strSQL & " where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters.Add("pUltimoRetornoDistribuicao", SqlDbType.VarChar)
        cm.Parameters("pcodigo").Value = tbControle.Rows(0)("codigo")
        cm.Parameters("pUltimoRetornoDistribuicao").Value = tbControle.Rows(0)("UltimoRetornoDistribuicao")
        ' These parameters are added under exactly the same tests as the SET fragments above; if
        ' the two sets of conditions diverge, the SQL would reference a parameter that was never
        ' declared or carry an extra one.
        If tbControle.Rows(0)("ultNSU") <> -1 Then
            cm.Parameters.Add("pultNSU", SqlDbType.Int)
            cm.Parameters("pultNSU").Value = tbControle.Rows(0)("ultNSU")
        End If
        If tbControle.Rows(0)("maxNSU") <> -1 Then
            cm.Parameters.Add("pmaxNSU", SqlDbType.Int)
            cm.Parameters("pmaxNSU").Value = tbControle.Rows(0)("maxNSU")
        End If
        If tbControle.Rows(0)("aumentar75minutos") = True Then
            cm.Parameters.Add("phoraliberasefaz", SqlDbType.DateTime)
            ' The release time is the server's local clock plus 75 minutes, so a call at 14:00
            ' stores 15:15.
            cm.Parameters("phoraliberasefaz").Value = Now.AddMinutes(75)
        End If

        ' Status 10 marks a summary-only row, so this removes just the placeholder for a key,
        ' whether inserted earlier in this call or by a previous call, and never a full note.
        Dim cmDeletarP As New SqlClient.SqlCommand
        cmDeletarP.Connection = cn
        cmDeletarP.CommandText = "delete from repositorio_nfe where chaveacessonfe=@pchaveacessonfe and cod_status = 10"
        cmDeletarP.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)

        Dim cmCabec As New SqlClient.SqlCommand
        cmCabec.Connection = cn
        ' The IF NOT EXISTS guard keeps one header per access key; when the key is already present
        ' nothing is inserted and the affected-row count is not 1, which the notes loop uses to
        ' skip that note's children.
        cmCabec.CommandText = "IF NOT EXISTS (SELECT codigo FROM repositorio_nfe WHERE chaveacessonfe=@pchaveacessonfe) insert into repositorio_nfe (datainclusao,chaveacessonfe,numeronf,serienf,valornf,emissaonf,codpessoa,cpf,cnpj,razao,cnpjdestino,valoricms,valorpis,valorcofins,xPed,vdesc,cod_status,cod_tipomanifesto) values (@pdatainclusao,@pchaveacessonfe,@pnumeronf,@pserienf,@pvalornf,@pemissaonf,@pcodpessoa,@pcpf,@pcnpj,@prazao,@pcnpjdestino,@pvaloricms,@pvalorpis,@pvalorcofins,@pxPed,@pvdesc,@pcod_status,@pcod_tipomanifesto)"
        cmCabec.Parameters.Add("pdatainclusao", SqlDbType.SmallDateTime)
        cmCabec.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cmCabec.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmCabec.Parameters.Add("pserienf", SqlDbType.VarChar)
        cmCabec.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmCabec.Parameters.Add("pemissaonf", SqlDbType.SmallDateTime)
        cmCabec.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmCabec.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmCabec.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmCabec.Parameters.Add("prazao", SqlDbType.VarChar)
        cmCabec.Parameters.Add("pcnpjdestino", SqlDbType.VarChar)
        cmCabec.Parameters.Add("pvaloricms", SqlDbType.Decimal)
        cmCabec.Parameters.Add("pvalorpis", SqlDbType.Decimal)
        cmCabec.Parameters.Add("pvalorcofins", SqlDbType.Decimal)
        cmCabec.Parameters.Add("pxPed", SqlDbType.VarChar)
        cmCabec.Parameters.Add("pvdesc", SqlDbType.Decimal)
        cmCabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cmCabec.Parameters.Add("pcod_tipomanifesto", SqlDbType.Int)

        Dim cmUltimoCodigo As New SqlClient.SqlCommand
        cmUltimoCodigo.Connection = cn
        ' The child rows are linked to the codigo of the row with this access key, which is the
        ' header just inserted in this transaction.
        cmUltimoCodigo.CommandText = "select top 1 codigo from repositorio_nfe where chaveacessonfe=@pchaveacessonfe order by codigo desc"
        cmUltimoCodigo.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)

        Dim cmItens As New SqlClient.SqlCommand
        cmItens.Connection = cn
        cmItens.CommandText = "insert into repositorio_nfe_prod (cod_cabec,xProd,cProd,cEAN,NCM,qCom,vUnCom,xPed,valoricmsitem) values (@pcod_cabec,@pxProd,@pcProd,@pcEAN,@pNCM,@pqCom,@pvUnCom,@pxPed,@pvaloricmsitem)"
        cmItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmItens.Parameters.Add("pxProd", SqlDbType.VarChar)
        cmItens.Parameters.Add("pcProd", SqlDbType.VarChar)
        cmItens.Parameters.Add("pcEAN", SqlDbType.VarChar)
        cmItens.Parameters.Add("pNCM", SqlDbType.VarChar)
        cmItens.Parameters.Add("pqCom", SqlDbType.Int)
        cmItens.Parameters.Add("pvUnCom", SqlDbType.Decimal)
        cmItens.Parameters.Add("pxPed", SqlDbType.VarChar)
        cmItens.Parameters.Add("pvaloricmsitem", SqlDbType.Decimal)

        Dim cmFatura As New SqlClient.SqlCommand
        cmFatura.Connection = cn
        cmFatura.CommandText = "insert into repositorio_nfe_dup (cod_cabec,nDup,dVenc,vDup) values (@pcod_cabec,@pnDup,@pdVenc,@pvDup)"
        cmFatura.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmFatura.Parameters.Add("pnDup", SqlDbType.VarChar)
        cmFatura.Parameters.Add("pdVenc", SqlDbType.Date)
        cmFatura.Parameters.Add("pvDup", SqlDbType.Decimal)

        Dim cmInfo As New SqlClient.SqlCommand
        cmInfo.Connection = cn
        cmInfo.CommandText = "insert into repositorio_nfe_info (cod_cabec,infcpl) values (@pcod_cabec,@pinfcpl)"
        cmInfo.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmInfo.Parameters.Add("pinfcpl", SqlDbType.VarChar)

        Dim cmEndEmitente As New SqlClient.SqlCommand
        cmEndEmitente.Connection = cn
        cmEndEmitente.CommandText = "insert into repositorio_nfe_emitente (cod_cabec,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cidadeibge,ie) values (@pcod_cabec,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pcidadeibge,@pie)"
        cmEndEmitente.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmEndEmitente.Parameters.Add("pcep", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("pestado", SqlDbType.VarChar)
        cmEndEmitente.Parameters.Add("pcidadeibge", SqlDbType.Int)
        cmEndEmitente.Parameters.Add("pie", SqlDbType.VarChar)

        ' wn_codcabec0 is the loop index for both the summaries and the notes; wn_codcabec holds
        ' the database codigo of the header currently receiving child rows.
        Dim cmtTrans As SqlClient.SqlTransaction
        Dim wn_codcabec0 As Integer
        Dim wn_codcabec As Integer
        Dim wn_liminar As Integer = 0
        Dim tbVenc As New DataTable("recebimentos")
        Dim wn_vlrdif As Single = 0
        ' Opening the connection and starting the transaction are guarded separately, so a
        ' connection failure returns a fixed message without any rollback attempt. SqlClient
        ' requires every command on a connection with a pending local transaction to have its
        ' Transaction set, hence the assignment to each command.
        Try
            abrir_cnSQL(cn)
            cmtTrans = cn.BeginTransaction
            cm.Transaction = cmtTrans
            cmDeletarP.Transaction = cmtTrans
            cmCabec.Transaction = cmtTrans
            cmUltimoCodigo.Transaction = cmtTrans
            cmItens.Transaction = cmtTrans
            cmFatura.Transaction = cmtTrans
            cmInfo.Transaction = cmtTrans
            cmEndEmitente.Transaction = cmtTrans
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        ' The control row is updated inside the same transaction as the notes, so if any insert
        ' fails the NSU progress is rolled back with them and the stored NSU values stay as they
        ' were before the call.
        Try
            'gravar ultimo codigo
            cm.ExecuteNonQuery()

            'gravar resumos
            For wn_codcabec0 = 0 To tbResumos.Rows.Count - 1
                ' Summaries carry no number, series, taxes or order reference, so those are stored
                ' as zero or empty, with status 10 and manifest type 1. A key that already exists,
                ' as summary or full note, is left untouched.
                cmCabec.Parameters("pdatainclusao").Value = Today
                cmCabec.Parameters("pchaveacessonfe").Value = tbResumos.Rows(wn_codcabec0)("chaveacessonfe")
                cmCabec.Parameters("pnumeronf").Value = 0
                cmCabec.Parameters("pserienf").Value = 0
                cmCabec.Parameters("pvalornf").Value = tbResumos.Rows(wn_codcabec0)("valornf")
                cmCabec.Parameters("pemissaonf").Value = tbResumos.Rows(wn_codcabec0)("emissaonf")
                cmCabec.Parameters("pcodpessoa").Value = tbResumos.Rows(wn_codcabec0)("codpessoa")
                cmCabec.Parameters("pcpf").Value = tbResumos.Rows(wn_codcabec0)("cpf")
                cmCabec.Parameters("pcnpj").Value = tbResumos.Rows(wn_codcabec0)("cnpj")
                cmCabec.Parameters("prazao").Value = tbResumos.Rows(wn_codcabec0)("razao")
                cmCabec.Parameters("pcnpjdestino").Value = tbResumos.Rows(wn_codcabec0)("cnpjdestino")
                cmCabec.Parameters("pvaloricms").Value = 0
                cmCabec.Parameters("pvalorpis").Value = 0
                cmCabec.Parameters("pvalorcofins").Value = 0
                cmCabec.Parameters("pxPed").Value = ""
                cmCabec.Parameters("pvdesc").Value = 0
                cmCabec.Parameters("pcod_status").Value = 10
                cmCabec.Parameters("pcod_tipomanifesto").Value = 1
                cmCabec.ExecuteNonQuery()
            Next

            'gravar notas
            For wn_codcabec0 = 0 To ds.Tables("cabec").Rows.Count - 1
                ' Deleting the placeholder first lets the guarded insert below succeed for a note
                ' that was known only as a summary. If a full note with this key is already
                ' stored, the delete removes nothing and the insert is skipped, so its children
                ' are not written twice.
                cmDeletarP.Parameters("pchaveacessonfe").Value = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe")
                cmDeletarP.ExecuteNonQuery()

                cmCabec.Parameters("pdatainclusao").Value = Today
                cmCabec.Parameters("pchaveacessonfe").Value = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe")
                cmCabec.Parameters("pnumeronf").Value = ds.Tables("cabec").Rows(wn_codcabec0)("numeronf")
                cmCabec.Parameters("pserienf").Value = ds.Tables("cabec").Rows(wn_codcabec0)("serienf")
                cmCabec.Parameters("pvalornf").Value = ds.Tables("cabec").Rows(wn_codcabec0)("valornf")
                cmCabec.Parameters("pemissaonf").Value = ds.Tables("cabec").Rows(wn_codcabec0)("emissaonf")
                cmCabec.Parameters("pcodpessoa").Value = ds.Tables("cabec").Rows(wn_codcabec0)("codpessoa")
                cmCabec.Parameters("pcpf").Value = ds.Tables("cabec").Rows(wn_codcabec0)("cpf")
                cmCabec.Parameters("pcnpj").Value = ds.Tables("cabec").Rows(wn_codcabec0)("cnpj")
                cmCabec.Parameters("prazao").Value = ds.Tables("cabec").Rows(wn_codcabec0)("razao")
                cmCabec.Parameters("pcnpjdestino").Value = ds.Tables("cabec").Rows(wn_codcabec0)("cnpjdestino")
                cmCabec.Parameters("pvaloricms").Value = ds.Tables("cabec").Rows(wn_codcabec0)("valoricms")
                cmCabec.Parameters("pvalorpis").Value = ds.Tables("cabec").Rows(wn_codcabec0)("valorpis")
                cmCabec.Parameters("pvalorcofins").Value = ds.Tables("cabec").Rows(wn_codcabec0)("valorcofins")
                cmCabec.Parameters("pxPed").Value = ds.Tables("cabec").Rows(wn_codcabec0)("xPed")
                cmCabec.Parameters("pvdesc").Value = ds.Tables("cabec").Rows(wn_codcabec0)("vdesc")
                ' Full notes are stored with status 1 and manifest type 0, which distinguishes
                ' them from the summary rows above.
                cmCabec.Parameters("pcod_status").Value = 1
                cmCabec.Parameters("pcod_tipomanifesto").Value = 0

                wn_liminar = cmCabec.ExecuteNonQuery
                If wn_liminar = 1 Then
                    cmUltimoCodigo.Parameters("pchaveacessonfe").Value = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe")
                    ' Only reached when the header was actually inserted; the scalar result is
                    ' converted implicitly to Integer and becomes the cod_cabec of every child row
                    ' for this note.
                    wn_codcabec = cmUltimoCodigo.ExecuteScalar

                    'gravar Itens
                    For i = 0 To ds.Tables("prod").Rows.Count - 1
                        If ds.Tables("prod").Rows(i)("chaveacessonfe") = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe") Then
                            cmItens.Parameters("pcod_cabec").Value = wn_codcabec
                            ' Mid trims text to 200, 20, 13 and 8 characters from the first
                            ' character; a shorter string passes through unchanged, so "ABC" stays
                            ' "ABC".
                            cmItens.Parameters("pxProd").Value = Mid(ds.Tables("prod").Rows(i)("xProd"), 1, 200)
                            cmItens.Parameters("pcProd").Value = Mid(ds.Tables("prod").Rows(i)("cProd"), 1, 20)
                            cmItens.Parameters("pcEAN").Value = Mid(ds.Tables("prod").Rows(i)("cEAN"), 1, 13)
                            cmItens.Parameters("pNCM").Value = Mid(ds.Tables("prod").Rows(i)("NCM"), 1, 8)
                            cmItens.Parameters("pqCom").Value = ds.Tables("prod").Rows(i)("qCom")
                            cmItens.Parameters("pvUnCom").Value = (ds.Tables("prod").Rows(i)("vUnCom"))
                            ' xPed is optional in the prod table; when the column is absent every
                            ' item gets an empty order reference.
                            If ds.Tables("prod").Columns.Contains("xPed") Then
                                cmItens.Parameters("pxPed").Value = ds.Tables("prod").Rows(i)("xPed")
                            Else
                                cmItens.Parameters("pxPed").Value = ""
                            End If
                            cmItens.Parameters("pvaloricmsitem").Value = ds.Tables("prod").Rows(i)("valoricmsitem")
                            cmItens.ExecuteNonQuery()
                        End If
                    Next

                    'gravar vencimentos
                    For i = 0 To ds.Tables("dup").Rows.Count - 1
                        ' Each matching dup row becomes one installment with its number, due date
                        ' and amount.
                        If ds.Tables("dup").Rows(i)("chaveacessonfe") = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe") Then
                            cmFatura.Parameters("pcod_cabec").Value = wn_codcabec
                            cmFatura.Parameters("pnDup").Value = ds.Tables("dup").Rows(i)("nDup")
                            cmFatura.Parameters("pdVenc").Value = ds.Tables("dup").Rows(i)("dVenc")
                            cmFatura.Parameters("pvDup").Value = ds.Tables("dup").Rows(i)("vDup")
                            cmFatura.ExecuteNonQuery()
                        End If
                    Next

                    'gravar info
                    For i = 0 To ds.Tables("info").Rows.Count - 1
                        ' Each matching info row stores one block of the note's additional
                        ' information text.
                        If ds.Tables("info").Rows(i)("chaveacessonfe") = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe") Then
                            cmInfo.Parameters("pcod_cabec").Value = wn_codcabec
                            cmInfo.Parameters("pinfcpl").Value = ds.Tables("info").Rows(i)("infcpl")
                            cmInfo.ExecuteNonQuery()
                        End If
                    Next

                    'gravar Endereco Emissao
                    For i = 0 To ds.Tables("enderEmit").Rows.Count - 1
                        ' Issuer address rows are copied field by field; cidadeibge is sent as an
                        ' integer, the remaining fields as text.
                        If ds.Tables("enderEmit").Rows(i)("chaveacessonfe") = ds.Tables("cabec").Rows(wn_codcabec0)("chaveacessonfe") Then
                            cmEndEmitente.Parameters("pcod_cabec").Value = wn_codcabec
                            cmEndEmitente.Parameters("pcep").Value = ds.Tables("enderEmit").Rows(i)("cep")
                            cmEndEmitente.Parameters("ptipologradouro").Value = ds.Tables("enderEmit").Rows(i)("tipologradouro")
                            cmEndEmitente.Parameters("plogradouro").Value = ds.Tables("enderEmit").Rows(i)("logradouro")
                            cmEndEmitente.Parameters("pnumero").Value = ds.Tables("enderEmit").Rows(i)("numero")
                            cmEndEmitente.Parameters("pcomplemento").Value = ds.Tables("enderEmit").Rows(i)("complemento")
                            cmEndEmitente.Parameters("pbairro").Value = ds.Tables("enderEmit").Rows(i)("bairro")
                            cmEndEmitente.Parameters("pcidade").Value = ds.Tables("enderEmit").Rows(i)("cidade")
                            cmEndEmitente.Parameters("pestado").Value = ds.Tables("enderEmit").Rows(i)("estado")
                            cmEndEmitente.Parameters("pcidadeibge").Value = ds.Tables("enderEmit").Rows(i)("cidadeibge")
                            cmEndEmitente.Parameters("pie").Value = ds.Tables("enderEmit").Rows(i)("ie")
                            cmEndEmitente.ExecuteNonQuery()
                        End If
                    Next
                End If
            Next
            ' Commit happens only after every summary and note has been written, so the caller
            ' sees either all rows and the control update or none of them.
            cmtTrans.Commit()
            fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch ex As Exception
            ' cmtTrans is always assigned here, because the first Try returns on any failure to
            ' open or begin. If the rollback itself throws, as when the connection has dropped,
            ' the inner handler still closes the connection and returns a fixed message instead of
            ' the formatted error.
            Try
                cmtTrans.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Sets the same manifest type on every repositorio_nfe row whose codigo is listed in
    ''' tbCodigos, inside one transaction, and returns the same mensagem/vf table shape. An empty
    ''' tbCodigos commits with no updates and reports vf True.
    ''' </summary>
    Public Function NFE_DistribuicaoGravarCienciaAuto(ByVal wn_registro As Integer, ByVal wn_codtipomanifesto As Integer, ByVal tbCodigos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        tb.Columns.Add("mensagem", GetType(String))
        tb.Columns.Add("vf", GetType(Boolean))
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False


        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update repositorio_nfe set cod_tipomanifesto=@pcod_tipomanifesto where codigo = @pcodigo"
        cm.Parameters.Add("pcod_tipomanifesto", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmtTrans As SqlClient.SqlTransaction
        Dim wn_liminar As Integer = 0
        ' As in the function above, connection and transaction failures are reported before any
        ' update runs, so the later handler can rely on cmtTrans being set.
        Try
            abrir_cnSQL(cn)
            cmtTrans = cn.BeginTransaction
            cm.Transaction = cmtTrans
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' wn_liminar serves only as the row index here; each row's codigo selects one note,
            ' and a codigo that matches no row updates nothing without raising an error.
            For wn_liminar = 0 To tbCodigos.Rows.Count - 1
                cm.Parameters("pcod_tipomanifesto").Value = wn_codtipomanifesto
                cm.Parameters("pcodigo").Value = tbCodigos.Rows(wn_liminar)("codigo")
                cm.ExecuteNonQuery()
            Next

            ' A failure on any row rolls back the updates already made for earlier rows in this
            ' batch.
            cmtTrans.Commit()
            fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Same recovery as the first function: roll back and format the error, or fall
                ' back to a fixed message if the rollback fails.
                cmtTrans.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False

            Catch exx As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

#End Region

#End Region

End Module
