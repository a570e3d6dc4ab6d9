' Loads the store list when the form opens, then, for a chosen date and store, fetches three
' tables: the overtime rows, a holiday count for that date and store, and the minutes already
' posted per employee over a date range around that date. Each fetch goes to WebServiceLocal when
' the access type is "D" and to a SOAP client otherwise. From the date and the holiday count it
' sets a day coefficient and a Sunday-or-holiday flag, which are exposed as public fields together
' with the tables. The top frame locks after a successful search, and "new" clears the grid and
' unlocks it.
Imports DevExpress.XtraNavBar

Public Class frmLancarHoraExtra
    Dim tbLoja As New DataTable
    Dim tbFeriado As New DataTable
    Public tbHoraExtra As New DataTable
    ''' <summary>
    ''' Only a successful search sets these two fields. Until then they stay 0 and False.
    ''' </summary>
    Public wn_coefdia As Single = 0
    Public wl_domingoferiado As Boolean = False
    Public tbHorasLancadas As New DataTable

    Private Sub frmLancarHoraExtra_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtInicio.DateTime = Today
        fraTopo.Enabled = True
        ' If the store list can't be loaded, the form is disposed before it is shown.
        If carregar_dataset() = False Then
            Dispose()
            Exit Sub
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses the local service. Any other value uses the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbLoja = servico.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If
            fechar_aguardando()

            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja
            ' A user tied to a store gets that store fixed. Otherwise the lookup defaults to the
            ' first row's codigo, which exists because empty tables were rejected above.
            If stUsuario.cod_loja <> 0 Then
                LookUpEdit2.EditValue = stUsuario.cod_loja
                LookUpEdit2.Enabled = False
            Else
                LookUpEdit2.EditValue = tbLoja.Rows(0)("codigo")
                LookUpEdit2.Enabled = True
            End If
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' These bounds come from primeiro_dia and ultimo_dia of the chosen date and are applied
        ' below as inclusive >= and <= filters on dthrextra.
        Dim dtInicioHr As Date = primeiro_dia(dtInicio.DateTime)
        Dim dtFimHr As Date = ultimo_dia(dtInicioHr)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' The first query counts holiday headers joined to their details for the exact chosen date
        ' and store. Because it is a count with no grouping, it yields one row even when the count
        ' is zero.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "func_feriadocab", "func_feriadocab", 0)
        tabelas_SELECT_inserircampos(campos, "func_feriadocab", "count(func_feriadocab.codigo) as feriado")
        tabelas_SELECT_inserirjoin(join, "func_feriadocab", "inner join func_feriadodet on func_feriadocab.codigo=func_feriadodet.cod_cabec")
        tabelas_SELECT_inserirwhere(where, "func_feriadocab", "dtferiado", "Date", 0, dtInicio.DateTime, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(where, "func_feriadocab", "cod_loja", "Int", LookUpEdit2.EditValue, Today, "", 0, False, "=")

        Dim tabelas2 As New DataTable("tabelas2")
        Dim campos2 As New DataTable("campos2")
        Dim join2 As New DataTable("join2")
        Dim where2 As New DataTable("where2")
        Dim order2 As New DataTable("order2")
        Dim group2 As New DataTable("group2")
        tabelas_SELECT_criar(tabelas2, campos2, join2, where2, order2, group2)
        tabelas_SELECT_inserirtabela(tabelas2, "func_hrextra", "func_hrextra", 0)
        ' The second query sums minutes for each codfunc, grouped by employee, within the date
        ' range.
        tabelas_SELECT_inserircampos(campos2, "func_hrextra", "sum(minutos) as total")
        tabelas_SELECT_inserircampos(campos2, "func_hrextra", "codfunc")
        tabelas_SELECT_inserirwhere(where2, "func_hrextra", "dthrextra", "Date", 0, dtInicioHr, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where2, "func_hrextra", "dthrextra", "Date", 0, dtFimHr, "", 0, False, "<=")
        tabelas_SELECT_inserirgroup(group2, "func_hrextra", "codfunc")

        tbHoraExtra.Rows.Clear()
        tbFeriado.Rows.Clear()
        tbHorasLancadas.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbHoraExtra = WebServiceLocal.frmFuncLancaHoraExtra(wn_wregcliente, dtInicio.DateTime, LookUpEdit2.EditValue)
                tbFeriado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbHorasLancadas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas2, campos2, where2, join2, order2, group2)
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbHoraExtra = servico.frmFuncLancaHoraExtra(wn_wregcliente, dtInicio.DateTime, LookUpEdit2.EditValue)
                tbFeriado = servico.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbHorasLancadas = servico.select_tabelas_padrao_unica(wn_wregcliente, tabelas2, campos2, where2, join2, order2, group2)
            End If
            fechar_aguardando()

            ' If any of the three results is empty, the search stops, the top frame stays enabled
            ' and the coefficient keeps its previous value.
            If tb_Vazia(tbHoraExtra) Or tb_Vazia(tbFeriado) Or tb_Vazia(tbHorasLancadas) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Sunday gives 2 whatever the holiday count. On other days a count of 0 gives 1.6 and
            ' any other count gives 2. For example, a Wednesday with one holiday record gives 2
            ' and True.
            If dtInicio.DateTime.DayOfWeek = DayOfWeek.Sunday Then
                wn_coefdia = 2
                wl_domingoferiado = True
            Else
                If tbFeriado.Rows(0)("feriado") = 0 Then
                    wn_coefdia = 1.6
                    wl_domingoferiado = False
                Else
                    wn_coefdia = 2
                    wl_domingoferiado = True
                End If
            End If
            FunchrextraBindingSource.DataSource = tbHoraExtra
            ' Locking the date and store keeps them matched to the loaded data until cmdNova
            ' unlocks them.
            fraTopo.Enabled = False
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub navEditar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEditar.LinkClicked
        ' The edit dialog opens modally, and only when the grid has a valid row.
        If linha_valida(GridView1) = False Then Exit Sub
        frmLancarHoraExtraManutencao.ShowDialog()
    End Sub

    Private Sub cmdNova_Click(sender As Object, e As EventArgs) Handles cmdNova.Click
        ' Clearing the rows empties the grid bound to tbHoraExtra, but wn_coefdia and the flag
        ' keep their last values.
        tbHoraExtra.Rows.Clear()
        fraTopo.Enabled = True
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
