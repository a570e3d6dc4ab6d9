''' <summary>
''' Asks for a 44-digit NF-e access key, validates it and loads the matching repositorio_nfe record
''' into frmCompraXML.tbRepositorio. The confirm button and the Enter key both run
''' validar_chaveacesso, and the form closes only when it returns True. The lookup runs directly
''' when wc_tipoacesso is "D" and otherwise through the web service client. stPagarNota.xml is
''' shared with other code: it is emptied on load and cancel, and set to "ok" only after a record is
''' found.
''' </summary>
Public Class frmCompraXML_BuscarChave

    Private Sub frmCompraXML_BuscarChave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The flag is reset so a result from an earlier use of the form does not carry over.
        stPagarNota.xml = ""
        txtChaveAcesso.Text = ""
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Me.validar_chaveacesso Then
            Me.Dispose()
        End If
    End Sub
    Private Sub txtChaveAcesso_KeyDown(sender As Object, e As KeyEventArgs) Handles txtChaveAcesso.KeyDown
        ' Ctrl+V replaces the whole text with the clipboard contents instead of inserting at the
        ' cursor. Any spaces in the pasted key are stripped during validation.
        If e.Control = True And e.KeyCode = Keys.V Then
            ' cola o texto da area de transferencia
            txtChaveAcesso.Text = Clipboard.GetText()
        End If
    End Sub
    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        e.Handled = so_numeros_dev(e, txtChaveAcesso)
        ' Enter runs the same validation as the confirm button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If Me.validar_chaveacesso Then
                Me.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order: length, then consistency, then the database lookup. Each
    ''' failure shows a message and returns False, leaving the form open.
    ''' </summary>
    Function validar_chaveacesso() As Boolean
        ' tira todos os espaços do conteudo da chave de acesso
        txtChaveAcesso.Text = tira_espacos(txtChaveAcesso.Text)

        ' verifica se tem 44 digitos
        If Not Len(txtChaveAcesso.Text) = 44 Then
            mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If

        ' consistencia
        If Not validachavenfe(txtChaveAcesso.Text) Then
            mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If

        ' 1ª forma
        '---------------------------------------------------------------------------------------------------------------------------------
        ' consistir dados do repositorio_nfe e repositorio_nfe_itens  
        ' (verificar se já o arquivo de repositorio não foi baixado)
        ' retorna false para sair da rotina e passa true para o tbRepositorio
        '---------------------------------------------------------------------------------------------------------------------------------
        frmCompraXML.tbRepositorio.Rows.Clear()

        Dim wc_tabelas As New DataTable("tabelas")
        Dim wc_campos As New DataTable("campos")
        Dim wc_join As New DataTable("join")
        Dim wc_where As New DataTable("where")
        Dim wc_order As New DataTable("order")
        Dim wc_group As New DataTable("group")
        ' The six tables are prepared here and filled by the calls below. Together they describe
        ' the SELECT: table, columns, where clause and the empty join, order and group parts.
        Call tabelas_SELECT_criar(wc_tabelas, wc_campos, wc_join, wc_where, wc_order, wc_group)
        Call tabelas_SELECT_inserirtabela(wc_tabelas, "repositorio_nfe", "repositorio_nfe", 0)
        ' Each returned row gets a marcar column set to false, plus the CNPJ columns under the
        ' aliases cnpjfornecedor and cnpjloja.
        Call tabelas_SELECT_inserircampos(wc_campos, "repositorio_nfe", "cast(0 as bit) as marcar")
        Call tabelas_SELECT_inserircampos(wc_campos, "repositorio_nfe", "cnpj as cnpjfornecedor")
        Call tabelas_SELECT_inserircampos(wc_campos, "repositorio_nfe", "cnpjdestino as cnpjloja")
        Call tabelas_SELECT_inserircampos(wc_campos, "repositorio_nfe", "repositorio_nfe.*")
        ' The filter is chaveacessonfe equal to the cleaned key text.
        Call tabelas_SELECT_inserirwhere(wc_where, "repositorio_nfe", "repositorio_nfe.chaveacessonfe", "String", 0, Today, txtChaveAcesso.Text, 0, False, "=")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                frmCompraXML.tbRepositorio = select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
            Else
                Dim wh As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wh = criar_obj_web(0)
                frmCompraXML.tbRepositorio = wh.select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
            End If
            ' The waiting indicator is closed before any message box is shown; the Catch block
            ' closes it on errors too.
            fechar_aguardando()

            ' A result that tb_Vazia flags is reported as a database access failure. A result with
            ' zero rows means the key is not in the repository.
            If tb_Vazia(frmCompraXML.tbRepositorio) Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            If frmCompraXML.tbRepositorio.Rows.Count = 0 Then
                mensagem("Atenção!", "Chave de Acesso não encontrada no repositório.")
                Return False
            End If
            stPagarNota.xml = "ok" ' determina que o arquivo xml vai ser baixado ao repositorio e forçado os dados para atualizar em branco
            Return True
        Catch ex As Exception
            ' The indicator is closed here because an exception skips the earlier close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling leaves the flag empty, so no key counts as selected.
        stPagarNota.xml = ""
        Me.Dispose()
    End Sub
End Class
