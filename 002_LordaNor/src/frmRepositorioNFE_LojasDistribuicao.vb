' Lets the user choose which active stores take part in distribution and saves that choice to the
' server. On load, carrega_datasets builds a query description for the loja table (code, trade
' name, distribution flag, PFX validity, filtered on ativo and ordered by fantasia). It runs the
' query through WebServiceLocal when wc_tipoacesso is "D", or through a SOAP client otherwise, and
' binds the result to the grid. The save button copies each row's codigo and ativarDistribuicao
' into a small table and sends it the same way. tbLoja is the state shared between loading and
' saving.
Imports DevExpress.XtraEditors
Public Class frmRepositorioNFE_LojasDistribuicao
    Dim tbLoja As New DataTable

    Private Sub frmRepositorioNFE_LojasDistribuicao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_datasets() = False Then
            ' The form is disposed when loading fails, so it never stays open with an empty grid.
            Dispose()
        End If

    End Sub

    Function carrega_datasets() As Boolean
        tbLoja.Rows.Clear()

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        Call tabelas_SELECT_criar(tbtabelas, tbcampos, tbJoin, tbwhere, tborder, tbgroup)
        Call tabelas_SELECT_inserirtabela(tbtabelas, "loja", "loja", 0)


        Call tabelas_SELECT_inserircampos(tbcampos, "loja", "codigo")
        Call tabelas_SELECT_inserircampos(tbcampos, "loja", "fantasia")
        Call tabelas_SELECT_inserircampos(tbcampos, "loja", "ativarDistribuicao")
        Call tabelas_SELECT_inserircampos(tbcampos, "loja", "validadePFX")

        Call tabelas_SELECT_inserirwhere(tbwhere, "loja", "ativo", "Bit", 0, Today, "", 0.0F, True, "=")
        Call tabelas_SELECT_inserirorder(tborder, "loja", "fantasia")

        Try
            Call exibir_aguardando()

            ' wc_tipoacesso "D" selects the local web service; any other value uses the SOAP
            ' client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbJoin, tborder, tbgroup)
            Else
                Dim netServiceSoap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                netServiceSoap = criar_obj_web(0)
                tbLoja = netServiceSoap.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbJoin, tborder, tbgroup)
            End If

            Call fechar_aguardando()

            ' An empty result counts as a load failure, the same as an exception.
            If tb_Vazia(tbLoja) = True Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojamarcarBindingSource.DataSource = tbLoja
                Return True
            End If
        Catch ex As Exception
            ' The wait indicator is closed here as well, because an exception skips the close
            ' after the call.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try


    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Pending cell edits are committed first, so tbLoja holds the checkbox values the user
        ' sees.
        LojamarcarBindingSource.EndEdit()
        GridView1.PostEditor()

        If confirma("Salvar", "Pode salvar configurações ?") Then
            Dim cont As Integer
            Dim t As Boolean
            Dim tb As New DataTable
            Dim tbEnvia As New DataTable("envio")

            t = True
            tbEnvia.Columns.Add("codigo", GetType(Integer))
            tbEnvia.Columns.Add("ativarDistribuicao", GetType(Boolean))

            ' Rows are added in the same order as tbLoja, so index cont addresses the row just
            ' added. For example, the third store goes to tbEnvia.Rows(2).
            For cont = 0 To tbLoja.Rows.Count - 1
                With tbLoja.Rows(cont)
                    tbEnvia.Rows.Add()
                    tbEnvia.Rows(cont)("codigo") = .Item("codigo")
                    tbEnvia.Rows(cont)("ativarDistribuicao") = .Item("ativarDistribuicao")
                End With
            Next
            tbEnvia.AcceptChanges()

            If wc_tipoacesso = "D" Then
                ' The inner Catch only marks the failure in t. The outer Finally closes the wait
                ' indicator whether or not the call succeeded.
                Try
                    Try
                        Call exibir_aguardando()
                        tb = WebServiceLocal.frmNFE_LojasDistribuicao(wn_wregcliente, tbEnvia)
                    Catch ex As Exception
                        t = False
                    End Try

                Finally
                    Call fechar_aguardando()
                End Try
            Else
                Try
                    Try
                        Call exibir_aguardando()
                        Dim netServiceSoap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        netServiceSoap = criar_obj_web(0)
                        tb = netServiceSoap.frmNFE_LojasDistribuicao(wn_wregcliente, tbEnvia)
                    Catch ex As Exception
                        t = False
                    End Try

                Finally
                    Call fechar_aguardando()
                End Try
            End If

            If t = False Then
                Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The server reply is read from its first row: a false "vf" shows the returned
                ' "mensagem", and the form stays open so the user can retry.
                If tb.Rows(0)("vf") = False Then
                    Call erro_comum(tb.Rows(0)("mensagem"))
                Else
                    Me.Dispose()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without sending anything.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
