''' <summary>
''' Menus (acesso_principal) liberados ao usuário marcado em frmControleAcesso. Salvar troca
''' todos os menus do usuário pelos marcados aqui.
''' </summary>
Public Class frmControleAcessoPrincipal

    ''' <summary>
    ''' This holds every menu, ordered by grupo and then descricao, plus the marcado column added on
    ''' load.
    ''' </summary>
    Public tbPrincipal As New DataTable
    Dim tbUsuarioPrincipal As New DataTable
    Dim wn_codigousuario As Integer

    Private Sub frmControleAcessoPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPrincipal = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "acesso_principal", "*", "grupo", "descricao", "")
                tbUsuarioPrincipal = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "acesso_usuario_principal", "cod_principal", "cod_usuario", wn_codigousuario)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPrincipal = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "acesso_principal", "*", "grupo", "descricao", "")
                tbUsuarioPrincipal = ws.carrega_cadastro_padrao_int(wn_wregcliente, "acesso_usuario_principal", "cod_principal", "cod_usuario", wn_codigousuario)
            End If
            fechar_aguardando()

            ' A user with no granted menu yields an empty tbUsuarioPrincipal, which also fails the
            ' load, so this form cannot open until at least one menu is granted.
            If tb_Vazia(tbPrincipal) Or tb_Vazia(tbUsuarioPrincipal) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' A coluna marcado só existe aqui: vem marcada para os menus que o usuário já tem.
            tbPrincipal.Columns.Add("marcado", GetType(Boolean))
            For Each dr As DataRow In tbPrincipal.Rows
                ' A menu is ticked when at least one acesso_usuario_principal row carries its
                ' codigo; for example, codigo 5 with one matching row gives True.
                dr.Item("marcado") = tbUsuarioPrincipal.Select("cod_principal=" & dr.Item("codigo")).Length > 0
            Next
            tbPrincipal.AcceptChanges()

            GridControl1.DataSource = tbPrincipal
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' This commits a checkbox still being edited, so it is included in the list below.
        GridView1.PostEditor()

        ' The list of ticked codes is built before the confirmation, and if nothing is ticked an
        ' empty list is still sent.
        Dim tbAcesso As New DataTable("acesso")
        tbAcesso.Columns.Add("codigo", GetType(Integer))
        For Each dr As DataRow In tbPrincipal.Rows
            If dr.Item("marcado") = True Then tbAcesso.Rows.Add(dr.Item("codigo"))
        Next

        If Not confirma("Salvar", "Deseja salvar alterações ?") Then Exit Sub

        Dim wl_conectado As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' All menus are saved in one server call, unlike the per-menu calls of the options
                ' screen.
                tbRetorno = WebServiceLocal.frmControleAcessoPrincipal_salvar(wn_wregcliente, wn_codigousuario, tbAcesso)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmControleAcessoPrincipal_salvar(wn_wregcliente, wn_codigousuario, tbAcesso)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the reply decides the result: vf False shows the server's mensagem
        ' text.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Atenção!", "Configurações efetuadas com sucesso.")
        ' The form closes only after a successful save; on any failure it stays open with the
        ' ticks intact.
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
