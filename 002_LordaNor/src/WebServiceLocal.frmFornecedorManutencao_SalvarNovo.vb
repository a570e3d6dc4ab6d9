' Saves a supplier and its addresses, phones and e-mails in one SQL Server transaction and returns
' a one-row result table. With wn_codigofornecedor 0 it inserts a new supplier and takes its
' generated code. Otherwise it updates that supplier and deletes all its phones and e-mails so
' they can be rewritten from the tables passed in. Addresses are inserted or updated row by row
' depending on chave, then the highest address chave for the supplier is read back; any failure
' rolls back every write and reports vf False.
Imports System.Data.SqlClient
Imports System.Net.Http

Partial Module WebServiceLocal

    ''' <summary>
    ''' Only row 0 of tbFornecedor is read, so it must hold at least one row. Rows in tbEndereco
    ''' need a chave column where -1 marks a new address. Phones and e-mails are replaced as whole
    ''' sets on update, while addresses not present in tbEndereco are left in the database
    ''' untouched. The result row holds the supplier code in codigo, the last address chave in
    ''' codigo2, a message and the success flag vf.
    ''' </summary>
    Public Function frmFornecedorManutencao_SalvarNovo(wn_registro As Integer, wn_codigofornecedor As Integer, tbFornecedor As DataTable, tbEndereco As DataTable, tbFone As DataTable, tbEmail As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        ' The connection string is chosen from wn_registro through string_conexao, so the same
        ' method can write to whichever database that registro maps to.
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single result row is preset to failure values, so every return path hands back a row
        ' with all four columns filled even when only some are overwritten.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("codigo") = 0
        retorno.Rows(0)("codigo2") = 0
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cm_fornecedor_inserir As New SqlClient.SqlCommand
        cm_fornecedor_inserir.Connection = cn
        ' The trailing select in the same batch makes ExecuteScalar return the identity value of
        ' this insert; datacadastro is set only here and never by the update.
        cm_fornecedor_inserir.CommandText = "insert into fornecedor (razao,fantasia,cod_pessoa,usarpedcompra,contato,obs,datacadastro) values (@prazao,@pfantasia,@pcod_pessoa,@pusarpedcompra,@pcontato,@pobs,@pdatacadastro); select cast(scope_identity() as int)"
        cm_fornecedor_inserir.Parameters.Add("prazao", SqlDbType.VarChar)
        cm_fornecedor_inserir.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cm_fornecedor_inserir.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cm_fornecedor_inserir.Parameters.Add("pusarpedcompra", SqlDbType.Bit)
        cm_fornecedor_inserir.Parameters.Add("pcontato", SqlDbType.VarChar)
        cm_fornecedor_inserir.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_fornecedor_inserir.Parameters.Add("pdatacadastro", SqlDbType.Date)

        Dim cm_fornecedor_atualizar As New SqlClient.SqlCommand
        cm_fornecedor_atualizar.Connection = cn
        ' The update leaves datacadastro unchanged, so a supplier keeps its original registration
        ' date across edits.
        cm_fornecedor_atualizar.CommandText = "update fornecedor set razao=@prazao,fantasia=@pfantasia,cod_pessoa=@pcod_pessoa,usarpedcompra=@pusarpedcompra,contato=@pcontato,obs=@pobs where codigo=@pcodigo"
        cm_fornecedor_atualizar.Parameters.Add("prazao", SqlDbType.VarChar)
        cm_fornecedor_atualizar.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cm_fornecedor_atualizar.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cm_fornecedor_atualizar.Parameters.Add("pusarpedcompra", SqlDbType.Bit)
        cm_fornecedor_atualizar.Parameters.Add("pcontato", SqlDbType.VarChar)
        cm_fornecedor_atualizar.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_fornecedor_atualizar.Parameters.Add("pcodigo", SqlDbType.Int)


        ' This delete and the e-mail delete below run only on the update path; clearing every
        ' child row first is what lets the insert loops later rebuild the lists exactly as sent.
        Dim cm_fornecedor_fone_excluir As New SqlClient.SqlCommand
        cm_fornecedor_fone_excluir.Connection = cn
        cm_fornecedor_fone_excluir.CommandText = "delete from fornecedor_fone where cod_fornecedor=@pcod_fornecedor"
        cm_fornecedor_fone_excluir.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

        Dim cm_fornecedor_email_excluir As New SqlClient.SqlCommand
        cm_fornecedor_email_excluir.Connection = cn
        cm_fornecedor_email_excluir.CommandText = "delete from fornecedor_email where cod_fornecedor=@pcod_fornecedor"
        cm_fornecedor_email_excluir.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

        Dim cm_fornecedor_endereco_inserir As New SqlClient.SqlCommand
        cm_fornecedor_endereco_inserir.Connection = cn
        cm_fornecedor_endereco_inserir.CommandText = "insert into fornecedor_endereco (cod_fornecedor,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,linha1,cidadeibge,razao,cnpj,ie,cpf,rg,email) values (@pcod_fornecedor,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@plinha1,@pcidadeibge,@prazao,@pcnpj,@pie,@pcpf,@prg,@pemail)"
        cm_fornecedor_endereco_inserir.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcodtipoendereco", SqlDbType.Int)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcep", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pnumero", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pbairro", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcidade", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pestado", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("plinha1", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcidadeibge", SqlDbType.Int)
        cm_fornecedor_endereco_inserir.Parameters.Add("prazao", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pie", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("prg", SqlDbType.VarChar)
        cm_fornecedor_endereco_inserir.Parameters.Add("pemail", SqlDbType.VarChar)

        Dim cm_fornecedor_endereco_atualizar As New SqlClient.SqlCommand
        cm_fornecedor_endereco_atualizar.Connection = cn
        ' The update is keyed by chave alone, so cod_fornecedor of an existing address row is
        ' never changed by this method.
        cm_fornecedor_endereco_atualizar.CommandText = "update fornecedor_endereco set codtipoendereco=@pcodtipoendereco,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,linha1=@plinha1,cidadeibge=@pcidadeibge,razao=@prazao,cnpj=@pcnpj,ie=@pie,cpf=@pcpf,rg=@prg,email=@pemail where chave=@pchave"
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcodtipoendereco", SqlDbType.Int)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcep", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pnumero", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pbairro", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcidade", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pestado", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("plinha1", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcidadeibge", SqlDbType.Int)
        cm_fornecedor_endereco_atualizar.Parameters.Add("prazao", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pie", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("prg", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pemail", SqlDbType.VarChar)
        cm_fornecedor_endereco_atualizar.Parameters.Add("pchave", SqlDbType.Int)

        Dim cm_fornecedor_fone_inserir As New SqlClient.SqlCommand
        cm_fornecedor_fone_inserir.Connection = cn
        cm_fornecedor_fone_inserir.CommandText = "insert into fornecedor_fone (cod_fornecedor,codtipotelefone,telefone,obs) values (@pcod_fornecedor,@pcodtipotelefone,@ptelefone,@pobs)"
        cm_fornecedor_fone_inserir.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm_fornecedor_fone_inserir.Parameters.Add("pcodtipotelefone", SqlDbType.Int)
        cm_fornecedor_fone_inserir.Parameters.Add("ptelefone", SqlDbType.VarChar)
        cm_fornecedor_fone_inserir.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cm_fornecedor_email_inserir As New SqlClient.SqlCommand
        cm_fornecedor_email_inserir.Connection = cn
        cm_fornecedor_email_inserir.CommandText = "insert into fornecedor_email (cod_fornecedor,internet,obs,padrao) values (@pcod_fornecedor,@pinternet,@pobs,@ppadrao)"
        cm_fornecedor_email_inserir.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm_fornecedor_email_inserir.Parameters.Add("pinternet", SqlDbType.VarChar)
        cm_fornecedor_email_inserir.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_fornecedor_email_inserir.Parameters.Add("ppadrao", SqlDbType.Bit)

        Dim cm_fornecedor_endereco_buscarultimocodigo As New SqlClient.SqlCommand
        cm_fornecedor_endereco_buscarultimocodigo.Connection = cn
        ' Returns the largest chave among the supplier's addresses. Because it runs after the
        ' address loop, it can see the rows inserted in this same transaction.
        cm_fornecedor_endereco_buscarultimocodigo.CommandText = "Select top 1 chave from fornecedor_endereco where cod_fornecedor=@pcod_fornecedor order by chave desc"
        cm_fornecedor_endereco_buscarultimocodigo.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

        Dim i As Integer
        Dim tran As SqlClient.SqlTransaction
        Dim ln_codigo As Integer
        Dim ln_codigo2 As Integer
        ' The first Try covers only opening the connection and starting the transaction, so a
        ' failure here returns before any data is touched.
        Try
            Rotinas.abrir_cnSQL(cn)

            tran = cn.BeginTransaction

            ' Every command must be given the transaction, since ADO.NET throws when a command
            ' runs on a connection with a pending local transaction without being enlisted in it.
            cm_fornecedor_inserir.Transaction = tran
            cm_fornecedor_atualizar.Transaction = tran

            cm_fornecedor_fone_excluir.Transaction = tran
            cm_fornecedor_email_excluir.Transaction = tran

            cm_fornecedor_endereco_inserir.Transaction = tran
            cm_fornecedor_endereco_atualizar.Transaction = tran
            cm_fornecedor_fone_inserir.Transaction = tran
            cm_fornecedor_email_inserir.Transaction = tran
            cm_fornecedor_endereco_buscarultimocodigo.Transaction = tran
        Catch ex As Exception
            ' The connection is closed before returning, because no transaction exists yet that
            ' would need a rollback.
            Rotinas.fechar_cn(cn)

            retorno.Rows(0)("codigo") = 0
            retorno.Rows(0)("codigo2") = 0
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        ' All writes happen inside this Try, so an exception from any one of them sends control to
        ' the rollback below and none of the earlier writes survive.
        Try
            Dim r As DataRow

            ' A supplier code of 0 means the supplier does not exist yet. Any other value is taken
            ' as the codigo of an existing row to update.
            If wn_codigofornecedor = 0 Then
                ' An empty tbFornecedor throws here, inside the second Try, and ends as a
                ' rolled-back failure.
                r = tbFornecedor.Rows(0)
                cm_fornecedor_inserir.Parameters("prazao").Value = r("razao")
                cm_fornecedor_inserir.Parameters("pfantasia").Value = r("fantasia")
                cm_fornecedor_inserir.Parameters("pcod_pessoa").Value = r("cod_pessoa")
                cm_fornecedor_inserir.Parameters("pusarpedcompra").Value = r("usarpedcompra")
                cm_fornecedor_inserir.Parameters("pcontato").Value = r("contato")
                cm_fornecedor_inserir.Parameters("pobs").Value = r("obs")
                ' Today carries only the date part, which matches the Date parameter type.
                cm_fornecedor_inserir.Parameters("pdatacadastro").Value = Today
                ' Takes the codigo generated by this insert, in this session and scope, as the
                ' new supplier's code.
                ln_codigo = CInt(cm_fornecedor_inserir.ExecuteScalar())
            Else
                r = tbFornecedor.Rows(0)
                cm_fornecedor_atualizar.Parameters("prazao").Value = r("razao")
                cm_fornecedor_atualizar.Parameters("pfantasia").Value = r("fantasia")
                cm_fornecedor_atualizar.Parameters("pcod_pessoa").Value = r("cod_pessoa")
                cm_fornecedor_atualizar.Parameters("pusarpedcompra").Value = r("usarpedcompra")
                cm_fornecedor_atualizar.Parameters("pcontato").Value = r("contato")
                cm_fornecedor_atualizar.Parameters("pobs").Value = r("obs")
                cm_fornecedor_atualizar.Parameters("pcodigo").Value = wn_codigofornecedor
                cm_fornecedor_atualizar.ExecuteNonQuery()

                ' For example, if supplier 15 had three phones and tbFone now holds two rows, this
                ' delete followed by the phone loop leaves exactly those two.
                cm_fornecedor_fone_excluir.Parameters("pcod_fornecedor").Value = wn_codigofornecedor
                cm_fornecedor_fone_excluir.ExecuteNonQuery()

                cm_fornecedor_email_excluir.Parameters("pcod_fornecedor").Value = wn_codigofornecedor
                cm_fornecedor_email_excluir.ExecuteNonQuery()

                ' ln_codigo carries the supplier code for both branches, and every child insert
                ' below attaches its row to it.
                ln_codigo = wn_codigofornecedor
            End If

            For i = 0 To tbEndereco.Rows.Count - 1
                r = tbEndereco.Rows(i)
                ' A chave of -1 marks an address not yet saved. Any other value is used as the
                ' existing key in the update branch.
                If r("chave") = -1 Then
                    ' On the insert path this is the code just generated, so new addresses attach
                    ' to the new supplier.
                    cm_fornecedor_endereco_inserir.Parameters("pcod_fornecedor").Value = ln_codigo
                    cm_fornecedor_endereco_inserir.Parameters("pcodtipoendereco").Value = r("codtipoendereco")
                    cm_fornecedor_endereco_inserir.Parameters("pcep").Value = r("cep")
                    cm_fornecedor_endereco_inserir.Parameters("ptipologradouro").Value = r("tipologradouro")
                    cm_fornecedor_endereco_inserir.Parameters("plogradouro").Value = r("logradouro")
                    cm_fornecedor_endereco_inserir.Parameters("pnumero").Value = r("numero")
                    cm_fornecedor_endereco_inserir.Parameters("pcomplemento").Value = r("complemento")
                    cm_fornecedor_endereco_inserir.Parameters("pbairro").Value = r("bairro")
                    cm_fornecedor_endereco_inserir.Parameters("pcidade").Value = r("cidade")
                    cm_fornecedor_endereco_inserir.Parameters("pestado").Value = r("estado")
                    cm_fornecedor_endereco_inserir.Parameters("plinha1").Value = r("linha1")
                    cm_fornecedor_endereco_inserir.Parameters("pcidadeibge").Value = r("cidadeibge")
                    cm_fornecedor_endereco_inserir.Parameters("prazao").Value = r("razao")
                    cm_fornecedor_endereco_inserir.Parameters("pcnpj").Value = r("cnpj")
                    cm_fornecedor_endereco_inserir.Parameters("pie").Value = r("ie")
                    cm_fornecedor_endereco_inserir.Parameters("pcpf").Value = r("cpf")
                    cm_fornecedor_endereco_inserir.Parameters("prg").Value = r("rg")
                    cm_fornecedor_endereco_inserir.Parameters("pemail").Value = r("email")
                    cm_fornecedor_endereco_inserir.ExecuteNonQuery()
                Else
                    cm_fornecedor_endereco_atualizar.Parameters("pcodtipoendereco").Value = r("codtipoendereco")
                    cm_fornecedor_endereco_atualizar.Parameters("pcep").Value = r("cep")
                    cm_fornecedor_endereco_atualizar.Parameters("ptipologradouro").Value = r("tipologradouro")
                    cm_fornecedor_endereco_atualizar.Parameters("plogradouro").Value = r("logradouro")
                    cm_fornecedor_endereco_atualizar.Parameters("pnumero").Value = r("numero")
                    cm_fornecedor_endereco_atualizar.Parameters("pcomplemento").Value = r("complemento")
                    cm_fornecedor_endereco_atualizar.Parameters("pbairro").Value = r("bairro")
                    cm_fornecedor_endereco_atualizar.Parameters("pcidade").Value = r("cidade")
                    cm_fornecedor_endereco_atualizar.Parameters("pestado").Value = r("estado")
                    cm_fornecedor_endereco_atualizar.Parameters("plinha1").Value = r("linha1")
                    cm_fornecedor_endereco_atualizar.Parameters("pcidadeibge").Value = r("cidadeibge")
                    cm_fornecedor_endereco_atualizar.Parameters("prazao").Value = r("razao")
                    cm_fornecedor_endereco_atualizar.Parameters("pcnpj").Value = r("cnpj")
                    cm_fornecedor_endereco_atualizar.Parameters("pie").Value = r("ie")
                    cm_fornecedor_endereco_atualizar.Parameters("pcpf").Value = r("cpf")
                    cm_fornecedor_endereco_atualizar.Parameters("prg").Value = r("rg")
                    cm_fornecedor_endereco_atualizar.Parameters("pemail").Value = r("email")
                    ' If no address has this chave, the update affects zero rows and raises no
                    ' error, so the row is silently not saved.
                    cm_fornecedor_endereco_atualizar.Parameters("pchave").Value = r("chave")
                    cm_fornecedor_endereco_atualizar.ExecuteNonQuery()
                End If
            Next

            ' Phones carry no key and are always inserted. On the update path this is safe only
            ' because the delete above removed the old ones first.
            For i = 0 To tbFone.Rows.Count - 1
                r = tbFone.Rows(i)
                cm_fornecedor_fone_inserir.Parameters("pcod_fornecedor").Value = ln_codigo
                cm_fornecedor_fone_inserir.Parameters("pcodtipotelefone").Value = r("codtipotelefone")
                cm_fornecedor_fone_inserir.Parameters("ptelefone").Value = r("telefone")
                cm_fornecedor_fone_inserir.Parameters("pobs").Value = r("obs")
                cm_fornecedor_fone_inserir.ExecuteNonQuery()
            Next

            ' E-mails follow the same replace-by-reinsert rule as phones, and padrao is copied
            ' from each row as sent.
            For i = 0 To tbEmail.Rows.Count - 1
                r = tbEmail.Rows(i)
                cm_fornecedor_email_inserir.Parameters("pcod_fornecedor").Value = ln_codigo
                cm_fornecedor_email_inserir.Parameters("pinternet").Value = r("internet")
                cm_fornecedor_email_inserir.Parameters("pobs").Value = r("obs")
                cm_fornecedor_email_inserir.Parameters("ppadrao").Value = r("padrao")
                cm_fornecedor_email_inserir.ExecuteNonQuery()
            Next

            cm_fornecedor_endereco_buscarultimocodigo.Parameters("pcod_fornecedor").Value = ln_codigo
            ' If the supplier has no address at all, ExecuteScalar returns Nothing and CInt turns
            ' it into 0. For example, if addresses 40 and 41 exist and one new one is inserted as
            ' 42, codigo2 becomes 42.
            ln_codigo2 = CInt(cm_fornecedor_endereco_buscarultimocodigo.ExecuteScalar())

            ' Commit happens only after every write and the final read have succeeded.
            tran.Commit()

            Rotinas.fechar_cn(cn)

            ' On success codigo holds the supplier code, either the new identity or the one passed
            ' in, and vf is True.
            retorno.Rows(0)("codigo") = ln_codigo
            retorno.Rows(0)("codigo2") = ln_codigo2
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' The rollback is wrapped in its own Try because it can itself fail, for example when
            ' the connection has dropped. tran is always set here, because the first Try returns
            ' on any failure before assigning it.
            Try
                tran.Rollback()

                Rotinas.fechar_cn(cn)

                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("codigo2") = 0
                ' The message is built by mensagem_erro_comum from wn_registro and the exception
                ' text, so the caller gets the failure reason rather than a fixed text.
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                ' Even when the rollback fails, the connection is still closed and a fixed
                ' communication-error message is returned.
                Rotinas.fechar_cn(cn)
                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("codigo2") = 0
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try

        ' Both the success and the handled-failure outcomes of the second Try leave through this
        ' single return with the result row filled.
        Return retorno
    End Function

End Module
