' Lists payable provisions whose installment due dates fall in a chosen range and lets the user
' view, edit or print them. On load the form restores its saved grid layout and presets the two
' date pickers. The search button describes a SELECT as a set of DataTables, sends it to a local
' service or to a SOAP client depending on wc_tipoacesso, and binds the returned table. tbTitulo
' is shared state: the search replaces it and the view handler reads the selected row from it, so
' viewing relies on a search having filled it.
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler
Imports System.Data.SqlClient
Imports System.Data

Public Class frmProvisoes_Pagar
    ''' <summary>
    ''' Holds the last search result, which becomes the DataSource of ProvisoesabertoBindingSource,
    ''' so row indexes taken from GridView1 are resolved against this table.
    ''' </summary>
    Public tbTitulo As New DataTable
    Private Sub frmProvisoes_Pagar_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)

        dtVence1.Enabled = True
        dtVence2.Enabled = True

        ' The default range runs from primeiro_dia to ultimo_dia of today, and a search run
        ' without changing the pickers uses that span.
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)

        liberar_bloquear_botoes(NavBarControl1)

        tbTitulo.Rows.Clear()
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim wdt1 As Date
        Dim wdt2 As Date

        wdt1 = dtVence1.DateTime
        wdt2 = dtVence2.DateTime

        wdt1 = data_sem_hora(wdt1)
        wdt2 = data_sem_hora(wdt2)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' The six DataTables together describe one query: tabelas_SELECT_criar prepares them, the
        ' inserir calls add rows, and all six go to select_tabelas_padrao_unica.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "cp_provisaodet", "cp_provisaodet", 0)
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaodet.codigo")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaodet.cod_nota")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaodet.dtvencimento")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaodet.vloriginal")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaodet.nparcela")

        ' Header columns from cp_provisaocab are listed under the cp_provisaodet key and become
        ' reachable through the inner join on cod_nota below.
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.cod_ccusto")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.cod_grupo")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.cod_subgrupo")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.dtlanca")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.vlliquido")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.obs")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_provisaocab.tipodc")

        ' All three lookup tables have a descricao column, so each gets an alias to keep the
        ' result column names distinct.
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_ccusto.descricao as ccusto_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_provisaodet", "cp_subgrupo.descricao as subgrupo_descricao")

        ' Inner joins drop any installment whose header, cost center, group or subgroup has no
        ' matching codigo.
        tabelas_SELECT_inserirjoin(join, "cp_provisaodet", "inner join cp_provisaocab on cp_provisaodet.cod_nota=cp_provisaocab.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_provisaodet", "inner join cp_ccusto on cp_provisaocab.cod_ccusto=cp_ccusto.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_provisaodet", "inner join cp_grupo on cp_provisaocab.cod_grupo=cp_grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_provisaodet", "inner join cp_subgrupo on cp_provisaocab.cod_subgrupo=cp_subgrupo.codigo")

        ' The two conditions on dtvencimento form an inclusive range: with bounds on the 1st and
        ' the 31st, installments due on both of those days are kept.
        tabelas_SELECT_inserirwhere(where, "cp_provisaodet", "dtvencimento", "Date", 0, wdt1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "cp_provisaodet", "dtvencimento", "Date", 0, wdt2, "", 0, False, "<=")

        tabelas_SELECT_inserirorder(order, "cp_provisaodet", "dtvencimento")

        ' Clearing the table that is still bound empties the grid before the request. If the new
        ' result is empty, the binding is not replaced, so the grid stays empty.
        tbTitulo.Rows.Clear()

        Try
            exibir_aguardando()
            ' A wc_tipoacesso of "D" calls WebServiceLocal directly. Any other value goes through
            ' the client returned by criar_obj_web(0), which replaces the instance created on the
            ' declaration line.
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim objweb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objweb = criar_obj_web(0)
                tbTitulo = objweb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            If tb_Vazia(tbTitulo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ProvisoesabertoBindingSource.DataSource = tbTitulo
            GridView1.Focus()

        Catch ex As Exception
            ' The wait indicator is closed here as well, so a failed call does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub
    Private Sub navEditarLancamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditarTitulo.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        frmProvisoes_Editar.ShowDialog()
    End Sub
    Private Sub navVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerLancamento.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        ' wn_linhadev gives the tbTitulo index for the focused grid row. Its cod_nota goes through
        ' stPagarNota, with exibirsalvar False, to the modal frmProvisoesLancar.
        Dim wdr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))
        stPagarNota.codnota = CStr(wdr("cod_nota"))
        stPagarNota.exibirsalvar = False
        stPagarNota.nomeform = Me.Name
        stPagarNota.leituraXML = False
        frmProvisoesLancar.ShowDialog()
        wdr = Nothing
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Provisões", False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
