''' <summary>
''' Opções (acesso_opcao) bloqueadas ao usuário marcado em frmControleAcesso, dentro dos menus
''' que ele tem liberados. Na entrada no sistema os itens da ribbon com esses códigos (Tag) ficam
''' desabilitados.
''' </summary>
Public Class frmControleAcessoOpcao

    Public tbPrincipal As New DataTable
    Public tbOpcao As New DataTable
    ''' <summary>
    ''' These are the options the user already has blocked, and they are used only to preset
    ''' marcado.
    ''' </summary>
    Dim tbUsuarioOpcao As New DataTable
    Dim wn_codigousuario As Integer

    Private Sub frmControleAcessoOpcao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The user is the row focused in frmControleAcesso's grid, so that form must be open with
        ' a valid row selected.
        With frmControleAcesso.tbusuario.Rows(wn_linhadev(frmControleAcesso.GridView1))
            wn_codigousuario = .Item("codigo")
            LabelControl1.Text = .Item("descricao").ToString
        End With

        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carrega_datasets() As Boolean
        ' Only the menus granted to the user in acesso_usuario_principal are listed, and @pvalor
        ' receives wn_codigousuario.
        Dim wc_query As String = "select acesso_principal.codigo,acesso_principal.descricao from acesso_principal inner join acesso_usuario_principal on acesso_principal.codigo=acesso_usuario_principal.cod_principal where acesso_usuario_principal.cod_usuario=@pvalor order by acesso_principal.descricao"
        Try
            exibir_aguardando()
            tbPrincipal = consulta_query_int(wc_query, wn_codigousuario)
            If wc_tipoacesso = "D" Then
                tbOpcao = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "acesso_opcao", "descricao")
                tbUsuarioOpcao = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "acesso_usuario_opcao", "cod_opcao", "cod_usuario", wn_codigousuario)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbOpcao = ws.carrega_cadastro_padrao(wn_wregcliente, "acesso_opcao", "descricao")
                tbUsuarioOpcao = ws.carrega_cadastro_padrao_int(wn_wregcliente, "acesso_usuario_opcao", "cod_opcao", "cod_usuario", wn_codigousuario)
            End If
            fechar_aguardando()

            ' A user with no granted menu, or with no blocked option yet, also fails this check,
            ' so the form closes.
            If tb_Vazia(tbPrincipal) Or tb_Vazia(tbOpcao) Or tb_Vazia(tbUsuarioOpcao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' A coluna marcado só existe aqui: vem marcada para as opções que o usuário já tem bloqueadas.
            tbOpcao.Columns.Add("marcado", GetType(Boolean))
            For Each dr As DataRow In tbOpcao.Rows
                dr.Item("marcado") = False
                For Each drUsuario As DataRow In tbUsuarioOpcao.Rows
                    ' The codes are compared as text, so they still match even if the two tables
                    ' return different numeric types for them.
                    If CStr(drUsuario.Item("cod_opcao")) = CStr(dr.Item("codigo")) Then dr.Item("marcado") = True
                Next
            Next
            tbOpcao.AcceptChanges()

            cboPrincipal.Properties.DataSource = tbPrincipal
            If tbPrincipal.Rows.Count > 0 Then cboPrincipal.EditValue = tbPrincipal.Rows(0).Item("codigo")
            mostrar_opcoes()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ' A lista mostra as opções do menu escolhido.
    Sub mostrar_opcoes()
        ' With no menu selected, the filter becomes cod_principal=0, which lists only options
        ' filed under menu 0.
        Dim wc_filtro As String = "cod_principal=" & If(IsNothing(cboPrincipal.EditValue) OrElse IsDBNull(cboPrincipal.EditValue), 0, CInt(cboPrincipal.EditValue))
        ' The grid gets a DataView over tbOpcao, so ticks write straight into tbOpcao and are kept
        ' when the user switches menus.
        GridControl1.DataSource = New DataView(tbOpcao, wc_filtro, "descricao", DataViewRowState.CurrentRows)
    End Sub

    Private Sub cboPrincipal_EditValueChanged(sender As Object, e As EventArgs) Handles cboPrincipal.EditValueChanged
        ' PostEditor pushes a pending checkbox edit into tbOpcao before the view is replaced, so
        ' the last tick is not lost.
        GridView1.PostEditor()
        mostrar_opcoes()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' This commits a checkbox still being edited, so it is counted in the save.
        GridView1.PostEditor()

        If Not confirma("Salvar", "Deseja salvar alterações ?") Then Exit Sub

        ' Cada menu do usuário é gravado com as opções marcadas nele.
        For Each drPrincipal As DataRow In tbPrincipal.Rows
            ' Each menu gets its own call with only its ticked codes, and a menu with no ticks is
            ' still sent with an empty table.
            Dim tbAcesso As New DataTable("acesso")
            tbAcesso.Columns.Add("codigo", GetType(Integer))
            For Each dr As DataRow In tbOpcao.Select("cod_principal=" & drPrincipal.Item("codigo"))
                ' Only options under menus in tbPrincipal are sent, so options of menus the user
                ' lacks are never saved.
                If dr.Item("marcado") = True Then tbAcesso.Rows.Add(CInt(dr.Item("codigo")))
            Next

            Dim wl_conectado As Boolean = True
            Dim tbRetorno As New DataTable
            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    tbRetorno = WebServiceLocal.frmControleAcessoOpcao_salvar(wn_wregcliente, wn_codigousuario, drPrincipal.Item("codigo"), tbAcesso)
                Else
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    tbRetorno = ws.frmControleAcessoOpcao_salvar(wn_wregcliente, wn_codigousuario, drPrincipal.Item("codigo"), tbAcesso)
                End If
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try

            ' A failure ends the loop, so earlier menus are already saved while later ones keep
            ' their old settings. For example, with three menus and an error on the second, only
            ' the first is saved.
            If Not wl_conectado Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Exit Sub
            End If
        Next

        mensagem("Atenção!", "Configurações efetuadas com sucesso.")
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
