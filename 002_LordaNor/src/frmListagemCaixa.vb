''' <summary>
''' Lists cash registers (venda_caixa rows) whose opening date falls within a chosen range, and
''' offers printing, detail, report and force-close actions on the grid row the user selects. The
''' search button builds a query description in six DataTables and sends it either to
''' WebServiceLocal or to a SOAP client. The result is stored in tbCaixaDia and bound to the grid.
''' The action handlers then read the selected row back from tbCaixaDia, so they depend on a search
''' having filled it first. The detailed-report action passes its station choice through the public
''' field wc_estacaoselecionada before opening frmRelatorioDetalhadoCaixa.
''' </summary>
Public Class frmListagemCaixa
    Public tbCaixaDia As New DataTable
    Public wc_estacaoselecionada As String

    Private Sub frmListagemCaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Grid layout is restored under this form's Name, the same key that the save and delete
        ' layout buttons use.
        carregar_layout_grid(GridView1, Me.Name)
        ' Both ends of the range default to today, so the first search returns only the registers
        ' opened today.
        dtInicio.EditValue = Today
        dtFinal.EditValue = Today
        ' The force-close option is shown only when the logged-in user's description is exactly
        ' "VELMEREX".
        If stUsuario.descricao = "VELMEREX" Then
            navFecharCaixa.Visible = True
        Else
            navFecharCaixa.Visible = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Removing the time lets the inclusive >= and <= filters on dtabre cover whole days; with
        ' start 10th and end 12th, registers opened on the 10th, 11th and 12th are returned.
        Dim dt_inicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim dt_final As Date = data_sem_hora(dtFinal.DateTime)
        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")
        Dim tbJOIN As New DataTable("join")
        Dim tbWHERE As New DataTable("where")
        Dim tbORDER As New DataTable("order")
        Dim tbGROUP As New DataTable("group")
        ' Creates the six empty query-description tables; the calls that follow fill them with
        ' tables, columns, joins, filters and ordering for the select_tabelas_padrao_unica call.
        tabelas_SELECT_criar(tbTABELAS, tbCAMPOS, tbJOIN, tbWHERE, tbORDER, tbGROUP)
        tabelas_SELECT_inserirtabela(tbTABELAS, "venda_caixa", "venda_caixa", 0)
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_caixa", "venda_caixa.*")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_caixa", "loja.fantasia")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_caixa", "usuario.descricao as usuario_descricao")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_caixa", "venda_caixastatus.descricao as vendacaixastatus_descricao")
        tabelas_SELECT_inserirjoin(tbJOIN, "venda_caixa", "inner join loja on venda_caixa.cod_loja=loja.codigo")
        tabelas_SELECT_inserirjoin(tbJOIN, "venda_caixa", "inner join usuario on venda_caixa.cod_usuario=usuario.codigo")
        tabelas_SELECT_inserirjoin(tbJOIN, "venda_caixa", "inner join venda_caixastatus on venda_caixa.cod_status=venda_caixastatus.codigo")
        tabelas_SELECT_inserirwhere(tbWHERE, "venda_caixa", "dtabre", "Date", 0, dt_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWHERE, "venda_caixa", "dtabre", "Date", 0, dt_final, "", 0, False, "<=")
        ' Rows are sorted by store name and then by station.
        tabelas_SELECT_inserirorder(tbORDER, "venda_caixa", "fantasia")
        tabelas_SELECT_inserirorder(tbORDER, "venda_caixa", "estacao")
        tbCaixaDia.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" queries WebServiceLocal directly; any other type goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCaixaDia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            Else
                Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wb = criar_obj_web(0)
                tbCaixaDia = wb.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            End If
            fechar_aguardando()
            ' An empty result is reported as an error, and the binding source keeps its previous
            ' data.
            If tb_Vazia(tbCaixaDia) = True Then
                erro_comum("Não foi possível processar consulta.")
            Else
                CaixadiaBindingSource.DataSource = tbCaixaDia
                GridView1.CollapseAllGroups()
            End If
        Catch ex As Exception
            ' Closes the waiting indicator before the error message, so it is not left open when
            ' the query throws.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Private Sub navVerCaixa_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerCaixa.LinkClicked
        ' Each row action exits silently unless linha_valida confirms a usable grid row.
        If linha_valida(GridView1) = False Then Exit Sub
        frmListagemCaixaDetalhe.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Caixas do dia: " & format_data(dtInicio.DateTime), False)
    End Sub

    Private Sub navFechamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFechamento.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        stConfirma.titulo = "Impressão do Caixa"
        stConfirma.corpo = "Selecione o Tipo de Relatório para Impressão"
        stConfirma.botao1 = "Somente o Caixa Selecionado"
        stConfirma.botao2 = "Todos os Caixas da Estação Selecionada"
        stConfirma.botao3 = "Cancelar"
        frmConfirmaOpcoes.ShowDialog()
        ' retorno holds the number of the button chosen in frmConfirmaOpcoes; 3 (Cancel) does
        ' nothing.
        Select Case stConfirma.retorno
            Case 1
                impressao_relatorio_caixa(tbCaixaDia.Rows(wn_linhadev(GridView1))("codigo"), True)
            Case 2
                With tbCaixaDia.Rows(wn_linhadev(GridView1))
                    ' Passes the selected row's station, opening date and store for the
                    ' station-wide report.
                    impressao_relatorio_caixa_estacaoes(.Item("estacao"), .Item("dtabre"), .Item("cod_loja"), True)
                End With
            Case 3

        End Select
    End Sub

    Private Sub navDetalhado_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhado.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        stConfirma.titulo = "Caixa Detalhado"
        stConfirma.corpo = "Selecione o Tipo de Relatório para Impressão"
        stConfirma.botao1 = "Somente Estação Selecionada"
        stConfirma.botao2 = "Todas as Estações"
        stConfirma.botao3 = "Cancelar"
        frmConfirmaOpcoes.ShowDialog()
        ' Cancel exits before the report opens. Any other unmatched retorno still opens it, using
        ' whatever station value is already stored.
        Select Case stConfirma.retorno
            Case 1
                With tbCaixaDia.Rows(wn_linhadev(GridView1))
                    wc_estacaoselecionada = .Item("estacao")
                End With
            Case 2
                ' An empty station value stands for all stations.
                wc_estacaoselecionada = ""
            Case 3
                Exit Sub
        End Select
        frmRelatorioDetalhadoCaixa.ShowDialog()
    End Sub

    Private Sub navFecharCaixa_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFecharCaixa.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' Only registers with cod_status 0 can be closed; a successful close sets the status to 1.
        If tbCaixaDia.Rows(wn_linhadev(GridView1))("cod_status") <> 0 Then
            mensagem("Atenção!", "Este caixa não está aberto.")
            Exit Sub
        End If
        If confirma("Fechar", "Confirma fechamento do caixa selecionado ?") = False Then Exit Sub
        Dim wregcaixa As Integer = tbCaixaDia.Rows(wn_linhadev(GridView1))("codigo")
        ' Any exception from either service path sets this to False and is reported as a
        ' connection failure, not as the exception text.
        Dim varconexao As Boolean = True
        Dim tbF As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbF = WebServiceLocal.frmCaixa_FecharAdmVelmerex(wn_wregcliente, wregcaixa)
            Catch ex As Exception
                varconexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wb = criar_obj_web(0)
                tbF = wb.frmCaixa_FecharAdmVelmerex(wn_wregcliente, wregcaixa)
            Catch ex As Exception
                varconexao = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If varconexao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service replies with a first row whose vf flag marks success and whose mensagem
        ' column carries the error text.
        If tbF.Rows(0).Item("vf") = False Then
            erro_comum(tbF.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' The grid row is updated in place instead of being re-queried. Closing date and time are
        ' copied from the opening values, matching what the grid shows for the closed register.
        With tbCaixaDia.Rows(wn_linhadev(GridView1))
            .Item("dtfecha") = .Item("dtabre")
            .Item("hrfecha") = .Item("hrabre")
            .Item("cod_status") = 1
        End With
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
