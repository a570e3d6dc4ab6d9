''' <summary>
''' Lets the user edit one store's Boa Vista integration settings: the flag, the user and the
''' password. Load copies them from the row selected in frmCredIntegracaoBoaVista's grid. Confirm
''' requires a non-blank user and calls gravar, which sends the change to the server and, only on
''' success, writes the same values back into that row. Load and gravar both find the row through
''' wn_linhadev, so both use whichever row is selected at that moment.
''' </summary>
Public Class frmCredIntegracaoBoaVistaManutencao

    ''' <summary>
    ''' Key of the store row being edited; zero makes gravar send an insert instead of an update.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmCredIntegracaoBoaVistaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If False Then
            wn_codigo = 0
            optIntegrado.EditValue = 0
            txtUsuario.Text = ""
            txtSenha.Text = ""
        Else
            With frmCredIntegracaoBoaVista.tbLoja.Rows(wn_linhadev(frmCredIntegracaoBoaVista.GridView1))
                wn_codigo = .Item("codigo")
                optIntegrado.EditValue = .Item("boavistaintegrado")
                txtUsuario.Text = .Item("boavistausuario").ToString
                txtSenha.Text = .Item("boavistasenha").ToString
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtUsuario.Text = Trim(txtUsuario.Text)
        If txtUsuario.Text = "" Then
            mensagem("Atenção!", "Informe o usuário.")
            txtUsuario.Focus()
            Exit Sub
        End If
        ' The form closes only when gravar succeeds; on failure it stays open with the values
        ' entered.
        If gravar() Then Me.Dispose()
    End Sub

    Function gravar() As Boolean
        Dim mTabelasLocal As New DataTable("tabelas")
        Dim mCamposLocal As New DataTable("campos")
        tabelas_IUD_criar(mTabelasLocal, mCamposLocal)
        If wn_codigo = 0 Then
            tabelas_IUD_inserirtabela(mTabelasLocal, "insert", "loja", "", 0)

        Else
            tabelas_IUD_inserirtabela(mTabelasLocal, "update", "loja", "codigo", wn_codigo)
        End If
        tabelas_IUD_inserircampo(mCamposLocal, "loja", "boavistaintegrado", "Int", optIntegrado.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "loja", "boavistausuario", "String", 0, Today, Trim(txtUsuario.Text), 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "loja", "boavistasenha", "String", 0, Today, Trim(txtSenha.Text), 0, False)
        ' Starts True and turns False only when the call throws, so a connection failure is told
        ' apart from an error the server reports.
        Dim wl_servidor As Boolean = True
        Dim dt_resultado As New DataTable
        Try
            exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal; any other type uses the SOAP client
            ' from criar_obj_web, with the same request tables.
            If wc_tipoacesso = "D" Then
                dt_resultado = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, mTabelasLocal, mCamposLocal, "", "", 0)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt_resultado = ws.atualizar_tabelas_padrao(wn_wregcliente, mTabelasLocal, mCamposLocal, "", "", 0)
            End If
        Catch ex As Exception
            wl_servidor = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' Row 0 of the answer carries vf, the success flag, and mensagem, which is shown when vf
        ' is False.
        If dt_resultado.Rows(0).Item("vf") = False Then
            erro_comum(dt_resultado.Rows(0).Item("mensagem"))
            Return False
        End If
        ' The grid row is updated only after the server accepts the change, so the list never
        ' shows refused values.
        With frmCredIntegracaoBoaVista.tbLoja.Rows(wn_linhadev(frmCredIntegracaoBoaVista.GridView1))
            .Item("boavistaintegrado") = optIntegrado.EditValue
            .Item("boavistausuario") = Trim(txtUsuario.Text)
            .Item("boavistasenha") = Trim(txtSenha.Text)
        End With
        ' AcceptChanges marks the row unchanged, since the server already holds the data.
        frmCredIntegracaoBoaVista.tbLoja.AcceptChanges()
        wl_confirma = True
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
