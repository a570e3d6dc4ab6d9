' Saves marketplace listing data for a product model and its colour variants, and reads a stock
' summary for marketplace selection. Each function builds a SqlConnection from
' string_conexao(wn_registro) and prepares its parameterised commands before opening anything. The
' two write functions open the connection and begin a transaction in a first Try block, which
' returns a fixed connection message on failure. They then run every write in a second Try that
' either commits or rolls back, so a failing step leaves none of the function's changes in the
' database. Both report through a one-row retorno table: mensagem, vf as the success flag, and
' codigo where the caller needs the new listing code. The stock query instead returns a plain
' DataTable, which is left with no columns when the query fails.
Imports System.Data
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Creates or updates one mp_modelo listing from row 0 of tbMPmodelo, rebuilds its colour rows
    ''' from tbMPmodelocor, and stores photo links per colour. It marks the base model and each
    ''' colour as ativomp=1 and can queue the colour's products in mp_autofilaestoque.
    ''' wn_codigomodelomp = 0 selects insert, and any other value is the listing code to update. For
    ''' example, an insert whose scope_identity is 57 writes 57 as cod_modelomp on every colour row
    ''' and returns codigo 57 with vf True.
    ''' </summary>
    Public Function frmMP_InserirAlterarProduto(wn_registro As Integer, wn_codigomodelo As Integer, wn_codigomodelomp As Integer, tbMPmodelo As DataTable, tbMPmodelocor As DataTable, wl_estoqueautomatico As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = Webservicelocal.string_conexao(wn_registro)
        ' The single result row starts as a failure (empty message, vf False, codigo 0), and every
        ' exit path below overwrites all three fields.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0
        Dim cm_modelo As New SqlCommand
        cm_modelo.Connection = cn
        ' Only the insert sets cod_modelo, taken from tbMPmodelo; the update keeps the stored
        ' cod_modelo, resets atualizado to 0 and locates the row by codigo = wn_codigomodelomp.
        If wn_codigomodelomp = 0 Then
            ' The trailing select cast(scope_identity() as int) makes ExecuteScalar return the
            ' identity created by this insert as an Integer, which becomes n_codigomp.
            cm_modelo.CommandText = "insert into mp_modelo (cod_modelo,produtomp,descricaomp,marca,genero,categoria,modelo,categoria1,categoria2,categoria3,garantia,garantiadescr,comprimento,largura,altura,peso,cod_atrib01,cod_atrib02,cod_atrib03,cod_atrib04,cod_atrib05,cod_atrib06,cod_atrib07,cod_atrib08,cest) values (@pcod_modelo,@pprodutomp,@pdescricaomp,@pmarca,@pgenero,@pcategoria,@pmodelo,@pcategoria1,@pcategoria2,@pcategoria3,@pgarantia,@pgarantiadescr,@pcomprimento,@plargura,@paltura,@ppeso,@pcod_atrib01,@pcod_atrib02,@pcod_atrib03,@pcod_atrib04,@pcod_atrib05,@pcod_atrib06,@pcod_atrib07,@pcod_atrib08,@pcest); select cast(scope_identity() as int)"
            cm_modelo.Parameters.Add("pcod_modelo", SqlDbType.Int)
            ' With an empty tbMPmodelo, Rows(0) raises here, before any Try, so the exception
            ' reaches the caller instead of being turned into a retorno message.
            cm_modelo.Parameters("pcod_modelo").Value = tbMPmodelo.Rows(0)("cod_modelo")
        Else
            cm_modelo.CommandText = "update mp_modelo set atualizado=0,produtomp=@pprodutomp,descricaomp=@pdescricaomp,marca=@pmarca,genero=@pgenero,categoria=@pcategoria,modelo=@pmodelo,categoria1=@pcategoria1,categoria2=@pcategoria2,categoria3=@pcategoria3,garantia=@pgarantia,garantiadescr=@pgarantiadescr,comprimento=@pcomprimento,largura=@plargura,altura=@paltura,peso=@ppeso,cod_atrib01=@pcod_atrib01,cod_atrib02=@pcod_atrib02,cod_atrib03=@pcod_atrib03,cod_atrib04=@pcod_atrib04,cod_atrib05=@pcod_atrib05,cod_atrib06=@pcod_atrib06,cod_atrib07=@pcod_atrib07,cod_atrib08=@pcod_atrib08,cest=@pcest where codigo=@pcodigo"
            cm_modelo.Parameters.Add("pcodigo", SqlDbType.Int)
            cm_modelo.Parameters("pcodigo").Value = wn_codigomodelomp
        End If
        ' These parameters are shared by both statements, so each name must appear as a
        ' placeholder in whichever CommandText was chosen above.
        cm_modelo.Parameters.Add("pprodutomp", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pdescricaomp", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pmarca", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pgenero", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pcategoria", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pmodelo", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pcategoria1", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pcategoria2", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pcategoria3", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pgarantia", SqlDbType.Int)
        cm_modelo.Parameters.Add("pgarantiadescr", SqlDbType.VarChar)
        cm_modelo.Parameters.Add("pcomprimento", SqlDbType.Int)
        cm_modelo.Parameters.Add("plargura", SqlDbType.Int)
        cm_modelo.Parameters.Add("paltura", SqlDbType.Int)
        cm_modelo.Parameters.Add("ppeso", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib01", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib02", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib03", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib04", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib05", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib06", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib07", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcod_atrib08", SqlDbType.Int)
        cm_modelo.Parameters.Add("pcest", SqlDbType.VarChar)
        ' Values are copied from the row unchanged; a DBNull in a column is sent as SQL NULL, and
        ' conversion to the declared SqlDbType happens only at execution.
        With tbMPmodelo.Rows(0)
            cm_modelo.Parameters("pprodutomp").Value = .Item("produtomp")
            cm_modelo.Parameters("pdescricaomp").Value = .Item("descricaomp")
            cm_modelo.Parameters("pmarca").Value = .Item("marca")
            cm_modelo.Parameters("pgenero").Value = .Item("genero")
            cm_modelo.Parameters("pcategoria").Value = .Item("categoria")
            cm_modelo.Parameters("pmodelo").Value = .Item("modelo")
            cm_modelo.Parameters("pcategoria1").Value = .Item("categoria1")
            cm_modelo.Parameters("pcategoria2").Value = .Item("categoria2")
            cm_modelo.Parameters("pcategoria3").Value = .Item("categoria3")
            cm_modelo.Parameters("pgarantia").Value = .Item("garantia")
            cm_modelo.Parameters("pgarantiadescr").Value = .Item("garantiadescr")
            cm_modelo.Parameters("pcomprimento").Value = .Item("comprimento")
            cm_modelo.Parameters("plargura").Value = .Item("largura")
            cm_modelo.Parameters("paltura").Value = .Item("altura")
            cm_modelo.Parameters("ppeso").Value = .Item("peso")
            cm_modelo.Parameters("pcod_atrib01").Value = .Item("cod_atrib01")
            cm_modelo.Parameters("pcod_atrib02").Value = .Item("cod_atrib02")
            cm_modelo.Parameters("pcod_atrib03").Value = .Item("cod_atrib03")
            cm_modelo.Parameters("pcod_atrib04").Value = .Item("cod_atrib04")
            cm_modelo.Parameters("pcod_atrib05").Value = .Item("cod_atrib05")
            cm_modelo.Parameters("pcod_atrib06").Value = .Item("cod_atrib06")
            cm_modelo.Parameters("pcod_atrib07").Value = .Item("cod_atrib07")
            cm_modelo.Parameters("pcod_atrib08").Value = .Item("cod_atrib08")
            cm_modelo.Parameters("pcest").Value = .Item("cest")
        End With
        'deletar as cores da MP
        Dim cm_delcor As New SqlCommand
        cm_delcor.Connection = cn
        ' Runs only on the update path; removing every existing colour row of the listing lets the
        ' loop re-insert the full set without duplicates.
        cm_delcor.CommandText = "delete from mp_modelo_cor where cod_modelomp=@pcod_modelomp"
        cm_delcor.Parameters.Add("pcod_modelomp", SqlDbType.Int)
        cm_delcor.Parameters("pcod_modelomp").Value = wn_codigomodelomp

        Dim cm_cormp As New SqlCommand
        cm_cormp.Connection = cn
        ' Executed once per tbMPmodelocor row; cod_modelomp is assigned inside the loop because on
        ' insert the listing code is known only after cm_modelo runs.
        cm_cormp.CommandText = "insert into mp_modelo_cor (cod_modelocor,cod_modelomp,cormp,preco,precoesp,padrao,novoestoque,skucorantigo) values (@pcod_modelocor,@pcod_modelomp,@pcormp,@ppreco,@pprecoesp,@ppadrao,@pnovoestoque,@pskucorantigo)"
        cm_cormp.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cm_cormp.Parameters.Add("pcod_modelomp", SqlDbType.Int)
        cm_cormp.Parameters.Add("pcormp", SqlDbType.VarChar)
        cm_cormp.Parameters.Add("ppreco", SqlDbType.Decimal)
        cm_cormp.Parameters.Add("pprecoesp", SqlDbType.Decimal)
        cm_cormp.Parameters.Add("ppadrao", SqlDbType.Bit)
        cm_cormp.Parameters.Add("pnovoestoque", SqlDbType.Bit)
        cm_cormp.Parameters.Add("pskucorantigo", SqlDbType.VarChar)

        Dim cm_selectimgmp As New SqlCommand
        cm_selectimgmp.Connection = cn
        ' Finds the photo row of a colour; only the first returned codigo is used, so at most one
        ' photo row per colour is updated.
        cm_selectimgmp.CommandText = "select codigo from modelo_cor_fotos where cod_modelocor=@pcod_modelocor"
        cm_selectimgmp.Parameters.Add("pcod_modelocor", SqlDbType.Int)

        Dim cm_insertimgmp As New SqlCommand
        cm_insertimgmp.Connection = cn
        ' Used when the colour has no photo row yet; all ten link columns come from the same
        ' tbMPmodelocor row.
        cm_insertimgmp.CommandText = "insert into modelo_cor_fotos (cod_modelocor,linkimg01,linkimg02,linkimg03,linkimg04,linkimg05,linkimg06,linkimg07,linkimg08,linkimg09,linkimg10) values (@pcod_modelocor,@plinkimg01,@plinkimg02,@plinkimg03,@plinkimg04,@plinkimg05,@plinkimg06,@plinkimg07,@plinkimg08,@plinkimg09,@plinkimg10)"
        cm_insertimgmp.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cm_insertimgmp.Parameters.Add("plinkimg01", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg02", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg03", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg04", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg05", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg06", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg07", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg08", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg09", SqlDbType.VarChar)
        cm_insertimgmp.Parameters.Add("plinkimg10", SqlDbType.VarChar)

        Dim cm_updateimgmp As New SqlCommand
        cm_updateimgmp.Connection = cn
        ' Used when a photo row already exists, overwriting all ten links of the row found by
        ' cm_selectimgmp.
        cm_updateimgmp.CommandText = "update modelo_cor_fotos set linkimg01=@plinkimg01,linkimg02=@plinkimg02,linkimg03=@plinkimg03,linkimg04=@plinkimg04,linkimg05=@plinkimg05,linkimg06=@plinkimg06,linkimg07=@plinkimg07,linkimg08=@plinkimg08,linkimg09=@plinkimg09,linkimg10=@plinkimg10 where codigo=@pcodigo"
        cm_updateimgmp.Parameters.Add("plinkimg01", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg02", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg03", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg04", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg05", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg06", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg07", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg08", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg09", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("plinkimg10", SqlDbType.VarChar)
        cm_updateimgmp.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_updatemodelo As New SqlCommand
        cm_updatemodelo.Connection = cn
        ' Flags the base model (wn_codigomodelo, not the listing code) as active on the
        ' marketplace; it runs first inside the transaction.
        cm_updatemodelo.CommandText = "update modelo set ativomp=1 where codigo=@pcodigo"
        cm_updatemodelo.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_updatemodelo.Parameters("pcodigo").Value = wn_codigomodelo

        Dim cm_updatemodelocor As New SqlCommand
        cm_updatemodelocor.Connection = cn
        ' The colour code is bound per iteration, so each colour of tbMPmodelocor is flagged
        ' active.
        cm_updatemodelocor.CommandText = "update modelo_cor set ativomp=1 where codigo=@pcodigo"
        cm_updatemodelocor.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_insautofila As New SqlCommand
        cm_insautofila.Connection = cn
        ' Each execution adds one product code to the automatic stock queue; nothing here prevents
        ' the same product being queued more than once across calls.
        cm_insautofila.CommandText = "insert into mp_autofilaestoque (cod_produto) values (@pcod_produto)"
        cm_insautofila.Parameters.Add("pcod_produto", SqlDbType.Int)
        ' Reused for every colour that needs queuing; it is cleared before each Fill so product
        ' codes of an earlier colour are not queued again.
        Dim tbskufilhocor As New DataTable("skufilhocor")
        Dim cm_selectprodutomp As New SqlCommand
        cm_selectprodutomp.Connection = cn
        cm_selectprodutomp.CommandText = "select produto.codigo from produto where cod_modelocor = @pcod_modelocor"
        cm_selectprodutomp.Parameters.Add("pcod_modelocor", SqlDbType.Int)

        ' trans stays unassigned if opening fails, but that path returns early, so the rollback in
        ' the later Catch always has a transaction.
        Dim trans As SqlTransaction
        Dim n_codigomp As Integer = 0
        Dim i, o As Integer
        Dim dr As SqlDataReader
        Dim ln_codigoimg As Integer = 0
        Try
            ' Every command must be enlisted in trans: SqlClient rejects executing a command on a
            ' connection with a pending local transaction when the command's Transaction is not
            ' set.
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm_modelo.Transaction = trans
            cm_delcor.Transaction = trans
            cm_cormp.Transaction = trans
            cm_selectimgmp.Transaction = trans
            cm_insertimgmp.Transaction = trans
            cm_updateimgmp.Transaction = trans
            cm_updatemodelo.Transaction = trans
            cm_updatemodelocor.Transaction = trans
            cm_insautofila.Transaction = trans
            cm_selectprodutomp.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            tb.Rows(0)("codigo") = 0
            Return tb
        End Try
        Try
            ' The base model flag, the listing write and the colour loop all share one
            ' transaction, so a failure in any colour also undoes the listing and model changes.
            cm_updatemodelo.ExecuteNonQuery()
            If wn_codigomodelomp = 0 Then
                ' On insert, the command returns the new listing's code (scope_identity).
                n_codigomp = cm_modelo.ExecuteScalar
            Else
                ' The update path reuses the passed listing code, then deletes the old colours
                ' before the loop inserts the new ones.
                cm_modelo.ExecuteNonQuery()
                n_codigomp = wn_codigomodelomp
                cm_delcor.ExecuteNonQuery()
            End If
            ' An empty tbMPmodelocor inserts no colours; on update this leaves the listing with no
            ' colour rows, since all were deleted above.
            For i = 0 To tbMPmodelocor.Rows.Count - 1
                With tbMPmodelocor.Rows(i)
                    cm_cormp.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                    cm_cormp.Parameters("pcod_modelomp").Value = n_codigomp
                    cm_cormp.Parameters("pcormp").Value = .Item("cormp")
                    cm_cormp.Parameters("ppreco").Value = .Item("preco")
                    cm_cormp.Parameters("pprecoesp").Value = .Item("precoesp")
                    cm_cormp.Parameters("ppadrao").Value = .Item("padrao")
                    cm_cormp.Parameters("pnovoestoque").Value = .Item("novoestoque")
                    cm_cormp.Parameters("pskucorantigo").Value = .Item("skucorantigo")
                    cm_cormp.ExecuteNonQuery()

                    ' Marks the source colour active for the marketplace, keyed by the colour's
                    ' own code, not by the listing code.
                    cm_updatemodelocor.Parameters("pcodigo").Value = .Item("cod_modelocor")
                    cm_updatemodelocor.ExecuteNonQuery()

                    ' imagens cor Mp
                    ln_codigoimg = 0
                    cm_selectimgmp.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                    ' The reader must be closed before the next command runs, because the
                    ' connection cannot run another command while a reader is open on it unless
                    ' multiple active result sets are enabled.
                    dr = cm_selectimgmp.ExecuteReader
                    If dr.Read Then
                        ln_codigoimg = dr.GetInt32(0)
                    End If
                    dr.Close()
                    ' Zero here means the select returned no row, so an insert is chosen;
                    ' otherwise that codigo drives the update.
                    If ln_codigoimg = 0 Then
                        cm_insertimgmp.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                        cm_insertimgmp.Parameters("plinkimg01").Value = .Item("linkimg01")
                        cm_insertimgmp.Parameters("plinkimg02").Value = .Item("linkimg02")
                        cm_insertimgmp.Parameters("plinkimg03").Value = .Item("linkimg03")
                        cm_insertimgmp.Parameters("plinkimg04").Value = .Item("linkimg04")
                        cm_insertimgmp.Parameters("plinkimg05").Value = .Item("linkimg05")
                        cm_insertimgmp.Parameters("plinkimg06").Value = .Item("linkimg06")
                        cm_insertimgmp.Parameters("plinkimg07").Value = .Item("linkimg07")
                        cm_insertimgmp.Parameters("plinkimg08").Value = .Item("linkimg08")
                        cm_insertimgmp.Parameters("plinkimg09").Value = .Item("linkimg09")
                        cm_insertimgmp.Parameters("plinkimg10").Value = .Item("linkimg10")
                        cm_insertimgmp.ExecuteNonQuery()
                    Else
                        cm_updateimgmp.Parameters("plinkimg01").Value = .Item("linkimg01")
                        cm_updateimgmp.Parameters("plinkimg02").Value = .Item("linkimg02")
                        cm_updateimgmp.Parameters("plinkimg03").Value = .Item("linkimg03")
                        cm_updateimgmp.Parameters("plinkimg04").Value = .Item("linkimg04")
                        cm_updateimgmp.Parameters("plinkimg05").Value = .Item("linkimg05")
                        cm_updateimgmp.Parameters("plinkimg06").Value = .Item("linkimg06")
                        cm_updateimgmp.Parameters("plinkimg07").Value = .Item("linkimg07")
                        cm_updateimgmp.Parameters("plinkimg08").Value = .Item("linkimg08")
                        cm_updateimgmp.Parameters("plinkimg09").Value = .Item("linkimg09")
                        cm_updateimgmp.Parameters("plinkimg10").Value = .Item("linkimg10")
                        cm_updateimgmp.Parameters("pcodigo").Value = ln_codigoimg
                        cm_updateimgmp.ExecuteNonQuery()
                    End If

                    ' Queuing needs both the global wl_estoqueautomatico switch and the colour's
                    ' novoestoque flag; a colour with novoestoque False queues nothing.
                    If wl_estoqueautomatico = True Then 'criar auto fila
                        If .Item("novoestoque") = True Then
                            tbskufilhocor.Rows.Clear()
                            cm_selectprodutomp.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                            ' Fill uses the already open connection and the command's transaction,
                            ' and it leaves the connection open for the remaining commands.
                            Dim da_skufilhocor As New SqlDataAdapter(cm_selectprodutomp)
                            da_skufilhocor.Fill(tbskufilhocor)
                            ' One queue row per product of the colour: a colour with three
                            ' products in produto gives three inserts into mp_autofilaestoque.
                            For o = 0 To tbskufilhocor.Rows.Count - 1
                                cm_insautofila.Parameters("pcod_produto").Value = tbskufilhocor.Rows(o)("codigo")
                                cm_insautofila.ExecuteNonQuery()
                            Next
                        End If
                    End If
                End With
            Next
            ' The commit comes before the result row is filled, so vf True and the returned codigo
            ' are reported only for data that was actually saved.
            trans.Commit()
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = n_codigomp
        Catch ex As Exception
            ' The error text comes from mensagem_erro_comum with the exception message; if
            ' Rollback itself throws, as with a broken connection, the inner Catch returns the
            ' fixed communication message instead.
            Try
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = WebServiceLocal.mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            End Try
        End Try
        Return tb
    End Function


    ''' <summary>
    ''' Sets the eanok flag of each modelo_cor row listed in tbModeloCor (columns codigo and eanok)
    ''' inside one transaction, so either every row is updated or none is. The result row carries
    ''' only mensagem and vf; an empty table commits nothing and still returns vf True.
    ''' </summary>
    Public Function frmMP_EanOK(wn_registro As Integer, tbModeloCor As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = Webservicelocal.string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim cm_modelocorupdate As New SqlCommand
        cm_modelocorupdate.Connection = cn
        cm_modelocorupdate.CommandText = "update modelo_cor set eanok=@peanok where codigo=@pcodigo"
        cm_modelocorupdate.Parameters.Add("peanok", SqlDbType.Bit)
        cm_modelocorupdate.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim trans As SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm_modelocorupdate.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            Dim i As Integer
            ' Rows are applied in table order; a codigo that matches no modelo_cor row updates
            ' nothing and raises no error.
            For i = 0 To tbModeloCor.Rows.Count - 1
                With tbModeloCor.Rows(i)
                    cm_modelocorupdate.Parameters("peanok").Value = .Item("eanok")
                    cm_modelocorupdate.Parameters("pcodigo").Value = .Item("codigo")
                    cm_modelocorupdate.ExecuteNonQuery()
                End With
            Next
            trans.Commit()
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' As in the insert function, the error message is built by mensagem_erro_comum,
                ' and a failed rollback falls back to the fixed communication message.
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = WebServiceLocal.mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function


    ''' <summary>
    ''' Lists stock per model colour, summing estoque.qtde, filtered by the stores in tbLojas and
    ''' optionally by brand, marketplace status and EAN flag. Only placeholders are concatenated
    ''' into the SQL text, while store codes and brand are bound as parameters. wn_status 1 keeps
    ''' inactive colours (ativomp=0) and 2 keeps active ones; wn_ean 1 keeps eanok=1 and 2 keeps
    ''' eanok=0. Any other value adds no filter.
    ''' </summary>
    Public Function frmMP_Estoque_Geral(wn_registro As Integer, wn_cod_marca As Integer, tbLojas As DataTable, wn_status As Integer, wn_ean As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")

        ' The always-true base condition lets every later filter be appended with " and " without
        ' checking whether a WHERE already exists.
        Dim s_where As String = "where modelo.codigo<>0"
        Dim i As Integer
        Dim wsl_lojas As String = ""
        ' With stores 4 and 9 the text becomes "(estoque.cod_loja=@pcod_loja0 or
        ' estoque.cod_loja=@pcod_loja1", and the loop index supplies the parameter suffix.
        For i = 0 To tbLojas.Rows.Count - 1
            With tbLojas.Rows(i)
                If wsl_lojas = "" Then
                    wsl_lojas = "(estoque.cod_loja=@pcod_loja" & i
                Else
                    wsl_lojas = wsl_lojas & " or estoque.cod_loja=@pcod_loja" & i
                End If
            End With
        Next
        ' The closing parenthesis groups the ORs so that the following AND filters apply to the
        ' whole store list; an empty tbLojas adds no store filter.
        If wsl_lojas <> "" Then
            wsl_lojas = wsl_lojas & ")"
            s_where = s_where & " and " & wsl_lojas
        End If

        If wn_cod_marca <> 0 Then
            s_where = s_where & " and modelo.cod_marca=@pcod_marca"
        End If

        Select Case wn_status
            Case 1
                s_where = s_where & " and modelo_cor.ativomp=0"
            Case 2
                s_where = s_where & " and modelo_cor.ativomp=1"
        End Select

        Select Case wn_ean
            Case 1
                s_where = s_where & " and modelo_cor.eanok=1"
            Case 2
                s_where = s_where & " and modelo_cor.eanok=0"
        End Select
        Dim cm_estoque As New SqlCommand
        cm_estoque.Connection = cn
        ' Rows are grouped per model colour; isnull turns a missing sum into 0. The inner join to
        ' produto omits colours with no products, and when stores are filtered, products with no
        ' estoque row fail the cod_loja comparison and are dropped.
        cm_estoque.CommandText = "select isnull(sum(estoque.qtde),0) as total_estoque,modelo.descricao as modelo_descricao,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,modelo.cod_subcategoria,modelo.cod_colecao,modelo_cor.cor_aux,modelo_cor.precovenda,modelo_cor.precocusto,modelo_cor.dtrecebeult,modelo.codigo as codigo_modelo,modelo.ncm,modelo_cor.codigo as codigo_modelocor,modelo_cor.ativomp,modelo_cor.eanok from modelo_cor inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join produto on produto.cod_modelocor=modelo_cor.codigo left join estoque on produto.codigo=estoque.cod_produto " & s_where & " group by modelo.descricao, modelo.cod_marca, modelo.cod_grupo, modelo.cod_genero, modelo.cod_categoria, modelo.cod_subcategoria, modelo.cod_colecao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo_cor.precocusto, modelo_cor.dtrecebeult, modelo.codigo, modelo.ncm,modelo_cor.codigo,modelo_cor.ativomp,modelo_cor.eanok order by modelo.codigo"
        ' Names are rebuilt with the same index over the same table, so pcod_loja0, pcod_loja1 and
        ' the others match the placeholders written above.
        For i = 0 To tbLojas.Rows.Count - 1
            cm_estoque.Parameters.Add("pcod_loja" & i, SqlDbType.Int)
            cm_estoque.Parameters("pcod_loja" & i).Value = tbLojas.Rows(i)("codigo")
        Next
        If wn_cod_marca <> 0 Then
            cm_estoque.Parameters.Add("pcod_marca", SqlDbType.Int)
            cm_estoque.Parameters("pcod_marca").Value = wn_cod_marca
        End If
        ' The connection is closed here, so Fill opens it and closes it again. On any error the
        ' columns are cleared, so the caller can tell a failure (no columns) from a query with no
        ' rows.
        Try
            Dim da As New SqlDataAdapter(cm_estoque)
            da.Fill(tb)
        Catch
            tb.Columns.Clear()
            Return tb
        End Try
        Return tb
    End Function

End Module
