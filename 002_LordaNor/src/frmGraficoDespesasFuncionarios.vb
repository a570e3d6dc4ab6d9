''' <summary>
''' Lists the func_pd register beside a period that defaults to primeiro_dia(Today) through Today.
''' The register comes from carrega_cadastro_padrao: through WebServiceLocal when wc_tipoacesso is
''' "D", otherwise through the SOAP client. The public fields hold the period and one func_pd code.
''' navDetalhe fills all three from the date controls and from the row wn_linhadev gives, right
''' before it opens frmGraficoDespesasFuncionariosDetalhe. Atualizar reloads the list and copies the
''' dates again; only a failed load during Load disposes the form.
''' </summary>
Public Class frmGraficoDespesasFuncionarios

    ''' <summary>
    ''' Public, so other forms can read the period; copied from dtInicio and dtFinal after each
    ''' successful load and before each detail.
    ''' </summary>
    Public wd_dtinicio As Date
    Public wd_dtfinal As Date
    Public wn_codigopd As Integer
    Dim tbPD As New DataTable

    Private Sub frmGraficoDespesasFuncionarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today
        optUsarLoja.EditValue = 0
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPD = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "func_pd", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPD = ws.carrega_cadastro_padrao(wn_wregcliente, "func_pd", "descricao")
            End If
            fechar_aguardando()
            If tbPD.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            wd_dtinicio = dtInicio.DateTime
            wd_dtfinal = dtFinal.DateTime
            GridControl1.DataSource = tbPD
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        carrega_dataset()
    End Sub

    Private Sub navDetalhe_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhe.LinkClicked
        ' linha_valida must pass first, because the code is then read from the tbPD row at the
        ' index wn_linhadev returns.
        If Not linha_valida(GridView1) Then Exit Sub
        wd_dtinicio = dtInicio.DateTime
        wd_dtfinal = dtFinal.DateTime
        wn_codigopd = tbPD.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmGraficoDespesasFuncionariosDetalhe.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, Me.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
