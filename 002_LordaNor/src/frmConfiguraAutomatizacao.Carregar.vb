' Loads the data for a marketplace automation settings form and decides whether the form may open.
' On load, carrega_dataset clears the form's tables, builds a store query, fetches seven tables
' from the server and binds five of them to binding sources. If that fails, or if the first
' parameters row has mp_avancado false, the form is disposed before preencher_campos runs. The
' tables are shared form fields, so preencher_campos relies on carrega_dataset having filled them
' first.
Partial Public Class frmConfiguraAutomatizacao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The order here matters: Rows(0) of tbParametros is read only after carrega_dataset
    ''' succeeded, which means tbParametros was checked as non-empty, so the index cannot fail on an
    ''' empty table.
    ''' </summary>
    Private Sub frmConfiguraAutomatizacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If tbParametros.Rows(0).Item("mp_avancado") = False Then
            Rotinas.mensagem("Atenção!", "Opção disponível apenas para usuários com plano de Marketplace Avançado.")
            Me.Dispose()
            Exit Sub
        End If

        ' Reached only when both the load and the plan check pass.
        preencher_campos()
    End Sub

    ''' <summary>
    ''' Returns True only when none of the seven fetched tables is empty and the binding sources are
    ''' set; an empty table or any exception shows an error and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbParametros.Rows.Clear()
        tbLoja.Rows.Clear()
        tbLojaAtende.Rows.Clear()
        tbLojaTransfere.Rows.Clear()
        tbComputadores.Rows.Clear()
        tbCanal.Rows.Clear()

        ' These six tables describe one SELECT; only the table, field, where and order lists get
        ' entries, while join and group stay as tabelas_SELECT_criar left them.
        Dim tbs As New DataTable("tabelas")
        Dim cams As New DataTable("campos")
        Dim joi As New DataTable("join")
        Dim whe As New DataTable("where")
        Dim ord As New DataTable("order")
        Dim gro As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(tbs, cams, joi, whe, ord, gro)

        Rotinas.tabelas_SELECT_inserirtabela(tbs, "loja", "loja", 0)
        Rotinas.tabelas_SELECT_inserircampos(cams, "loja", "codigo")
        Rotinas.tabelas_SELECT_inserircampos(cams, "loja", "fantasia")
        ' Restricts tbLoja to stores filtered on usaestoquemp, sorted by fantasia.
        Rotinas.tabelas_SELECT_inserirwhere(whe, "loja", "usaestoquemp", "Bit", 0, Today, "", 0, True, "=")
        Rotinas.tabelas_SELECT_inserirorder(ord, "loja", "fantasia")

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal; any other value builds a SOAP client.
            ' Both branches make the same seven calls with the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbParametros = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_parametros", "codigo")
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbs, cams, whe, joi, ord, gro)
                tbComputadores = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "computadores", "nome")
                tbLojaTodas = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)
                tbLojaAtende = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "ordem")
                tbLojaTransfere = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "ordem")
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_canal", "codigo,descricao,auto_confirmadados", "descricao", "")
            Else
                Dim wcf_Web_retaguarda As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ' The client created on the line above is replaced at once by the one from
                ' criar_obj_web(0).
                wcf_Web_retaguarda = Rotinas.criar_obj_web(0)
                tbParametros = wcf_Web_retaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_parametros", "codigo")
                tbLoja = wcf_Web_retaguarda.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbs, cams, whe, joi, ord, gro)
                tbComputadores = wcf_Web_retaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "computadores", "nome")
                tbLojaTodas = wcf_Web_retaguarda.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)
                tbLojaAtende = wcf_Web_retaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "ordem")
                tbLojaTransfere = wcf_Web_retaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "ordem")
                tbCanal = wcf_Web_retaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_canal", "codigo,descricao,auto_confirmadados", "descricao", "")
            End If
            ' The wait indicator is also closed in the Catch, so it never stays open after an
            ' exception.
            Rotinas.fechar_aguardando()

            ' Or is not short-circuited, so every table is checked; one empty table, for example
            ' no computers registered, fails the whole load.
            If Rotinas.tb_Vazia(tbParametros) Or
            Rotinas.tb_Vazia(tbLoja) Or
            Rotinas.tb_Vazia(tbComputadores) Or
            Rotinas.tb_Vazia(tbLojaTodas) Or
            Rotinas.tb_Vazia(tbLojaAtende) Or
            Rotinas.tb_Vazia(tbLojaTransfere) Or
            Rotinas.tb_Vazia(tbCanal) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ComputadoresBindingSource.DataSource = tbComputadores
            ' LojaBindingSource gets tbLojaTodas; the filtered tbLoja is not bound here.
            LojaBindingSource.DataSource = tbLojaTodas
            MpautolojaatendeBindingSource.DataSource = tbLojaAtende
            MpautolojatransfereBindingSource.DataSource = tbLojaTransfere
            MpcanalBindingSource.DataSource = tbCanal

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
