' Builds a payment cover sheet from the payslip dataset held by frmFolhaImpressaoLoja, listing
' each employee's name, current-account description and total in a grouped grid that can be
' printed. On load, carrega_dataset first fetches the current-account lookup into tbCC; if that
' fails the form disposes itself. The print title combines receipt type, month and year from the
' shared folha state.
Imports DevExpress.XtraGrid
Public Class frmCapaPagamentoLoja
    ''' <summary>
    ''' Current-account lookup (codigo to descricao), filled by carrega_dataset and read during Load
    ''' to translate each employee's cod_cc.
    ''' </summary>
    Dim tbCC As New DataTable

    Private Sub frmCapaPagamentoLoja_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            DsFolha.capa_loja.Rows.Clear()
            For i = 0 To frmFolhaImpressaoLoja.dsRecibo.Tables("funcionarios").Rows.Count - 1
                Dim tbR As DataRow = frmFolhaImpressaoLoja.dsRecibo.Tables("funcionarios").Rows(i)
                ' Each new row is then addressed by index i, which works only because capa_loja
                ' was cleared just before the loop.
                DsFolha.capa_loja.Rows.Add()
                DsFolha.capa_loja.Rows(i)("funcionario") = tbR("nome")
                DsFolha.capa_loja.Rows(i)("conta") = LordaNor.Rotinas.find_dataset(tbCC, "codigo", "descricao", tbR("cod_cc"))
                DsFolha.capa_loja.Rows(i)("valor") = tbR("total")
            Next

            GridView1.ExpandAllGroups()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbCC.Rows.Clear()
        Try
            LordaNor.Rotinas.exibir_aguardando()

            ' "D" uses the local service; any other value goes through the web client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCC = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "codigo")
            Else
                Dim wo As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wo = Rotinas.criar_obj_web(0)
                tbCC = wo.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "codigo")
            End If

            LordaNor.Rotinas.fechar_aguardando()
            ' An empty lookup counts as failure, so Load never builds rows without account
            ' descriptions.
            If Rotinas.tb_Vazia(tbCC) Then
                LordaNor.Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because the exception skips the earlier
            ' close.
            LordaNor.Rotinas.fechar_aguardando()
            LordaNor.Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim stTit As String = LordaNor.Rotinas.find_dataset(frmFolhaImpressaoLoja.DsFolha.tiporecibopagto, "codigo", "descricao", VariaveisPublicas.stFolha.tiporecibo)
        stTit = stTit & " - " & LordaNor.Rotinas.find_dataset(frmFolhaImpressaoLoja.DsFolha.meses, "codigo", "descricao", VariaveisPublicas.stFolha.mesref)
        stTit = stTit & "/" & VariaveisPublicas.stFolha.anoref

        ImpressaoDev.botao_imprimir(GridControl1, GridView1, stTit, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
