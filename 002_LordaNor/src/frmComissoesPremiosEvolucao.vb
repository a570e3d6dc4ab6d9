''' <summary>
''' Shows, for one store, a six-month run of sales figures per seller and month, ending at the
''' chosen month, with each row's percentage of its sales goal. On load it fills the period pickers
''' and fetches the store list, either from `WebServiceLocal` or from a SOAP client, depending on
''' the access type. The query button computes the date range and fetches `dsConsulta`.
''' `preencher_tabela_local` then copies each "consulta" row into `DsFinanceito.agrupado_vendedor`
''' through the `devolver_*` helpers, and `finalizar_premios` adds the goal percentage. The helpers
''' read `dsConsulta` and its "loja_configcomissao" settings row, so they only give meaningful
''' results after a successful query.
''' </summary>
Public Class frmComissoesPremiosEvolucao

    ''' <summary>
    ''' Store list bound to `LookUpEdit2`; it is replaced by whatever table the service returns on
    ''' each load.
    ''' </summary>
    Dim tbLoja As New DataTable
    ''' <summary>
    ''' Result of the last query; every `devolver_*` helper and `devolver_premio_tabela` read their
    ''' tables from here.
    ''' </summary>
    Public dsConsulta As New DataSet
    ''' <summary>
    ''' Win32 class style bit that disables the window's Close command.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200

    ''' <summary>
    ''' ORs the no-close bit into the class style before the window handle is created, so the form
    ''' is left through `navSair`.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get

            Dim myCp As CreateParams = MyBase.CreateParams

            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON

            CreateParams = myCp

        End Get
    End Property

    Private Sub frmComissoesPremiosEvolucao_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Restores the saved grid layout under the form name, the same key used by the save and
        ' delete layout buttons.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        cmbAno.Properties.Items.Clear()
        ' Seven entries: the current year and the six before it, newest first, each padded to four
        ' digits.
        For wi = 0 To 6
            cmbAno.Properties.Items.Add(Rotinas.strzeron(Today.AddYears(wi * -1).Year, 4))
        Next

        ' Defaults are zero-padded strings so they match the format of the items in the combos.
        cmbMes.EditValue = Rotinas.strzeron(Today.Month, 2)
        cmbAno.EditValue = Rotinas.strzeron(Today.Year, 4)

        lblTK.Text = ""
        lblPA.Text = ""

        optVendedor.EditValue = 1
        optCasa.EditValue = False

        ' If the store list cannot be loaded, the form is disposed and none of the remaining setup
        ' runs.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' A user tied to a store is fixed to that store and to the current month, and the seller
        ' and house filters are hidden. A user without a store can choose any of these.
        If VariaveisPublicas.stUsuario.cod_loja <> 0 Then
            cmbMes.Enabled = False
            cmbAno.Enabled = False

            LookUpEdit2.EditValue = VariaveisPublicas.stUsuario.cod_loja
            LookUpEdit2.Enabled = False
            fraVendedores.Visible = False
            fraCasa.Visible = False
        Else
            cmbMes.Enabled = True
            cmbAno.Enabled = True

            LookUpEdit2.Enabled = True
            fraVendedores.Visible = True
            fraCasa.Visible = True
        End If
    End Sub

    Function carregar_dataset() As Boolean
        ' Rows are cleared first, but the table is then replaced by the service result.
        tbLoja.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" uses the local service; otherwise the client actually used is the
            ' one returned by `criar_obj_web(0)`.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
            End If

            Rotinas.fechar_aguardando()
            ' An empty result shows an error and returns False, which makes the load handler
            ' dispose the form. Otherwise the first store's "codigo" becomes the default
            ' selection.
            If Rotinas.tb_Vazia(tbLoja) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojaBindingSource.DataSource = tbLoja
                LookUpEdit2.EditValue = tbLoja.Rows(0).Item("codigo")

                Return True
            End If

        Catch ex As Exception
            ' The wait indicator is also closed on failure, so it does not stay on screen over the
            ' error message.
            Rotinas.fechar_aguardando()

            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As System.EventArgs) Handles SimpleButton5.Click
        ' `Val` yields 0 for non-numeric text.
        Dim wmes As Integer = Val(cmbMes.Text)
        Dim wano As Integer = Val(cmbAno.Text)

        ' The string is built day-first, so `CDate` relies on a day/month/year culture. For month
        ' 07, the start moves back five months to the first day of month 02, and the end is the
        ' last day of month 07: six calendar months inclusive.
        Dim data_inicio As Date = CDate("01/" & Rotinas.strzeron(wmes, 2) & "/" & Rotinas.strzeron(wano, 4))
        data_inicio = data_inicio.AddMonths(-5)
        data_inicio = Rotinas.primeiro_dia(data_inicio)

        Dim data_fim As Date = CDate("01/" & Rotinas.strzeron(wmes, 2) & "/" & Rotinas.strzeron(wano, 4))
        data_fim = Rotinas.ultimo_dia(data_fim)


        ' Must be emptied before filling, because `preencher_tabela_local` addresses new rows by
        ' the same index as the "consulta" rows.
        DsFinanceito.agrupado_vendedor.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsConsulta = WebServiceLocal.dsComissoesPremiosEvolucao(VariaveisPublicas.wn_wregcliente, data_inicio, data_fim, LookUpEdit2.EditValue, optVendedor.EditValue, optCasa.EditValue)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                dsConsulta = ws.dsComissoesPremiosEvolucao(VariaveisPublicas.wn_wregcliente, data_inicio, data_fim, LookUpEdit2.EditValue, optVendedor.EditValue, optCasa.EditValue)
            End If

            ' Only the table count is checked here; missing named tables would fail later inside
            ' the `Try`.
            If dsConsulta.Tables.Count = 0 Then
                Rotinas.fechar_aguardando()
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Order matters: `finalizar_premios` reads "vendas" and "meta" written by
            ' `preencher_tabela_local`, and the summaries below are read after both have run.
            preencher_tabela_local()
            finalizar_premios()
            Rotinas.fechar_aguardando()

            ' The "vendedores" table from the same query feeds `VendedorBindingSource`.
            VendedorBindingSource.DataSource = dsConsulta.Tables("vendedores")

            ' The pieces and visits totals are tested before dividing by the visits total. For example,
            ' sales 12000, visits 80 and pieces 200 give TK 150,00 and PA 2,500.
            If GridView1.Columns("pecas").SummaryItem.SummaryValue = 0 OrElse GridView1.Columns("atendimentos").SummaryItem.SummaryValue = 0 Then
                lblTK.Text = "0,00"
                lblPA.Text = "0"
            Else
                lblTK.Text = Format(GridView1.Columns("vendas").SummaryItem.SummaryValue / GridView1.Columns("atendimentos").SummaryItem.SummaryValue, "n2")
                lblPA.Text = Format(GridView1.Columns("pecas").SummaryItem.SummaryValue / GridView1.Columns("atendimentos").SummaryItem.SummaryValue, "n3")
            End If

            GridView1.ExpandAllGroups()
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one output row per "consulta" row. Derived values come from the helpers, and raw
    ''' counts and totals are copied unchanged.
    ''' </summary>
    Function preencher_tabela_local() As Boolean
        Dim wpercentual As Single = 0
        If dsConsulta.Tables("loja_configcomissao").Rows.Count <> 0 Then wpercentual = dsConsulta.Tables("loja_configcomissao").Rows(0).Item("comissaopadrao")

        For wi = 0 To dsConsulta.Tables("consulta").Rows.Count - 1
            With dsConsulta.Tables("consulta").Rows(wi)

                ' The added row is reached as `Rows(wi)`. This holds only because the table was
                ' cleared, so output row wi pairs with "consulta" row wi.
                DsFinanceito.agrupado_vendedor.Rows.Add()

                DsFinanceito.agrupado_vendedor.Rows(wi).Item("vendas") = devolver_vendas(wi)
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("qtde_total") = .Item("qtde_total")
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("qtde_vendas") = .Item("qtde_vendas")
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("valor_total") = .Item("valor_total")
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("cod_vendedor") = .Item("cod_vendedor")
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("anomes") = .Item("anomes")

                DsFinanceito.agrupado_vendedor.Rows(wi).Item("valor_PA") = devolver_pa(wi)
                ' The ticket value divides the already chosen "vendas" figure, so it follows the
                ' same base as that column.
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("valor_TM") = devolver_tm(wi, DsFinanceito.agrupado_vendedor.Rows(wi).Item("vendas"))
                ' The goal is looked up with the selected store and the row's "mes" and "ano"
                ' columns, not with "anomes".
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("meta") = devolver_meta_vendedor(LookUpEdit2.EditValue, .Item("cod_vendedor"), .Item("mes"), .Item("ano"))

                DsFinanceito.agrupado_vendedor.Rows(wi).Item("qtde_totalsemtroca") = .Item("qtde_totalsemtroca")
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("qtde_vendassemtroca") = .Item("qtde_vendassemtroca")

                DsFinanceito.agrupado_vendedor.Rows(wi).Item("pecas") = devolver_pecas(wi)
                DsFinanceito.agrupado_vendedor.Rows(wi).Item("atendimentos") = devolver_atendimentos(wi)

                DsFinanceito.agrupado_vendedor.Rows(wi).Item("valor_basecalculo") = .Item("valor_basecalculo")
            End With
        Next

        ' Marks the filled rows as unchanged.
        DsFinanceito.agrupado_vendedor.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Percentage of goal is 100 × vendas / meta, rounded to two places. Vendas 4500 and meta 6000
    ''' give 75. A zero goal leaves 0 instead of dividing.
    ''' </summary>
    Function finalizar_premios() As Boolean
        Dim wpercentualmeta As Single = 0

        For wi = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            With DsFinanceito.agrupado_vendedor.Rows(wi)
                wpercentualmeta = 0
                If .Item("meta") <> 0 Then
                    wpercentualmeta = (100 * .Item("vendas")) / .Item("meta")
                    wpercentualmeta = Math.Round(wpercentualmeta, 2)
                End If

                .Item("percentualmeta") = wpercentualmeta
            End With
        Next

        Return True
    End Function
    ''' <summary>
    ''' Walks the named table assuming ascending "faixa" and keeps the field of the last row whose
    ''' "faixa" does not exceed `wn_faixa`, stopping at the first larger one. With faixas 0, 100 and
    ''' 110 and an input of 105, the row with faixa 100 wins. It returns 0 if the table is empty or
    ''' its first faixa is already larger.
    ''' </summary>
    Function devolver_premio_tabela(wn_faixa As Single, wc_nometabela As String, wc_nomecampo As String) As Single
        Dim wvalor As Single = 0

        For wi = 0 To dsConsulta.Tables(wc_nometabela).Rows.Count - 1
            With dsConsulta.Tables(wc_nometabela).Rows(wi)
                If .Item("faixa") <= wn_faixa Then
                    wvalor = .Item(wc_nomecampo)
                Else
                    Exit For
                End If
            End With
        Next

        Return wvalor
    End Function
    ''' <summary>
    ''' Without a settings row, or with calc_base = 1, the gross "valor_total" is used; any other
    ''' calc_base uses "valor_basecalculo". A zero value leaves 0. The result is rounded to two
    ''' places.
    ''' </summary>
    Function devolver_vendas(wlinha As Integer) As Single
        Dim wvalor As Single = 0

        With dsConsulta.Tables("consulta").Rows(wlinha)
            If dsConsulta.Tables("loja_configcomissao").Rows.Count = 0 Then
                If .Item("valor_total") <> 0 Then
                    wvalor = .Item("valor_total")
                End If
            Else
                If dsConsulta.Tables("loja_configcomissao").Rows(0).Item("calc_base") = 1 Then
                    If .Item("valor_total") <> 0 Then
                        wvalor = .Item("valor_total")
                    End If
                Else
                    If .Item("valor_basecalculo") <> 0 Then
                        wvalor = .Item("valor_basecalculo")
                    End If
                End If
            End If
        End With

        wvalor = Math.Round(wvalor, 2)

        Return wvalor
    End Function
    ''' <summary>
    ''' Pieces per sale. calc_pa = 1 uses the counts without exchanges; otherwise, or with no
    ''' settings row, it uses the full counts. 30 pieces over 12 sales gives 2.5. A zero sale count
    ''' returns 0 instead of dividing.
    ''' </summary>
    Function devolver_pa(wlinha As Integer) As Single
        Dim wvalor As Single = 0

        With dsConsulta.Tables("consulta").Rows(wlinha)
            If dsConsulta.Tables("loja_configcomissao").Rows.Count = 0 Then
                If .Item("qtde_vendas") <> 0 Then
                    wvalor = .Item("qtde_total") / .Item("qtde_vendas")
                End If
            Else
                If dsConsulta.Tables("loja_configcomissao").Rows(0).Item("calc_pa") = 1 Then
                    If .Item("qtde_vendassemtroca") <> 0 Then
                        wvalor = .Item("qtde_totalsemtroca") / .Item("qtde_vendassemtroca")
                    End If
                Else
                    If .Item("qtde_vendas") <> 0 Then
                        wvalor = .Item("qtde_total") / .Item("qtde_vendas")
                    End If
                End If

            End If
        End With

        wvalor = Math.Round(wvalor, 2)

        Return wvalor
    End Function
    ''' <summary>
    ''' Average ticket is the chosen sales value divided by the number of sales, without exchanges
    ''' when calc_tm = 1. 1800 over 12 sales gives 150. A zero count returns 0.
    ''' </summary>
    Function devolver_tm(wlinha As Integer, wn_valorvendas As Single) As Single
        Dim wvalor As Single = 0

        With dsConsulta.Tables("consulta").Rows(wlinha)
            If dsConsulta.Tables("loja_configcomissao").Rows.Count = 0 Then
                If .Item("qtde_vendas") <> 0 Then
                    wvalor = wn_valorvendas / .Item("qtde_vendas")
                End If
            Else
                If dsConsulta.Tables("loja_configcomissao").Rows(0).Item("calc_tm") = 1 Then
                    If .Item("qtde_vendassemtroca") <> 0 Then
                        wvalor = wn_valorvendas / .Item("qtde_vendassemtroca")
                    End If
                Else
                    If .Item("qtde_vendas") <> 0 Then
                        wvalor = wn_valorvendas / .Item("qtde_vendas")
                    End If
                End If
            End If
        End With

        wvalor = Math.Round(wvalor, 2)

        Return wvalor
    End Function
    ''' <summary>
    ''' Piece count for the grid summary: "qtde_totalsemtroca" when calc_pecas = 1, otherwise
    ''' "qtde_total".
    ''' </summary>
    Function devolver_pecas(wlinha As Integer) As Single
        Dim wvalor As Single = 0

        With dsConsulta.Tables("consulta").Rows(wlinha)
            If dsConsulta.Tables("loja_configcomissao").Rows.Count = 0 Then
                If .Item("qtde_total") <> 0 Then
                    wvalor = .Item("qtde_total")
                End If
            Else
                If dsConsulta.Tables("loja_configcomissao").Rows(0).Item("calc_pecas") = 1 Then
                    If .Item("qtde_totalsemtroca") <> 0 Then
                        wvalor = .Item("qtde_totalsemtroca")
                    End If
                Else
                    If .Item("qtde_total") <> 0 Then
                        wvalor = .Item("qtde_total")
                    End If

                End If
            End If
        End With

        wvalor = Math.Round(wvalor, 2)

        Return wvalor
    End Function
    ''' <summary>
    ''' Visit count for the grid summary: "qtde_vendassemtroca" when calc_atende = 1, otherwise
    ''' "qtde_vendas". The TK and PA labels divide by its column total.
    ''' </summary>
    Function devolver_atendimentos(wlinha As Integer) As Single
        Dim wvalor As Single = 0

        With dsConsulta.Tables("consulta").Rows(wlinha)
            If dsConsulta.Tables("loja_configcomissao").Rows.Count = 0 Then
                If .Item("qtde_vendas") <> 0 Then
                    wvalor = .Item("qtde_vendas")
                End If
            Else
                If dsConsulta.Tables("loja_configcomissao").Rows(0).Item("calc_atende") = 1 Then
                    If .Item("qtde_vendassemtroca") <> 0 Then
                        wvalor = .Item("qtde_vendassemtroca")
                    End If
                Else
                    If .Item("qtde_vendas") <> 0 Then
                        wvalor = .Item("qtde_vendas")
                    End If

                End If
            End If
        End With

        wvalor = Math.Round(wvalor, 2)

        Return wvalor
    End Function

    ''' <summary>
    ''' The first seller row matching seller, month and year wins. A matching row with a null goal
    ''' ends that search without setting the found flag, so the store goal is tried next. No match
    ''' in either table returns 0.
    ''' </summary>
    Function devolver_meta_vendedor(wn_codloja As Integer, wn_codvendedor As Integer, wn_mes As Integer, wn_ano As Integer) As Double
        Dim wmeta As Double = 0

        Dim wz As Integer
        Dim wl_achou_vendedor As Boolean = False

        For wz = 0 To dsConsulta.Tables("metas_vendedor").Rows.Count - 1
            With dsConsulta.Tables("metas_vendedor").Rows(wz)
                ' `And` evaluates all three comparisons on every row.
                If .Item("cod_vendedor") = wn_codvendedor And .Item("mes") = wn_mes And .Item("ano") = wn_ano Then
                    If IsDBNull(.Item("meta_vendedor")) = True Then
                        wmeta = 0
                    Else
                        wmeta = .Item("meta_vendedor")
                        wl_achou_vendedor = True
                    End If
                    Exit For
                End If
            End With
        Next

        ' Store fallback reads "meta_vendedor" from "metas_loja" for the same month and year,
        ' taking the first matching row.
        If wl_achou_vendedor = False Then
            For wz = 0 To dsConsulta.Tables("metas_loja").Rows.Count - 1
                With dsConsulta.Tables("metas_loja").Rows(wz)
                    If .Item("cod_loja") = wn_codloja And .Item("mes") = wn_mes And .Item("ano") = wn_ano Then
                        If IsDBNull(.Item("meta_vendedor")) = True Then
                            wmeta = 0
                        Else
                            wmeta = .Item("meta_vendedor")
                        End If
                        Exit For
                    End If
                End With
            Next
        End If

        Return wmeta
    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printout title carries the store name as shown in the lookup.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Comissões e Prêmios - Evolução Semestral - Loja: " & LookUpEdit2.Text, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing is the form's exit, since the Close command is disabled.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under the form name, so the next load restores this layout.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under the form name.
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
