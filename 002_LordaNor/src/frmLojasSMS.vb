''' <summary>
''' Edits the four SMS phone fields of the store currently selected in frmLojas. On load it takes
''' that store's code and trade name from the grid row, fetches the store's row, and fills four text
''' boxes; a failed fetch disposes the form. Both loading and saving go either through the local
''' service object, when the access type is "D", or through a SOAP client from criar_obj_web(0).
''' Saving sends an update keyed on the store code and closes the form only when the reply's first
''' row reports success.
''' </summary>
Public Class frmLojasSMS
    Dim tbLoja As New DataTable("loja")
    Dim wn_codigoloja As Integer

    Private Sub frmLojasSMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The store code is captured first because both the load query and the save use it as the
        ' key. carrega_datasets must not run before it is set.
        wn_codigoloja = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("codigo")
        LabelControl6.Text = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("fantasia")


        ' Exiting right after Dispose keeps the Rows(0) reads below from running on an empty
        ' table.
        If carrega_datasets() = False Then Me.Dispose() : Exit Sub

        With tbLoja.Rows(0)
            txtDesconto1.Text = .Item("fonesmsdesconto1")
            txtDesconto2.Text = .Item("fonesmsdesconto2")
            txtMP1.Text = .Item("fonesmsmp1")
            txtMP2.Text = .Item("fonesmsmp2")
        End With

    End Sub

    Function carrega_datasets() As Boolean

        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" uses the local service object. Any other value builds a SOAP client
            ' for the same query.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "fonesmsdesconto1,fonesmsdesconto2,fonesmsmp1,fonesmsmp2", _
                                                            "codigo", "", _
                                                            "codigo", wn_codigoloja)
            Else
                Dim wswebtemp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wswebtemp = criar_obj_web(0)
                tbLoja = wswebtemp.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "fonesmsdesconto1,fonesmsdesconto2,fonesmsmp1,fonesmsmp2", _
                                                            "codigo", "", _
                                                            "codigo", wn_codigoloja)
            End If

            fechar_aguardando()

            ' An empty result counts as failure, so the caller never indexes a row that does not
            ' exist.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception can skip the close
            ' above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)

        ' One update entry filtered on codigo equal to the store code. The field entries below
        ' give each text box value as a String.
        tabelas_IUD_inserirtabela(tabelas, "update", "loja", "codigo", wn_codigoloja)
        tabelas_IUD_inserircampo(campos, "loja", "fonesmsdesconto1", "String", 0, Today, txtDesconto1.Text, 0, False)
        tabelas_IUD_inserircampo(campos, "loja", "fonesmsdesconto2", "String", 0, Today, txtDesconto2.Text, 0, False)
        tabelas_IUD_inserircampo(campos, "loja", "fonesmsmp1", "String", 0, Today, txtMP1.Text, 0, False)
        tabelas_IUD_inserircampo(campos, "loja", "fonesmsmp2", "String", 0, Today, txtMP2.Text, 0, False)

        ' The flag separates a connection failure from a failure the server reports. On a
        ' connection failure the message is shown and the form stays open.
        Dim wvb_conectou As Boolean = True
        Dim tbRetornoWeb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetornoWeb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wvb_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wswebtemp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wswebtemp = criar_obj_web(0)
                tbRetornoWeb = wswebtemp.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wvb_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wvb_conectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply reports its result in row 0. When vf is false, its mensagem is shown and the
        ' form stays open so the user can retry.
        If tbRetornoWeb.Rows(0)("vf") = False Then
            erro_comum(tbRetornoWeb.Rows(0)("mensagem"))
        Else
            Me.Dispose()
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form without saving.
        Me.Dispose()
    End Sub

End Class
