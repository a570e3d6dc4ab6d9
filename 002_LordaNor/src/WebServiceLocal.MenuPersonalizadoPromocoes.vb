' Runs database operations for custom access menus and for promotions; each function opens its own
' SqlConnection using the string from string_conexao(wn_registro). The writing functions share one
' pattern. They build every parameterised command up front, open the connection and start a
' transaction, run deletes and then inserts, and commit. The outcome is reported in a single-row
' retorno table whose vf is True only after commit, with mensagem holding the error text
' otherwise. The promotion loaders build a WHERE clause from optional filters and return header
' rows, or a table with no columns on failure. Saving a promotion replaces its child rows
' wholesale: existing lines and stores for the header are deleted, then the rows of the passed
' tables are inserted.
Imports System.Xml.Serialization
Imports System.Data.DataSet
Imports System.Data.SqlClient
Imports Newtonsoft.Json

Partial Module WebServiceLocal

    ''' <summary>
    ''' Removes custom menu wn_codigo together with its item rows and user assignments in one
    ''' transaction, so either all three tables lose the menu or none do. A code with no matching
    ''' rows still commits and returns vf True, because a DELETE that affects zero rows is not an
    ''' error.
    ''' </summary>
    Public Function frmMenuPersonalizado_Excluir(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure with an empty message. Only the commit path sets vf
        ' to True, so any early return reports failure.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        ' The deletes are built before the connection opens. They touch the database only after
        ' being bound to the transaction below.
        Dim comando1 As New SqlCommand
        comando1.Connection = conexao
        comando1.CommandText = "delete from acesso_personalizado_item where cod_menu = @pcodigo"
        comando1.Parameters.Add("pcodigo", SqlDbType.Int)
        comando1.Parameters("pcodigo").Value = wn_codigo

        Dim comando1b As New SqlCommand
        comando1b.Connection = conexao
        comando1b.CommandText = "delete from acesso_personalizado_usuario where cod_menu = @pcodigo"
        comando1b.Parameters.Add("pcodigo", SqlDbType.Int)
        comando1b.Parameters("pcodigo").Value = wn_codigo

        ' The header row in acesso_personalizado is deleted last, after the rows in the two tables
        ' that refer to it by cod_menu.
        Dim comando3 As New SqlCommand
        comando3.Connection = conexao
        comando3.CommandText = "delete from acesso_personalizado where codigo = @pcodigo"
        comando3.Parameters.Add("pcodigo", SqlDbType.Int)
        comando3.Parameters("pcodigo").Value = wn_codigo

        ' Opening the connection and starting the transaction get their own Try. A failure here
        ' returns the connection message without attempting a rollback on a transaction that never
        ' began.
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(conexao)
            ' Each command must be enlisted in trans before it executes. SqlCommand throws when
            ' its connection has a pending local transaction and its Transaction property is left
            ' unset.
            trans = conexao.BeginTransaction
            comando1.Transaction = trans
            comando1b.Transaction = trans
            comando3.Transaction = trans
        Catch ex As Exception
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' The children run before the header. An exception in any of the three skips Commit
            ' and falls through to the rollback below.
            comando1.ExecuteNonQuery()
            comando1b.ExecuteNonQuery()
            comando3.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback is wrapped in its own Try because it can itself throw, for example when the
            ' connection has already dropped. That case gets a generic communication message
            ' instead of the original error text.
            Try
                trans.Rollback()
                fechar_cn(conexao)
                ' The original exception message goes through mensagem_erro_comum, together with
                ' wn_registro, to build the text returned to the caller.
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Sets which custom menu a user gets. Every acesso_personalizado_usuario row for wn_codusuario
    ''' is deleted, then one row linking the user to wn_codmenu with the wl_restrito flag is
    ''' inserted. Passing wn_codmenu = 0 only removes the assignment: for example, (user 7, menu 0)
    ''' deletes user 7's rows and inserts nothing.
    ''' </summary>
    Public Function frmMenuPersonalizado_Atribuir(ByVal wn_registro As Integer, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean) As System.Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim comando1 As New SqlCommand
        comando1.Connection = conexao
        ' Deletes by user, not by menu, so assigning a new menu replaces the previous one instead
        ' of adding to it.
        comando1.CommandText = "delete from acesso_personalizado_usuario where cod_usuario = @pcod_usuario"
        comando1.Parameters.Add("pcod_usuario", SqlDbType.Int)
        comando1.Parameters("pcod_usuario").Value = wn_codusuario

        Dim comando2 As New SqlCommand
        comando2.Connection = conexao
        comando2.CommandText = "insert into acesso_personalizado_usuario (cod_menu,cod_usuario,restrito) values (@pcod_menu,@pcod_usuario,@prestrito)"
        comando2.Parameters.Add("pcod_menu", SqlDbType.Int)
        comando2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        comando2.Parameters.Add("prestrito", SqlDbType.Bit)
        comando2.Parameters("pcod_menu").Value = wn_codmenu
        comando2.Parameters("pcod_usuario").Value = wn_codusuario
        ' wl_restrito is sent as a Bit, so False and True are stored as 0 and 1 in restrito.
        comando2.Parameters("prestrito").Value = wl_restrito

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(conexao)
            trans = conexao.BeginTransaction
            comando1.Transaction = trans
            comando2.Transaction = trans
        Catch ex As Exception
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            comando1.ExecuteNonQuery()
            ' Zero means no menu. The delete above has already cleared the user, and the commit
            ' still runs, so the removal is kept.
            If wn_codmenu <> 0 Then
                comando2.ExecuteNonQuery()
            End If
            trans.Commit()
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
                retorno.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
                retorno.Rows(0)("codigo") = 0
            End Try
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Lists promotion headers from pr_cabec, narrowed by optional filters and ordered by dtinicio
    ''' then dtfinal. Each filter is skipped when its argument is False or 0. Its parameter is added
    ''' under the same condition, so the SQL text and the parameter list stay in step.
    ''' </summary>
    Public Function frmPRMarcaCategoria_carregarpromocoes(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer) As Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New DataTable("retorno")

        ' codigo<>0 gives a base condition, so each optional filter can be appended with a leading
        ' And. Example: wl_vigentes True, wn_codloja 5 and wn_status 0 produce where codigo<>0 And
        ' dtinicio<=@pdata And dtfinal>=@pdata And codigo In (...), with @pdata and @pcod_loja
        ' added and no @pcod_status.
        Dim str_wh As String = "where codigo<>0"
        If wl_vigentes Then
            ' @pdata appears twice but is a single parameter. A promotion counts as current when
            ' today lies between dtinicio and dtfinal, both ends inclusive.
            str_wh &= " And dtinicio<=@pdata And dtfinal>=@pdata"
        End If
        If wn_codloja <> 0 Then
            ' Keeps only the headers linked to store wn_codloja through pr_lojas.
            str_wh &= " And codigo In (Select cod_cabec from pr_lojas inner join pr_cabec On pr_lojas.cod_cabec=pr_cabec.codigo where pr_lojas.cod_loja=@pcod_loja)"
        End If
        If wn_status <> 0 Then
            str_wh &= " And cod_status=@pcod_status"
        End If
        ' Filters are joined as fixed SQL fragments, and argument values reach the query only
        ' through parameters.
        Dim str_comando As String = "Select * from pr_cabec " & str_wh & " order by dtinicio,dtfinal"
        Dim comando As New SqlCommand
        comando.Connection = conexao
        comando.CommandText = str_comando
        If wl_vigentes Then
            comando.Parameters.Add("pdata", SqlDbType.SmallDateTime)
            ' Today carries no time part, so the comparison is against midnight of the current
            ' date.
            comando.Parameters("pdata").Value = Today
        End If
        If wn_codloja <> 0 Then
            comando.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando.Parameters("pcod_loja").Value = wn_codloja
        End If
        If wn_status <> 0 Then
            comando.Parameters.Add("pcod_status", SqlDbType.Int)
            comando.Parameters("pcod_status").Value = wn_status
        End If
        Try
            ' SqlDataAdapter.Fill opens and closes the connection itself when it finds it closed,
            ' so no explicit open is needed here.
            Dim da As New SqlDataAdapter(comando)
            da.Fill(tabela)
        Catch ex As Exception
            ' On any error the columns are cleared, so the caller gets a table with no columns.
            ' That is the only failure signal, since no message is returned.
            tabela.Columns.Clear()
        End Try

        Return tabela
    End Function
    ''' <summary>
    ''' Saves the brand/category discount lines and the store list for promotion header wn_codcabec.
    ''' It deletes the existing pr_itens and pr_lojas rows, then inserts one row per row of tbItens
    ''' and of tbLojas. tbItens needs cod_marca, cod_categoria, desconto and ordem columns, and
    ''' tbLojas needs cod_loja; a missing column throws inside the transaction and everything is
    ''' rolled back. An empty input table leaves the header with no rows of that kind.
    ''' </summary>
    Public Function frmPR_SalvarTipo1(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbItens As DataTable, ByVal tbLojas As DataTable) As System.Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim comando1 As New SqlCommand
        comando1.Connection = conexao
        comando1.CommandText = "delete from pr_itens where cod_cabec=@pcod_cabec"
        comando1.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando1.Parameters("pcod_cabec").Value = wn_codcabec

        Dim comando2 As New SqlCommand
        comando2.Connection = conexao
        comando2.CommandText = "delete from pr_lojas where cod_cabec=@pcod_cabec"
        comando2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando2.Parameters("pcod_cabec").Value = wn_codcabec

        Dim comando3 As New SqlCommand
        comando3.Connection = conexao
        ' One insert command is reused for every item; only the parameter values change per row.
        comando3.CommandText = "insert into pr_itens (cod_cabec,cod_marca,cod_categoria,desconto,ordem) values (@pcod_cabec,@pcod_marca,@pcod_categoria,@pdesconto,@pordem)"
        comando3.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando3.Parameters.Add("pcod_marca", SqlDbType.Int)
        comando3.Parameters.Add("pcod_categoria", SqlDbType.Int)
        comando3.Parameters.Add("pdesconto", SqlDbType.Decimal)
        comando3.Parameters.Add("pordem", SqlDbType.Int)

        Dim comando4 As New SqlCommand
        comando4.Connection = conexao
        comando4.CommandText = "insert into pr_lojas (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)"
        comando4.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando4.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(conexao)
            trans = conexao.BeginTransaction
            comando1.Transaction = trans
            comando2.Transaction = trans
            comando3.Transaction = trans
            comando4.Transaction = trans
        Catch ex As Exception
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' Deleting first makes the saved set exactly the passed tables, with no merge against
            ' existing rows: an item left out of tbItens disappears from the promotion.
            comando1.ExecuteNonQuery()
            comando2.ExecuteNonQuery()

            Dim li As Integer
            For li = 0 To tbItens.Rows.Count - 1
                Dim linha As DataRow = tbItens.Rows(li)

                ' Cell values go to the parameters unconverted, so a DBNull cell is sent as SQL
                ' NULL.
                comando3.Parameters("pcod_cabec").Value = wn_codcabec
                comando3.Parameters("pcod_marca").Value = linha.Item("cod_marca")
                comando3.Parameters("pcod_categoria").Value = linha.Item("cod_categoria")
                comando3.Parameters("pdesconto").Value = linha.Item("desconto")
                comando3.Parameters("pordem").Value = linha.Item("ordem")

                ' Each insert runs inside trans, so a failure on row n undoes the deletes and the
                ' n-1 rows already inserted.
                comando3.ExecuteNonQuery()

                linha = Nothing
            Next

            ' Stores are inserted after all items. Both loops share the transaction, and none of
            ' their work is kept unless Commit is reached.
            For li = 0 To tbLojas.Rows.Count - 1
                Dim linha As DataRow = tbLojas.Rows(li)

                comando4.Parameters("pcod_cabec").Value = wn_codcabec
                comando4.Parameters("pcod_loja").Value = linha.Item("cod_loja")

                comando4.ExecuteNonQuery()

                linha = Nothing
            Next

            ' vf is set to True only after Commit succeeds.
            trans.Commit()
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Same delete-then-insert save as frmPR_SalvarTipo1, but the child lines are models with
    ''' prices in pr_modelos instead of brand/category discounts. tbModelos must supply cod_modelo,
    ''' precopadrao, desconto_v and precoliquido. The three prices are stored as given; none is
    ''' computed here.
    ''' </summary>
    Public Function frmPR_SalvarTipo2(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As DataTable, ByVal tbLojas As DataTable) As System.Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim comando1 As New SqlCommand
        comando1.Connection = conexao
        comando1.CommandText = "delete from pr_modelos where cod_cabec=@pcod_cabec"
        comando1.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando1.Parameters("pcod_cabec").Value = wn_codcabec

        Dim comando2 As New SqlCommand
        comando2.Connection = conexao
        ' pr_lojas is also written by frmPR_SalvarTipo1, so saving either type replaces the store
        ' list for wn_codcabec.
        comando2.CommandText = "delete from pr_lojas where cod_cabec=@pcod_cabec"
        comando2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando2.Parameters("pcod_cabec").Value = wn_codcabec

        Dim comando3 As New SqlCommand
        comando3.Connection = conexao
        comando3.CommandText = "insert into pr_modelos (cod_cabec,cod_modelo,precopadrao,desconto_v,precoliquido) values (@pcod_cabec,@pcod_modelo,@pprecopadrao,@pdesconto_v,@pprecoliquido)"
        comando3.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando3.Parameters.Add("pcod_modelo", SqlDbType.Int)
        comando3.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        comando3.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        comando3.Parameters.Add("pprecoliquido", SqlDbType.Decimal)

        Dim comando4 As New SqlCommand
        comando4.Connection = conexao
        comando4.CommandText = "insert into pr_lojas (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)"
        comando4.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando4.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(conexao)
            trans = conexao.BeginTransaction
            comando1.Transaction = trans
            comando2.Transaction = trans
            comando3.Transaction = trans
            comando4.Transaction = trans
        Catch ex As Exception
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            comando1.ExecuteNonQuery()
            comando2.ExecuteNonQuery()

            Dim li As Integer
            ' A failure on any model row rolls back both deletes and all earlier inserts.
            For li = 0 To tbModelos.Rows.Count - 1
                Dim linha As DataRow = tbModelos.Rows(li)

                comando3.Parameters("pcod_cabec").Value = wn_codcabec
                comando3.Parameters("pcod_modelo").Value = linha.Item("cod_modelo")
                comando3.Parameters("pprecopadrao").Value = linha.Item("precopadrao")
                comando3.Parameters("pdesconto_v").Value = linha.Item("desconto_v")
                comando3.Parameters("pprecoliquido").Value = linha.Item("precoliquido")

                comando3.ExecuteNonQuery()

                linha = Nothing
            Next

            ' The store rows are written with the same wn_codcabec as the models, after every
            ' model has been inserted.
            For li = 0 To tbLojas.Rows.Count - 1
                Dim linha As DataRow = tbLojas.Rows(li)

                comando4.Parameters("pcod_cabec").Value = wn_codcabec
                comando4.Parameters("pcod_loja").Value = linha.Item("cod_loja")

                comando4.ExecuteNonQuery()

                linha = Nothing
            Next

            trans.Commit()
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function


    ''' <summary>
    ''' Same filtered listing as frmPRMarcaCategoria_carregarpromocoes, but it reads headers from
    ''' pr_cabecbrinde and filters stores through pr_lojasbrinde.
    ''' </summary>
    Public Function frmPRBrinde_carregarpromocoes(ByVal wn_registro As Integer, ByVal wl_vigentes As Boolean, ByVal wn_codloja As Integer, ByVal wn_status As Integer) As Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        Dim tabela As New DataTable("retorno")

        Dim str_wh As String = "where codigo<>0"
        If wl_vigentes Then
            str_wh &= " And dtinicio<=@pdata And dtfinal>=@pdata"
        End If
        If wn_codloja <> 0 Then
            ' The store subquery joins pr_lojasbrinde to pr_cabecbrinde, so this listing never
            ' looks at the pr_lojas links.
            str_wh &= " And codigo In (Select cod_cabec from pr_lojasbrinde inner join pr_cabecbrinde On pr_lojasbrinde.cod_cabec=pr_cabecbrinde.codigo where pr_lojasbrinde.cod_loja=@pcod_loja)"
        End If
        If wn_status <> 0 Then
            str_wh &= " And cod_status=@pcod_status"
        End If
        Dim str_comando As String = "Select * from pr_cabecbrinde " & str_wh & " order by dtinicio,dtfinal"
        Dim comando As New SqlCommand
        comando.Connection = conexao
        comando.CommandText = str_comando
        If wl_vigentes Then
            comando.Parameters.Add("pdata", SqlDbType.SmallDateTime)
            ' Current means dtinicio <= today <= dtfinal, with today at midnight.
            comando.Parameters("pdata").Value = Today
        End If
        If wn_codloja <> 0 Then
            comando.Parameters.Add("pcod_loja", SqlDbType.Int)
            comando.Parameters("pcod_loja").Value = wn_codloja
        End If
        If wn_status <> 0 Then
            comando.Parameters.Add("pcod_status", SqlDbType.Int)
            comando.Parameters("pcod_status").Value = wn_status
        End If
        Try
            Dim da As New SqlDataAdapter(comando)
            da.Fill(tabela)
        Catch ex As Exception
            ' Returns a table with no columns on failure, as the other loader does.
            tabela.Columns.Clear()
        End Try

        Return tabela
    End Function
    ''' <summary>
    ''' Counterpart of frmPR_SalvarTipo2 for the brinde tables. In one transaction it replaces the
    ''' pr_modelosbrinde and pr_lojasbrinde rows for wn_codcabec with tbModelos and tbLojas, leaving
    ''' pr_modelos and pr_lojas untouched. The input tables need the same columns as in tipo 2.
    ''' </summary>
    Public Function frmPR_SalvarTipo2Brinde(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal tbModelos As DataTable, ByVal tbLojas As DataTable) As System.Data.DataTable
        Dim conexao As New SqlConnection
        conexao.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim comando1 As New SqlCommand
        comando1.Connection = conexao
        comando1.CommandText = "delete from pr_modelosbrinde where cod_cabec=@pcod_cabec"
        comando1.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando1.Parameters("pcod_cabec").Value = wn_codcabec

        Dim comando2 As New SqlCommand
        comando2.Connection = conexao
        ' Store links here live in pr_lojasbrinde, so this does not change the store list of a
        ' pr_cabec promotion with the same code.
        comando2.CommandText = "delete from pr_lojasbrinde where cod_cabec=@pcod_cabec"
        comando2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando2.Parameters("pcod_cabec").Value = wn_codcabec

        Dim comando3 As New SqlCommand
        comando3.Connection = conexao
        comando3.CommandText = "insert into pr_modelosbrinde (cod_cabec,cod_modelo,precopadrao,desconto_v,precoliquido) values (@pcod_cabec,@pcod_modelo,@pprecopadrao,@pdesconto_v,@pprecoliquido)"
        comando3.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando3.Parameters.Add("pcod_modelo", SqlDbType.Int)
        comando3.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        comando3.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        comando3.Parameters.Add("pprecoliquido", SqlDbType.Decimal)

        Dim comando4 As New SqlCommand
        comando4.Connection = conexao
        comando4.CommandText = "insert into pr_lojasbrinde (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)"
        comando4.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando4.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(conexao)
            trans = conexao.BeginTransaction
            comando1.Transaction = trans
            comando2.Transaction = trans
            comando3.Transaction = trans
            comando4.Transaction = trans
        Catch ex As Exception
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' The deletes run before the inserts, so the result holds only the passed rows.
            comando1.ExecuteNonQuery()
            comando2.ExecuteNonQuery()

            Dim li As Integer
            For li = 0 To tbModelos.Rows.Count - 1
                Dim linha As DataRow = tbModelos.Rows(li)

                comando3.Parameters("pcod_cabec").Value = wn_codcabec
                comando3.Parameters("pcod_modelo").Value = linha.Item("cod_modelo")
                comando3.Parameters("pprecopadrao").Value = linha.Item("precopadrao")
                comando3.Parameters("pdesconto_v").Value = linha.Item("desconto_v")
                comando3.Parameters("pprecoliquido").Value = linha.Item("precoliquido")

                comando3.ExecuteNonQuery()

                linha = Nothing
            Next

            For li = 0 To tbLojas.Rows.Count - 1
                Dim linha As DataRow = tbLojas.Rows(li)

                comando4.Parameters("pcod_cabec").Value = wn_codcabec
                comando4.Parameters("pcod_loja").Value = linha.Item("cod_loja")

                comando4.ExecuteNonQuery()

                linha = Nothing
            Next

            ' Reaching Commit means every delete and insert succeeded, and vf becomes True only
            ' after it.
            trans.Commit()
            fechar_cn(conexao)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' If the rollback itself fails, the generic communication message replaces the
                ' database error text.
                trans.Rollback()
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(conexao)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function


End Module
