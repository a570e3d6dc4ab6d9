' Lets the user pick a store, then one of its stations and a date, and asks the backend to create
' a cash register for that combination. The steps run in order: loading fills the store list and
' the VELMEREX user table, SimpleButton5 loads the chosen store's stations and opens the next
' panels, and cmdConfirma sends the request and reads back a single result row. Every data call
' has two identical routes. When wc_tipoacesso is "D" the local functions are called directly;
' otherwise the call goes through the retaguarda web service client returned by criar_obj_web(0).
Imports DevExpress.XtraReports.UI
Imports LordaNor.WebServiceLocal

Public Class frmCriarCaixaRetaguardaLoja

    ''' <summary>
    ''' These tables are shared across the steps: the store table feeds cmbLoja, stations feed
    ''' cmbEstacao, and the user table supplies the creator code at confirmation.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbEstacao As New DataTable
    Dim tbUsuarioVelmerex As New DataTable
    Private Sub frmCriarCaixaRetaguardaLoja_Load(sender As Object, e As EventArgs) Handles Me.Load
        fra1.Enabled = True
        fra2.Visible = False
        fra3.Visible = False
        dtData.DateTime = Today
        ' If either table fails to load, the form disposes itself before it is ever usable.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns False if either table is empty, so later steps can safely read Rows(0). On success
    ''' it also preselects the first store.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbLoja.Rows.Clear()
        tbUsuarioVelmerex.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbUsuarioVelmerex = carrega_cadastro_padrao_string(wn_wregcliente, "usuario", "codigo", "descricao", "VELMEREX")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbUsuarioVelmerex = ws.carrega_cadastro_padrao_string(wn_wregcliente, "usuario", "codigo", "descricao", "VELMEREX")
            End If
            fechar_aguardando()
            ' VB's Or evaluates both checks, so both tables are always tested.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbUsuarioVelmerex) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja
            cmbLoja.EditValue = tbLoja.Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Function carrega_dataset_estacao() As Boolean
        tbEstacao.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbEstacao = carrega_cadastro_query_int(wn_wregcliente, "select estacao as descricao from venda_caixa where cod_loja=@pvalor group by estacao", cmbLoja.EditValue)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbEstacao = ws.carrega_cadastro_query_int(wn_wregcliente, "select estacao as descricao from venda_caixa where cod_loja=@pvalor group by estacao", cmbLoja.EditValue)
            End If
            fechar_aguardando()
            If tb_Vazia(tbEstacao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            EstacaoBindingSource.DataSource = tbEstacao
            cmbEstacao.EditValue = tbEstacao.Rows(0).Item("descricao")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If carrega_dataset_estacao() = False Then
            Exit Sub
        End If
        ' Disabling fra1 locks the store choice so it cannot diverge from the loaded station list.
        fra1.Enabled = False
        fra2.Visible = True
        fra3.Visible = True
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma("Caixa", "Deseja criar o caixa ?") = False Then Exit Sub
        Dim vok As Boolean = True
        Dim tb As New DataTable
        ' The first VELMEREX user is recorded as creator; carrega_dataset guarantees the row
        ' exists.
        Dim n_usuario As Integer = tbUsuarioVelmerex.Rows(0).Item("codigo")
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = frmVelmerexCriarCaixa(wn_wregcliente, cmbLoja.EditValue, n_usuario, cmbEstacao.Text, dtData.DateTime)
            Catch ex As Exception
                vok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmVelmerexCriarCaixa(wn_wregcliente, cmbLoja.EditValue, n_usuario, cmbEstacao.Text, dtData.DateTime)
            Catch ex As Exception
                vok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' vok is False only when the call threw. Otherwise tb is expected to hold a row with vf
        ' and mensagem.
        If vok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' When vf is False, the server's mensagem is shown and the form stays open so the user
            ' can retry.
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
            Else
                mensagem("Atenção!", "Caixa criado com sucesso. Aguarde a comunicação na loja.")
                ' The form closes only after a successful creation.
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
