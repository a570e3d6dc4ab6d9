' Saves one credit customer and the customer's dependent rows (addresses, phones, internet
' contacts and income records) to SQL Server inside a single transaction, and reports the outcome
' as a one-row table. Whether to insert or update is decided from the customer's code in the
' incoming DataSet. All SqlCommand objects are built and parameterised first, then the connection
' is opened and every command is enlisted in the same transaction. On insert a duplicate CPF/CNPJ
' check runs first, the new code is read back, and unlinked sales are attached to it. On update
' the old child rows are deleted, and in both cases the child rows are then re-inserted before the
' commit.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Net.Http.Headers
Imports System.ServiceModel
Imports System.Media


Partial Module WebServiceLocal

#Region "FrmClientesCrediario"

    ''' <summary>
    ''' ds must contain the tables clientes (only row 0 is read), clientes_enderecos,
    ''' clientes_fones, clientes_internet and clientes_renda, with the column names read below.
    ''' wn_codigoloja and wn_codusuario are written only on insert, as the store and user of
    ''' registration. Database failures inside the Try blocks are not thrown; they are reported
    ''' through the returned table's mensagem, codigo and vf fields.
    ''' </summary>
    Public Function frmClientesCrediario_SalvarCadastro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal ds As DataSet) As DataTable
        Dim cn As New SqlConnection
        ' The connection string is selected by wn_registro through string_conexao, so the same
        ' routine can target whichever database that key resolves to.
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result table is pre-filled with failure defaults (empty message, code 0, vf False),
        ' so each exit path only has to overwrite the fields that differ.
        Dim dt As New DataTable("retorno")

        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("codigo", GetType(Integer))
        dt.Columns.Add("vf", GetType(Boolean))

        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("codigo") = 0
        dt.Rows(0)("vf") = False

        ' A code of 0 marks a new customer ("I", insert); any other value marks an existing one
        ' ("A", update). For example, codigo 0 gives "I" and codigo 57 gives "A". Every later
        ' branch keys off this flag.
        Dim situacao As String = IIf(ds.Tables("clientes").Rows(0)("codigo") = 0, "I", "A")

        Dim cmdCli As New SqlCommand
        cmdCli.Connection = cn

        If situacao = "I" Then
            ' The batch appends select cast(scope_identity() as int), so ExecuteScalar on this
            ' command returns the identity generated by this insert. Only the insert sets
            ' cod_lojacadastro and cod_usuariocadastro.
            cmdCli.CommandText = "insert into clientes (nome,codpessoa,cpf,cnpj,codsexo,codecivil,nascimento,diames,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fonecelular,foneres,fonecom,email,datacadastro,cod_lojacadastro,obs,rg_numero,rg_data,rg_orgao,cpt,cptserie,nomeconjuge,cpfconjuge,nomepai,nomemae,cod_nacionalidade,naturalcidade,naturalestado,cod_escolaridade,cod_tiporesidencia,temporesidencia,valoraluguel,fantasia,contato,nascconjuge,qtdfilhos,obscrediario,celvalidado,dtcelvalidacao,cod_usuariocadastro,nomeamigo,foneamigo,contatocom) values (@pnome,@pcodpessoa,@pcpf,@pcnpj,@pcodsexo,@pcodecivil,@pnascimento,@pdiames,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pfonecelular,@pfoneres,@pfonecom,@pemail,@pdatacadastro,@pcod_lojacadastro,@pobs,@prg_numero,@prg_data,@prg_orgao,@pcpt,@pcptserie,@pnomeconjuge,@pcpfconjuge,@pnomepai,@pnomemae,@pcod_nacionalidade,@pnaturalcidade,@pnaturalestado,@pcod_escolaridade,@pcod_tiporesidencia,@ptemporesidencia,@pvaloraluguel,@pfantasia,@pcontato,@pnascconjuge,@pqtdfilhos,@pobscrediario,@pcelvalidado,@pdtcelvalidacao,@pcod_usuariocadastro,@pnomeamigo,@pfoneamigo,@pcontatocom); select cast(scope_identity() as int)"
        Else
            ' The update never changes cod_lojacadastro or cod_usuariocadastro, so the original
            ' registration store and user are kept. datacadastro is in the SET list, so an update
            ' also restamps it with the current time.
            cmdCli.CommandText = "update clientes set nome=@pnome,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj,codsexo=@pcodsexo,codecivil=@pcodecivil,nascimento=@pnascimento,diames=@pdiames,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,fonecelular=@pfonecelular,foneres=@pfoneres,fonecom=@pfonecom,email=@pemail,datacadastro=@pdatacadastro,obs=@pobs,rg_numero=@prg_numero,rg_data=@prg_data,rg_orgao=@prg_orgao,cpt=@pcpt,cptserie=@pcptserie,nomeconjuge=@pnomeconjuge,cpfconjuge=@pcpfconjuge,nomepai=@pnomepai,nomemae=@pnomemae,cod_nacionalidade=@pcod_nacionalidade,naturalcidade=@pnaturalcidade,naturalestado=@pnaturalestado,cod_escolaridade=@pcod_escolaridade,cod_tiporesidencia=@pcod_tiporesidencia,temporesidencia=@ptemporesidencia,valoraluguel=@pvaloraluguel,fantasia=@pfantasia,contato=@pcontato,nascconjuge=@pnascconjuge,qtdfilhos=@pqtdfilhos,obscrediario=@pobscrediario,celvalidado=@pcelvalidado,dtcelvalidacao=@pdtcelvalidacao,nomeamigo=@pnomeamigo,foneamigo=@pfoneamigo,contatocom=@pcontatocom where codigo=@pcodigo"
        End If

        ' The parameters shared by both statements are declared here, and their values are
        ' assigned from the row further down.
        cmdCli.Parameters.Add("pnome", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmdCli.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcodsexo", SqlDbType.Int)
        cmdCli.Parameters.Add("pcodecivil", SqlDbType.Int)
        cmdCli.Parameters.Add("pnascimento", SqlDbType.Date)
        cmdCli.Parameters.Add("pdiames", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcep", SqlDbType.VarChar)
        cmdCli.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmdCli.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pestado", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pfonecelular", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pfoneres", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pfonecom", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pemail", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
        cmdCli.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdCli.Parameters.Add("prg_numero", SqlDbType.VarChar)
        cmdCli.Parameters.Add("prg_data", SqlDbType.Date)
        cmdCli.Parameters.Add("prg_orgao", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcpt", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcptserie", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pnomeconjuge", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcpfconjuge", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pnomepai", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pnomemae", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcod_nacionalidade", SqlDbType.Int)
        cmdCli.Parameters.Add("pnaturalcidade", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pnaturalestado", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcod_escolaridade", SqlDbType.Int)
        cmdCli.Parameters.Add("pcod_tiporesidencia", SqlDbType.Int)
        cmdCli.Parameters.Add("ptemporesidencia", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pvaloraluguel", SqlDbType.Decimal)
        cmdCli.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcontato", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pnascconjuge", SqlDbType.Date)
        cmdCli.Parameters.Add("pqtdfilhos", SqlDbType.Int)
        cmdCli.Parameters.Add("pobscrediario", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcelvalidado", SqlDbType.Bit)
        cmdCli.Parameters.Add("pdtcelvalidacao", SqlDbType.Date)
        cmdCli.Parameters.Add("pnomeamigo", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pfoneamigo", SqlDbType.VarChar)
        cmdCli.Parameters.Add("pcontatocom", SqlDbType.VarChar)

        ' These extra parameters match only the statement that was chosen: pcodigo appears only in
        ' the update's WHERE clause, and the two registration codes appear only in the insert.
        If situacao = "A" Then
            cmdCli.Parameters.Add("pcodigo", SqlDbType.Int)
        Else
            cmdCli.Parameters.Add("pcod_lojacadastro", SqlDbType.Int)
            cmdCli.Parameters.Add("pcod_usuariocadastro", SqlDbType.Int)
        End If

        ' Each value is copied as-is from row 0. A DBNull in the DataSet therefore goes to the
        ' database as NULL, and a missing column makes Item throw before any connection is opened.
        With ds.Tables("clientes").Rows(0)
            cmdCli.Parameters("pnome").Value = .Item("nome")
            cmdCli.Parameters("pcodpessoa").Value = .Item("codpessoa")
            cmdCli.Parameters("pcpf").Value = .Item("cpf")
            cmdCli.Parameters("pcnpj").Value = .Item("cnpj")
            cmdCli.Parameters("pcodsexo").Value = .Item("codsexo")
            cmdCli.Parameters("pcodecivil").Value = .Item("codecivil")
            cmdCli.Parameters("pnascimento").Value = .Item("nascimento")
            cmdCli.Parameters("pdiames").Value = .Item("diames")
            cmdCli.Parameters("pcep").Value = .Item("cep")
            cmdCli.Parameters("ptipologradouro").Value = .Item("tipologradouro")
            cmdCli.Parameters("plogradouro").Value = .Item("logradouro")
            cmdCli.Parameters("pnumero").Value = .Item("numero")
            cmdCli.Parameters("pcomplemento").Value = .Item("complemento")
            cmdCli.Parameters("pbairro").Value = .Item("bairro")
            cmdCli.Parameters("pcidade").Value = .Item("cidade")
            cmdCli.Parameters("pestado").Value = .Item("estado")
            cmdCli.Parameters("pfonecelular").Value = .Item("fonecelular")
            cmdCli.Parameters("pfoneres").Value = .Item("foneres")
            cmdCli.Parameters("pfonecom").Value = .Item("fonecom")
            cmdCli.Parameters("pemail").Value = .Item("email")
            ' The registration timestamp comes from the local clock at save time, not from ds.
            cmdCli.Parameters("pdatacadastro").Value = Now
            cmdCli.Parameters("pobs").Value = .Item("obs")
            cmdCli.Parameters("prg_numero").Value = .Item("rg_numero")
            cmdCli.Parameters("prg_data").Value = .Item("rg_data")
            cmdCli.Parameters("prg_orgao").Value = .Item("rg_orgao")
            cmdCli.Parameters("pcpt").Value = .Item("cpt")
            cmdCli.Parameters("pcptserie").Value = .Item("cptserie")
            cmdCli.Parameters("pnomeconjuge").Value = .Item("nomeconjuge")
            cmdCli.Parameters("pcpfconjuge").Value = .Item("cpfconjuge")
            cmdCli.Parameters("pnomepai").Value = .Item("nomepai")
            cmdCli.Parameters("pnomemae").Value = .Item("nomemae")
            cmdCli.Parameters("pcod_nacionalidade").Value = .Item("cod_nacionalidade")
            cmdCli.Parameters("pnaturalcidade").Value = .Item("naturalcidade")
            cmdCli.Parameters("pnaturalestado").Value = .Item("naturalestado")
            cmdCli.Parameters("pcod_escolaridade").Value = .Item("cod_escolaridade")
            cmdCli.Parameters("pcod_tiporesidencia").Value = .Item("cod_tiporesidencia")
            cmdCli.Parameters("ptemporesidencia").Value = .Item("temporesidencia")
            cmdCli.Parameters("pvaloraluguel").Value = .Item("valoraluguel")
            cmdCli.Parameters("pfantasia").Value = .Item("fantasia")
            cmdCli.Parameters("pcontato").Value = .Item("contato")
            cmdCli.Parameters("pnascconjuge").Value = .Item("nascconjuge")
            cmdCli.Parameters("pqtdfilhos").Value = .Item("qtdfilhos")
            cmdCli.Parameters("pobscrediario").Value = .Item("obscrediario")
            cmdCli.Parameters("pcelvalidado").Value = .Item("celvalidado")
            cmdCli.Parameters("pdtcelvalidacao").Value = .Item("dtcelvalidacao")
            cmdCli.Parameters("pnomeamigo").Value = .Item("nomeamigo")
            cmdCli.Parameters("pfoneamigo").Value = .Item("foneamigo")
            cmdCli.Parameters("pcontatocom").Value = .Item("contatocom")

            If situacao = "A" Then
                cmdCli.Parameters("pcodigo").Value = .Item("codigo")
            Else
                ' The store and user come from the caller's arguments rather than from the
                ' DataSet.
                cmdCli.Parameters("pcod_lojacadastro").Value = wn_codigoloja
                cmdCli.Parameters("pcod_usuariocadastro").Value = wn_codusuario
            End If
        End With


        Dim cmdVerificarCadastro As New SqlCommand
        cmdVerificarCadastro.Connection = cn

        ' The duplicate check keys on CPF when codpessoa is 1 and on CNPJ for any other value. For
        ' example, codpessoa 2 searches by cnpj. The count is executed only on insert.
        If ds.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            cmdVerificarCadastro.CommandText = "select count(codigo) from clientes where cpf=@pcpf"

            cmdVerificarCadastro.Parameters.Add("pcpf", SqlDbType.VarChar)
            cmdVerificarCadastro.Parameters("pcpf").Value = ds.Tables("clientes").Rows(0)("cpf")
        Else
            cmdVerificarCadastro.CommandText = "select count(codigo) from clientes where cnpj=@pcnpj"

            cmdVerificarCadastro.Parameters.Add("pcnpj", SqlDbType.VarChar)
            cmdVerificarCadastro.Parameters("pcnpj").Value = ds.Tables("clientes").Rows(0)("cnpj")
        End If

        Dim cmdVendassCodigoCliente As New SqlCommand
        cmdVendassCodigoCliente.Connection = cn

        ' Earlier sales that were recorded with the customer's document but no customer code get
        ' linked to the new code. The codcliente is null filter leaves sales that are already
        ' linked untouched. Both values are filled only after the insert returns the code.
        cmdVendassCodigoCliente.CommandText = "update venda_cabec set codcliente=@pcodcliente where cpfcnpj=@pcpfcnpj and codcliente is null"

        cmdVendassCodigoCliente.Parameters.Add("pcodcliente", SqlDbType.Int)
        cmdVendassCodigoCliente.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)

        ' The delete commands are bound to ds's codigo now, but they run only on update, where
        ' that code is the existing customer's key.
        Dim cmdDeleteClientesEnderecos As New SqlCommand
        cmdDeleteClientesEnderecos.Connection = cn

        cmdDeleteClientesEnderecos.CommandText = "delete from clientes_enderecos where codcli=@pcodcli"

        cmdDeleteClientesEnderecos.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDeleteClientesEnderecos.Parameters("pcodcli").Value = ds.Tables("clientes").Rows(0)("codigo")

        Dim cmdClientesEnderecos As New SqlCommand
        cmdClientesEnderecos.Connection = cn

        ' A single command is reused for every address row: its parameter values are overwritten
        ' on each loop pass before execution.
        cmdClientesEnderecos.CommandText = "insert into clientes_enderecos (codcli,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,obs) values (@pcodcli,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pobs)"

        cmdClientesEnderecos.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdClientesEnderecos.Parameters.Add("pcodtipoendereco", SqlDbType.Int)
        cmdClientesEnderecos.Parameters.Add("pcep", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("pestado", SqlDbType.VarChar)
        cmdClientesEnderecos.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmdDeleteClientesFones As New SqlCommand
        cmdDeleteClientesFones.Connection = cn

        cmdDeleteClientesFones.CommandText = "delete from clientes_fones where codcli=@pcodcli"

        cmdDeleteClientesFones.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDeleteClientesFones.Parameters("pcodcli").Value = ds.Tables("clientes").Rows(0)("codigo")

        Dim cmdClientesFone As New SqlCommand
        cmdClientesFone.Connection = cn

        cmdClientesFone.CommandText = "insert into clientes_fones (codcli,codtipofone,fone,obs) values (@pcodcli,@pcodtipofone,@pfone,@pobs)"

        cmdClientesFone.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdClientesFone.Parameters.Add("pcodtipofone", SqlDbType.Int)
        cmdClientesFone.Parameters.Add("pfone", SqlDbType.VarChar)
        cmdClientesFone.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmdDeleteClientesInternet As New SqlCommand
        cmdDeleteClientesInternet.Connection = cn

        cmdDeleteClientesInternet.CommandText = "delete from clientes_internet where codcli=@pcodcli"

        cmdDeleteClientesInternet.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDeleteClientesInternet.Parameters("pcodcli").Value = ds.Tables("clientes").Rows(0)("codigo")

        Dim cmdClientesInternet As New SqlCommand
        cmdClientesInternet.Connection = cn

        cmdClientesInternet.CommandText = "insert into clientes_internet (codcli,internet,obs) values (@pcodcli,@pinternet,@pobs)"

        cmdClientesInternet.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdClientesInternet.Parameters.Add("pinternet", SqlDbType.VarChar)
        cmdClientesInternet.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmdDeleteClientesRenda As New SqlCommand
        cmdDeleteClientesRenda.Connection = cn

        cmdDeleteClientesRenda.CommandText = "delete from clientes_renda where codcli=@pcodcli"

        cmdDeleteClientesRenda.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDeleteClientesRenda.Parameters("pcodcli").Value = ds.Tables("clientes").Rows(0)("codigo")

        Dim cmdClientesRenda As New SqlCommand
        cmdClientesRenda.Connection = cn

        cmdClientesRenda.CommandText = "insert into clientes_renda (codcli,codtipotrabalho,codtiporenda,codcomprovante,valor,obs) values (@pcodcli,@pcodtipotrabalho,@pcodtiporenda,@pcodcomprovante,@pvalor,@pobs)"

        cmdClientesRenda.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdClientesRenda.Parameters.Add("pcodtipotrabalho", SqlDbType.Int)
        cmdClientesRenda.Parameters.Add("pcodtiporenda", SqlDbType.Int)
        cmdClientesRenda.Parameters.Add("pcodcomprovante", SqlDbType.Int)
        cmdClientesRenda.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdClientesRenda.Parameters.Add("pobs", SqlDbType.VarChar)

        ' vcodigocliente becomes the foreign key for all child rows. vqtdcadastromesmocpf stays 0
        ' on update because the count is skipped, so the duplicate branch can only trigger on
        ' insert.
        Dim vcodigocliente As Integer = 0
        Dim vqtdcadastromesmocpf As Integer = 0

        Dim ts As SqlTransaction

        Try
            ' A SqlCommand run on a connection that has a pending local transaction must have that
            ' transaction assigned, or SqlClient throws InvalidOperationException. This is why
            ' every command is enlisted right after BeginTransaction.
            Call abrir_cnSQL(cn)

            ts = cn.BeginTransaction

            cmdCli.Transaction = ts

            cmdVerificarCadastro.Transaction = ts
            cmdVendassCodigoCliente.Transaction = ts
            cmdDeleteClientesEnderecos.Transaction = ts
            cmdClientesEnderecos.Transaction = ts
            cmdDeleteClientesFones.Transaction = ts
            cmdClientesFone.Transaction = ts
            cmdDeleteClientesInternet.Transaction = ts
            cmdClientesInternet.Transaction = ts
            cmdDeleteClientesRenda.Transaction = ts
            cmdClientesRenda.Transaction = ts

        Catch ex As Exception
            ' If opening or beginning the transaction fails, nothing has been written. The
            ' connection is closed and a fixed connection-failure message is returned.
            Call fechar_cn(cn)

            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("codigo") = 0
            dt.Rows(0)("vf") = False

            Return dt
        End Try

        Try
            If situacao = "I" Then
                ' The count result is converted implicitly to Integer. Any match on the chosen
                ' document counts as a duplicate.
                vqtdcadastromesmocpf = cmdVerificarCadastro.ExecuteScalar
            End If

            ' The rollback discards a transaction that has not written anything yet. The caller
            ' receives the duplicate message with vf False and code 0.
            If (vqtdcadastromesmocpf > 0) Then
                ts.Rollback()
                Call fechar_cn(cn)

                dt.Rows(0)("mensagem") = "CLIENTE JÁ FOI CADASTRADO POR OUTRO USUÁRIO."
                dt.Rows(0)("codigo") = 0
                dt.Rows(0)("vf") = False
            Else
                ' On insert this creates the row. On update it overwrites every listed column with
                ' the values from ds. The insert returns the new customer's code.
                Dim wo_codigonovo As Object = cmdCli.ExecuteScalar

                ' On insert, the identity returned by the insert batch becomes the key; on update,
                ' the key already present in ds is reused.
                If situacao = "I" Then
                    'busco o codigo do cliente que foi cadastrado
                    vcodigocliente = wo_codigonovo

                    'atualizar os codigos das vendas que foram efetuadas mas não tem codigo de cliente
                    cmdVendassCodigoCliente.Parameters("pcodcliente").Value = vcodigocliente
                    ' The document used to match sales follows the same codpessoa rule as the
                    ' duplicate check: CPF for 1, CNPJ otherwise.
                    cmdVendassCodigoCliente.Parameters("pcpfcnpj").Value = IIf(ds.Tables("clientes").Rows(0)("codpessoa") = 1, ds.Tables("clientes").Rows(0)("cpf"), ds.Tables("clientes").Rows(0)("cnpj"))
                    cmdVendassCodigoCliente.ExecuteNonQuery()
                Else
                    'como já é um codigo de cadastro já existente, basta pegar o numero do codigo para as inclusões desta tabela
                    vcodigocliente = ds.Tables("clientes").Rows(0)("codigo")

                    'deleta todos os enderecos do cliente
                    cmdDeleteClientesEnderecos.ExecuteNonQuery()

                    'deleta todos os fones do cliente
                    cmdDeleteClientesFones.ExecuteNonQuery()

                    'deleta todos os internets do cliente
                    cmdDeleteClientesInternet.ExecuteNonQuery()

                    'deleta todos os rendas do cliente
                    cmdDeleteClientesRenda.ExecuteNonQuery()
                End If

                ' Child rows are inserted only after the deletes above. Reversing the order would
                ' wipe out the rows just written. An empty child table inserts nothing, which on
                ' update leaves that customer with no rows of that kind.
                For n As Integer = 0 To ds.Tables("clientes_enderecos").Rows.Count - 1
                    With ds.Tables("clientes_enderecos").Rows(n)
                        cmdClientesEnderecos.Parameters("pcodcli").Value = vcodigocliente
                        cmdClientesEnderecos.Parameters("pcodtipoendereco").Value = .Item("codtipoendereco")
                        cmdClientesEnderecos.Parameters("pcep").Value = .Item("cep")
                        cmdClientesEnderecos.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                        cmdClientesEnderecos.Parameters("plogradouro").Value = .Item("logradouro")
                        cmdClientesEnderecos.Parameters("pnumero").Value = .Item("numero")
                        cmdClientesEnderecos.Parameters("pcomplemento").Value = .Item("complemento")
                        cmdClientesEnderecos.Parameters("pbairro").Value = .Item("bairro")
                        cmdClientesEnderecos.Parameters("pcidade").Value = .Item("cidade")
                        cmdClientesEnderecos.Parameters("pestado").Value = .Item("estado")
                        cmdClientesEnderecos.Parameters("pobs").Value = .Item("obs")
                        cmdClientesEnderecos.ExecuteNonQuery()
                    End With
                Next

                ' Phones are written the same way, each row tied to vcodigocliente.
                For n As Integer = 0 To ds.Tables("clientes_fones").Rows.Count - 1
                    With ds.Tables("clientes_fones").Rows(n)
                        cmdClientesFone.Parameters("pcodcli").Value = vcodigocliente
                        cmdClientesFone.Parameters("pcodtipofone").Value = .Item("codtipofone")
                        cmdClientesFone.Parameters("pfone").Value = .Item("fone")
                        cmdClientesFone.Parameters("pobs").Value = .Item("obs")
                        cmdClientesFone.ExecuteNonQuery()
                    End With
                Next

                ' Internet contacts follow the same pattern: one insert per row in
                ' clientes_internet.
                For n As Integer = 0 To ds.Tables("clientes_internet").Rows.Count - 1
                    With ds.Tables("clientes_internet").Rows(n)
                        cmdClientesInternet.Parameters("pcodcli").Value = vcodigocliente
                        cmdClientesInternet.Parameters("pinternet").Value = .Item("internet")
                        cmdClientesInternet.Parameters("pobs").Value = .Item("obs")
                        cmdClientesInternet.ExecuteNonQuery()
                    End With
                Next

                ' Income rows carry work type, income type, proof code and a decimal value per
                ' row.
                For n As Integer = 0 To ds.Tables("clientes_renda").Rows.Count - 1
                    With ds.Tables("clientes_renda").Rows(n)
                        cmdClientesRenda.Parameters("pcodcli").Value = vcodigocliente
                        cmdClientesRenda.Parameters("pcodtipotrabalho").Value = .Item("codtipotrabalho")
                        cmdClientesRenda.Parameters("pcodtiporenda").Value = .Item("codtiporenda")
                        cmdClientesRenda.Parameters("pcodcomprovante").Value = .Item("codcomprovante")
                        cmdClientesRenda.Parameters("pvalor").Value = .Item("valor")
                        cmdClientesRenda.Parameters("pobs").Value = .Item("obs")
                        cmdClientesRenda.ExecuteNonQuery()
                    End With
                Next

                ' The commit happens only after the master row and all child rows succeed. Any
                ' exception before this point jumps to the Catch and rolls back, so the customer
                ' and the child rows are saved together or not at all.
                ts.Commit()
                Call fechar_cn(cn)

                dt.Rows(0)("mensagem") = ""
                ' On success, codigo holds the new identity (insert) or the existing code
                ' (update), and vf True tells the caller the save succeeded.
                dt.Rows(0)("codigo") = vcodigocliente
                dt.Rows(0)("vf") = True
            End If
        Catch ex As Exception
            ' A failure mid-save rolls back and returns the exception text. The inner Try covers
            ' the case where the rollback itself throws, such as when the connection has dropped;
            ' the connection is still closed and a generic communication message is returned
            ' instead.
            Try
                ts.Rollback()
                Call fechar_cn(cn)

                dt.Rows(0)("mensagem") = ex.Message
                dt.Rows(0)("codigo") = 0
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("codigo") = 0
                dt.Rows(0)("vf") = False
            End Try
        End Try

        ' Both the duplicate path and the success path reach this return with the fields they set
        ' above, as do the paths handled by the Catch.
        Return dt
    End Function

#End Region

End Module
