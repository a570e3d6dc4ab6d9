''' <summary>
''' Lists the active stores with their last communication and sale dates, their own version and the
''' version from parametros, and lets one specific user switch a store's naogerarcomunicacao flag.
''' Load calls carregar_dataset, which builds descriptor tables for a query, fetches the rows
''' through the local service or a SOAP client depending on wc_tipoacesso, and binds them to the
''' grid. The toggle handler reads the selected row from the same table, sends an update through the
''' same access choice, then reloads.
''' </summary>
Public Class frmStatusComunicacaoLojas
    ''' <summary>
    ''' Holds the rows from the latest fetch; the toggle handler reads the selected store from it,
    ''' and each reload replaces it and rebinds the grid.
    ''' </summary>
    Dim tbloja_comunica As New DataTable
    Private Sub frmStatusComunicacaoLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If the fetch fails, the form is disposed before it is shown, so the user sees only the
        ' error message.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Only the VELMEREX user can toggle the communication state.
        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            navApagaComunica.Visible = True
        Else
            navApagaComunica.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty result was fetched and bound; an empty result or an
    ''' exception is reported to the user and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' The query travels as these six descriptor tables rather than SQL text, so they must be
        ' created before any rows are inserted into them.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)

        tabelas_SELECT_inserircampos(campos, "loja", "loja.codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "loja", "loja.dtcomunica")
        tabelas_SELECT_inserircampos(campos, "loja", "loja.dtvenda")
        tabelas_SELECT_inserircampos(campos, "loja", "loja.comunica")
        tabelas_SELECT_inserircampos(campos, "loja", "loja.versaoloja")
        tabelas_SELECT_inserircampos(campos, "loja", "parametros.versaoloja as versaolojaparametos")
        tabelas_SELECT_inserircampos(campos, "loja", "getdate() as datahoje")
        tabelas_SELECT_inserircampos(campos, "loja", "naogerarcomunicacao")

        ' The cross join puts the parametros columns on every store row, so each row carries
        ' versaolojaparametos next to its own versaoloja.
        tabelas_SELECT_inserirjoin(join, "loja", "cross join parametros")

        ' Keeps only stores whose ativo Bit equals True; the other arguments fill the descriptor's
        ' typed value slots.
        tabelas_SELECT_inserirwhere(where, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")

        tabelas_SELECT_inserirorder(order, "loja", "fantasia")

        tbloja_comunica.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through a SOAP
            ' client built by criar_obj_web.
            If VariaveisPublicas.wc_tipoacesso = "D" Then

                tbloja_comunica = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)

                tbloja_comunica = objWeb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If

            If tb_Vazia(tbloja_comunica) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Dim i As Integer
            For i = 0 To tbloja_comunica.Rows.Count - 1
                With tbloja_comunica.Rows(i)
                    ' Overwrites datahoje in every row with the client's time minus 60 minutes; at
                    ' 14:30 each row gets 13:30.
                    .Item("datahoje") = Now.AddMinutes(-60)
                End With
            Next

            ' Makes these edits the rows' original values, so the table holds no pending changes.
            tbloja_comunica.AcceptChanges()

            fechar_aguardando()

            LojacomunicaBindingSource.DataSource = tbloja_comunica


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        carregar_dataset()
    End Sub

    Private Sub navApagaComunica_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navApagaComunica.LinkClicked
        ' Stops when the grid has no valid selected row.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim naogerarcomunicacao As Boolean
        Dim codigo As Integer

        ' wn_linhadev gives the index in tbloja_comunica of the grid's selected row.
        With tbloja_comunica.Rows(wn_linhadev(GridView1))
            naogerarcomunicacao = .Item("naogerarcomunicacao")
            codigo = .Item("codigo")

            ' Only switching the flag on is limited: dtcomunica must be at least 20 days old. On
            ' the 30th, a dtcomunica on the 15th is after the 10th and is refused; a null
            ' dtcomunica passes.
            If naogerarcomunicacao = False Then
                If IsDBNull(.Item("dtcomunica")) = False Then
                    If .Item("dtcomunica") > Today.AddDays(-20) Then
                        mensagem("Atenção!", "Loja tem que estar a pelo menos 20 dias sem comunicação para ser marcada.")
                        Exit Sub
                    End If
                End If
            End If

        End With

        If naogerarcomunicacao = True Then
            If confirma("Marcar", "Pode marcar como COMUNICAÇÃO ATIVA ?") = False Then
                Exit Sub
            End If
        Else
            If confirma("Marcar", "Pode marcar como COMUNICAÇÃO INATIVA ?") = False Then
                Exit Sub
            End If
        End If

        naogerarcomunicacao = Not naogerarcomunicacao



        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)

        ' Updates the loja row whose codigo matches the selected store, setting only
        ' naogerarcomunicacao.
        tabelas_IUD_inserirtabela(tabelas, "update", "loja", "codigo", codigo)

        tabelas_IUD_inserircampo(campos, "loja", "naogerarcomunicacao", "Bit", 0, Today, "", 0, naogerarcomunicacao)

        ' Any exception from either access path clears this, which shows a connection message
        ' instead of the exception.
        Dim inserir_dadosweb As Boolean = True

        Dim tbinserirweb As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tbinserirweb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                inserir_dadosweb = False
            Finally
            End Try
        Else
            Try
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                tbinserirweb = objWeb.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                inserir_dadosweb = False
            Finally
            End Try
        End If


        If inserir_dadosweb = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports the outcome in column vf of its first row, with the text in
        ' mensagem.
        If tbinserirweb.Rows(0).Item("vf") = False Then
            erro_comum(tbinserirweb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Reloads so the grid shows the flag as stored.
        carregar_dataset()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form, the same call Load uses when the fetch fails.
        Me.Dispose()
    End Sub
End Class
