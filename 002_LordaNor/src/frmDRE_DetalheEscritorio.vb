''' <summary>
''' Builds and shows a grouped expense breakdown for the date range chosen on frmDRE, with two row
''' sources: accounts-payable titles and provision details. On load, carrega_dataset describes two
''' SELECTs in shared definition tables and sends them to a web service, either an in-process one or
''' a SOAP client. It then appends the provision rows to the title table and binds the result to the
''' grid. If loading fails, the form disposes itself, so it never opens with an empty or partial
''' grid.
''' </summary>
Public Class frmDRE_DetalheEscritorio

    ''' <summary>
    ''' Holds the web service result; after loading, its "cp_titulo" table holds both title and
    ''' provision rows and backs the grid.
    ''' </summary>
    Dim dsTabelas As New DataSet


    Private Sub frmDRE_DetalheEscritorio_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A False result means the error was already shown to the user, so the form disposes
        ' itself instead of opening.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the query ran and the grid was bound. Every failure path shows a
    ''' message and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean


        ' The period comes from the frmDRE default instance, so that form's date controls must
        ' hold the intended range before this runs.
        Dim dtvence1 As Date = frmDRE.dtVence1.DateTime
        Dim dtvence2 As Date = frmDRE.dtVence2.DateTime

        'recebe dados para comando 
        Dim dtSelectTabelas As New DataTable("tabelas")
        ' The six definition tables are shared by both SELECTs; each entry is keyed by the table
        ' name passed with it ("cp_titulo" or "cp_provisaodet").
        Dim dtSelectCampos As New DataTable("campos")
        Dim dtSelectJoin As New DataTable("join")
        Dim dtSelectWhere As New DataTable("where")
        Dim dtSelectOrder As New DataTable("order")
        Dim dtSelectGroup As New DataTable("group")
        'prepara dados para realizar select do sistema
        Call Rotinas.tabelas_SELECT_criar(dtSelectTabelas, dtSelectCampos, dtSelectJoin, dtSelectWhere, dtSelectOrder, dtSelectGroup)

        'tabela principal
        Call Rotinas.tabelas_SELECT_inserirtabela(dtSelectTabelas, "cp_titulo", "cp_titulo", 0)
        'campos
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_titulo", "sum(cp_titulo.vloriginal-cp_titulo.vldesconto+cp_titulo.vljuros) * -1 as valor")
        ' The second, third and fourth columns must match the provision SELECT's aliases, because
        ' the merge loop copies provision rows by these column names.
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_titulo", "cp_grupo.descricao as descricao_grupo")
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_titulo", "cp_subgrupo.descricao as descricao_subgrupo")
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_titulo", "CAST('PADRÃO' as varchar) as tipo")
        'joins
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
        ' The two date entries bound dtincidencia inclusively on both ends, so titles dated
        ' exactly on dtvence1 or dtvence2 are included.
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "dtincidencia", "Date", 0, dtvence1, "", 0, False, ">=")
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "dtincidencia", "Date", 0, dtvence2, "", 0, False, "<=")
        ' For Bit fields the Boolean argument carries the compared value: mercadoria passes False
        ' here and rateio passes True below.
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "cp_grupo.mercadoria", "Bit", 0, Today, "", 0, False, "=")
        'apenas centro de custo rateio
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "cp_ccusto.rateio", "Bit", 0, Today, "", 0, True, "=")
        ' The subgroup filters here and below are repeated in the provision SELECT, so both
        ' sources cover the same DRE subgroups.
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "cp_subgrupo.cod_subgrupoDRE", "Int", 2, Today, "", 0, False, "=")
        'desconsiderar cancelados
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "cp_titulo.cod_status", "Int", 3, Today, "", 0, False, "<>")
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_titulo", "cp_subgrupo.idDRE", "Int", 0, Today, "", 0, False, "=")
        'groupby
        Call Rotinas.tabelas_SELECT_inserirgroup(dtSelectGroup, "cp_titulo", "cp_grupo.descricao")
        Call Rotinas.tabelas_SELECT_inserirgroup(dtSelectGroup, "cp_titulo", "cp_subgrupo.descricao")
        'orderby
        Call Rotinas.tabelas_SELECT_inserirorder(dtSelectOrder, "cp_titulo", "cp_grupo.descricao")
        Call Rotinas.tabelas_SELECT_inserirorder(dtSelectOrder, "cp_titulo", "cp_subgrupo.descricao")


        'tabela cp_provisaodet
        'tabela principal
        Call Rotinas.tabelas_SELECT_inserirtabela(dtSelectTabelas, "cp_provisaodet", "cp_provisaodet", 0)
        'campos
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_provisaodet", "sum(case when cp_provisaocab.tipodc='C' then cp_provisaodet.vloriginal else cp_provisaodet.vloriginal*-1 end) as valor")
        ' Provision valor is positive for tipodc 'C' and negated otherwise. For example, a 200
        ' detail under a 'D' header sums as -200, matching the titles' negative sign for expenses.
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_provisaodet", "cp_grupo.descricao as descricao_grupo")
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_provisaodet", "cp_subgrupo.descricao as descricao_subgrupo")
        Call Rotinas.tabelas_SELECT_inserircampos(dtSelectCampos, "cp_provisaodet", "CAST('PROVISÃO' as varchar) as tipo")
        'joins
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_provisaodet", "inner join cp_provisaocab on cp_provisaodet.cod_nota=cp_provisaocab.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_provisaodet", "inner join cp_ccusto on cp_provisaocab.cod_ccusto=cp_ccusto.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_provisaodet", "inner join cp_grupo on cp_provisaocab.cod_grupo=cp_grupo.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(dtSelectJoin, "cp_provisaodet", "inner join cp_subgrupo on cp_provisaocab.cod_subgrupo=cp_subgrupo.codigo")
        ' Provisions are filtered on dtvencimento, while titles use dtincidencia.
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_provisaodet", "dtvencimento", "Date", 0, dtvence1, "", 0, False, ">=")
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_provisaodet", "dtvencimento", "Date", 0, dtvence2, "", 0, False, "<=")
        'apenas centro de custo rateio
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_provisaodet", "cp_ccusto.rateio", "Bit", 0, Today, "", 0, True, "=")
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_provisaodet", "cp_grupo.mercadoria", "Bit", 0, Today, "", 0, False, "=")
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_provisaodet", "cp_subgrupo.cod_subgrupoDRE", "Int", 2, Today, "", 0, False, "=")
        Call Rotinas.tabelas_SELECT_inserirwhere(dtSelectWhere, "cp_provisaodet", "cp_subgrupo.idDRE", "Int", 0, Today, "", 0, False, "=")
        'groupby
        Call Rotinas.tabelas_SELECT_inserirgroup(dtSelectGroup, "cp_provisaodet", "cp_grupo.descricao")
        Call Rotinas.tabelas_SELECT_inserirgroup(dtSelectGroup, "cp_provisaodet", "cp_subgrupo.descricao")
        'orderby
        Call Rotinas.tabelas_SELECT_inserirorder(dtSelectOrder, "cp_provisaodet", "cp_grupo.descricao")
        Call Rotinas.tabelas_SELECT_inserirorder(dtSelectOrder, "cp_provisaodet", "cp_subgrupo.descricao")


        Try
            Call exibir_aguardando()

            ' Access type "D" calls the local service object directly; any other type goes through
            ' a SOAP client built by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dtSelectTabelas, dtSelectCampos, dtSelectWhere, dtSelectJoin, dtSelectOrder, dtSelectGroup)
            Else
                Dim webserv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                webserv = criar_obj_web(0)

                dsTabelas = webserv.select_tabelas_padrao(wn_wregcliente, dtSelectTabelas, dtSelectCampos, dtSelectWhere, dtSelectJoin, dtSelectOrder, dtSelectGroup)
            End If

            ' Closing the wait indicator here and in the Catch keeps it from staying open whatever
            ' the outcome.
            Call fechar_aguardando()

            ' An empty DataSet means the service returned nothing usable, so loading is reported
            ' as failed.
            If dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Each provision row is copied into the title table, so one table holds both sources
            ' and the grid needs a single data source.
            For i As Integer = 0 To dsTabelas.Tables("cp_provisaodet").Rows.Count - 1

                dsTabelas.Tables("cp_titulo").Rows.Add()
                ' Rows.Add() appends a blank row at the end, so the last index points at the row
                ' just added.
                With dsTabelas.Tables("cp_titulo").Rows(dsTabelas.Tables("cp_titulo").Rows.Count - 1)
                    ' Title rows carry valor as sum(vloriginal-vldesconto+vljuros)*-1. For
                    ' example, 100-10+5 gives -95, so both sources share one sign convention here.
                    .Item("valor") = dsTabelas.Tables("cp_provisaodet").Rows(i).Item("valor")
                    .Item("descricao_grupo") = dsTabelas.Tables("cp_provisaodet").Rows(i).Item("descricao_grupo")
                    .Item("descricao_subgrupo") = dsTabelas.Tables("cp_provisaodet").Rows(i).Item("descricao_subgrupo")
                    ' The copied tipo ('PROVISÃO') lets the grid tell provision rows apart from
                    ' title rows ('PADRÃO').
                    .Item("tipo") = dsTabelas.Tables("cp_provisaodet").Rows(i).Item("tipo")
                End With
            Next

            ' Binding happens only after the merge, so the grid never shows titles without their
            ' provisions.
            DreescritorioBindingSource.DataSource = dsTabelas.Tables("cp_titulo")

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            ' Any exception from the service call or the merge is shown with its own message and
            ' ends in False.
            Call erro_comum(ex.Message)

            Return False
        End Try


    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid contents under the report title given here.
        Call botao_imprimir(GridControl1, GridView1, "DRE - Detalhamanto de Despesas do Escritório", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, the same way a failed load does.
        Me.Dispose()
    End Sub
End Class
