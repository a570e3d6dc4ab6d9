' Shows goods received per day. On load, the form fetches the active stores for the store lookup.
' On request, it builds a query that sums received quantity and cost per receipt date and binds
' the result to the grid. Each server call goes either to WebServiceLocal or to a SOAP client,
' depending on wc_tipoacesso, with a waiting indicator around it. The two radio groups switch the
' store and period filters on or off and enable the matching editors. A failed store load closes
' the form, since no store could be chosen.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraNavBar
Imports System.Net.Http
Imports Newtonsoft.Json
Imports RestSharp
Imports DevExpress.XtraPdfViewer

Public Class frmCR_RecebimentoAgrupadoDia
    ''' <summary>
    ''' Active stores bound to the store lookup; each load replaces the whole table.
    ''' </summary>
    Dim tbLoja_resumo As New DataTable
    Dim tbRecebimento_agrupado As New DataTable
    Private Sub frmCR_RecebimentoAgrupadoDia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The store filter starts off and the period filter on, with dates taken from primeiro_dia
        ' and ultimo_dia of today.
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        RadioGroup3.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        tbRecebimento_agrupado.Rows.Clear()

        ' Without the store list the form cannot filter by store, so a failed load disposes it at
        ' once.
        If Not carregar_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' Reset so that closing the picker without confirming leaves both dates unchanged; the
        ' picker exchanges values only through stPegaData.
        stPegaData.confirma = False
        ' Disposing the default instance first makes ShowDialog open a fresh picker instead of
        ' reusing a closed one.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        Try
            exibir_aguardando()
            ' D calls WebServiceLocal directly; any other value goes through the SOAP client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty or missing table counts as failure; otherwise the first store code is
            ' preselected so the lookup never starts blank.
            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojaBindingSource.DataSource = tbLoja_resumo
                LookUpEdit2.EditValue = tbLoja_resumo.Rows(0)("codigo")
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' Value 2 means a filter is off, so at least one group must be set to 1 before querying.
        If (RadioGroup2.EditValue = 2 And RadioGroup3.EditValue = 2) Then
            Call mensagem("Atenção!", "Selecione pelo menos um dos filtros para consulta.")
            Exit Sub
        End If

        ' Defaults span every store code and a wide date range, so the date conditions below are
        ' always added even when the period filter is off.
        Dim lojai As Integer = 0
        Dim lojaf As Integer = 99999
        Dim datai As Date = "01/01/1980"
        Dim dataf As Date = "01/01/2075"

        Dim temperiodo As Boolean = False

        If RadioGroup2.EditValue = 1 Then
            lojai = LookUpEdit2.EditValue
            lojaf = LookUpEdit2.EditValue
        End If

        If RadioGroup3.EditValue = 1 Then
            datai = dtInicio.DateTime
            dataf = dtFinal.DateTime
            temperiodo = True
        End If


        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "pedcompra_recebeitens", "pedcompra_recebeitens", 0)

        ' With the grouping by receipt date below, two items received the same day, 3 at cost 10
        ' and 2 at cost 5, give qtde_total 5 and custo_total 40.
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "sum(pedcompra_recebeitens.recebido) as qtde_total")
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "sum(pedcompra_recebeitens.recebido * pedcompra_recebeitens.precocusto) as custo_total")
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "pedcompra_recebecabec.data")

        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo")

        tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "pedcompra_recebecabec.data", "Date", 0, datai, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "pedcompra_recebecabec.data", "Date", 0, dataf, "", 0, False, "<=")
        ' lojai stays 0 when the store filter is off, so no store condition is added and all
        ' stores are summed.
        If lojai <> 0 Then
            tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_loja", "Int", lojai, Today, "", 0, False, "=")
        End If


        tabelas_SELECT_inserirorder(order, "pedcompra_recebeitens", "pedcompra_recebecabec.data")

        ' Grouping and ordering both use the receipt date, giving one row per day in date order.
        tabelas_SELECT_inserirgroup(group, "pedcompra_recebeitens", "pedcompra_recebecabec.data")


        tbRecebimento_agrupado.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRecebimento_agrupado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRecebimento_agrupado = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' A period with no receipts also arrives here and is reported as an error rather than
            ' shown as an empty grid.
            If tb_Vazia(tbRecebimento_agrupado) Then
                erro_comum("Não foi possível processar consulta.")
                Return
            Else
                RecebimentodiaBindingSource.DataSource = tbRecebimento_agrupado
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        If RadioGroup3.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False

        End If
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently displayed, under a fixed title.
        botao_imprimir(GridControl1, GridView1, "Recebimento Agrupado por Dia", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form the same way the load failure path does.
        Me.Dispose()
    End Sub

End Class
