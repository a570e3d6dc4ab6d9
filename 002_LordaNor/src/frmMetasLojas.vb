''' <summary>
''' Lets the user set monthly sales goals per store. On load, the active stores are fetched through
''' the local service when the access type is "D", or otherwise through the SOAP client from
''' criar_obj_web(0). One button fetches the goals for the chosen month and year and adds zero rows
''' for stores that have none. If the fetched goal table was empty, it offers to copy the previous
''' month's goals. Confirming copies the grid rows into a narrow table and saves them for the month
''' and year remembered at the last successful load, then closes the form.
''' </summary>
Public Class frmMetasLojas

    Dim tbLoja As New DataTable
    Dim tbmetas_loja As New DataTable
    Dim tbmetas_loja_anterior As New DataTable
    ''' <summary>
    ''' Month and year of the last successful goal load. The save reads these rather than the
    ''' combos, so changing the combos after loading does not change which month is saved.
    ''' </summary>
    Dim wn_mes_carregado As Integer
    Dim wn_ano_carregado As Integer

    Private Sub frmMetasLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If carregar_dataset() Then

            tbmetas_loja.Rows.Clear()

            cmbAno.Properties.Items.Clear()

            ' With i from -1 to 6 and the offset negated, the list runs from next year down to six
            ' years back, eight entries, each zero-padded to four digits.
            For i As Integer = -1 To 6

                cmbAno.Properties.Items.Add(Rotinas.strzeron(Today.AddYears(i * -1).Year, 4))

            Next

            cmbMes.EditValue = Rotinas.strzeron(Today.Month, 2)
            cmbAno.EditValue = Rotinas.strzeron(Today.Year, 4)

        Else

            ' The form disposes itself during Load when the store list cannot be fetched, so it
            ' never shows without stores.
            MyBase.Dispose()

        End If

    End Sub

    Public Function carregar_dataset() As Boolean

        ' Clearing only empties the previous instance, because the variable is reassigned to the
        ' table the service returns.
        tbLoja.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then

                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)

            Else

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = Rotinas.criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)

            End If

            ' The waiting indicator is closed both here and in the catch, so it never stays open
            ' on failure.
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbLoja) Then

                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            ' Binding replaces the store list source on each call.
            LojaBindingSource.DataSource = tbLoja

            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()

            Rotinas.erro_comum(ex.Message)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' The returned table becomes the grid's data source, so grid edits are written straight into
    ''' tbmetas_loja.
    ''' </summary>
    Public Function carregar_metas(wn_mes As Integer, wn_ano As Integer) As Boolean

        tbmetas_loja.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then

                tbmetas_loja = WebServiceLocal.dsVenda_metas_loja_mes_ano(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano)

            Else

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = Rotinas.criar_obj_web(0)
                tbmetas_loja = ws.dsVenda_metas_loja_mes_ano(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano)

            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmetas_loja) Then

                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            MetaslojaBindingSource.DataSource = tbmetas_loja

            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()

            Rotinas.erro_comum(ex.Message)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Runs the same goal query for another month into a separate, unbound table, so the grid keeps
    ''' showing the selected month while rows are copied from this one.
    ''' </summary>
    Public Function carregar_metas_mesanterior(wn_mes As Integer, wn_ano As Integer) As Boolean

        tbmetas_loja_anterior.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then

                tbmetas_loja_anterior = WebServiceLocal.dsVenda_metas_loja_mes_ano(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano)

            Else

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = Rotinas.criar_obj_web(0)
                tbmetas_loja_anterior = ws.dsVenda_metas_loja_mes_ano(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano)

            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmetas_loja_anterior) Then

                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()

            Rotinas.erro_comum(ex.Message)

            Return False

        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' The combo values are zero-padded strings such as "03", converted implicitly to Integer.
        Dim wn_mes As Integer = cmbMes.EditValue

        Dim wn_ano As Integer = cmbAno.EditValue

        If Not carregar_metas(wn_mes, wn_ano) Then Exit Sub

        ' The loaded month and year are recorded only after a successful fetch.
        wn_mes_carregado = wn_mes
        wn_ano_carregado = wn_ano

        Dim wi_row_full As Boolean = False

        ' Taken before padding, so the flag reflects only rows returned by the server.
        If tbmetas_loja.Rows.Count > 0 Then

            wi_row_full = True

        End If

        ' Each store without a matching cod_loja gets a new row with zero goals for the loaded
        ' month and year. For example, with stores 1, 2 and 3 and server goals for 1 and 3, only a
        ' row for store 2 is added.
        For i As Integer = 0 To tbLoja.Rows.Count - 1

            Dim dr_loja As DataRow = tbLoja.Rows(i)

            Dim wt_existe As Boolean = False

            For y As Integer = 0 To tbmetas_loja.Rows.Count - 1

                If dr_loja("codigo") = tbmetas_loja.Rows(y)("cod_loja") Then

                    wt_existe = True
                    Exit For

                End If

            Next

            If Not wt_existe Then

                tbmetas_loja.Rows.Add()

                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("cod_loja") = dr_loja("codigo")
                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("mes") = wn_mes
                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("ano") = wn_ano
                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("meta_loja") = 0
                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("segundameta") = 0
                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("terceirameta") = 0
                tbmetas_loja.Rows(tbmetas_loja.Rows.Count - 1)("meta_vendedor") = 0

            End If

            dr_loja = Nothing

        Next

        ' Only an empty server result triggers the offer to import; padded zero rows do not count.
        If wi_row_full = False Then

            If Rotinas.confirma("Novo Lançamento", "Metas para " & cmbMes.EditValue & "/" & cmbAno.EditValue & " ainda não informadas. Deseja importar os lançamentos do mês anterior ?") Then

                carregar_metas_anteriores()

            End If

        End If

    End Sub

    Public Function carregar_metas_anteriores() As Boolean

        ' The previous month is derived from the combo values as they stand now.
        Dim wn_mes As Integer = cmbMes.EditValue
        Dim wn_ano As Integer = cmbAno.EditValue

        ' January wraps to December of the previous year, so 1/Y gives 12/(Y-1), while 5/Y gives
        ' 4/Y.
        Dim wn_mes_anterior As Integer = IIf(wn_mes = 1, 12, wn_mes - 1)
        Dim wn_ano_anterior As Integer = IIf(wn_mes = 1, wn_ano - 1, wn_ano)

        If Not carregar_metas_mesanterior(wn_mes_anterior, wn_ano_anterior) Then

            Return False

        End If

        If tbmetas_loja_anterior.Rows.Count = 0 Then

            Rotinas.mensagem("Atenção!", "As mestas do mês anterior não foram lançadas. Informe as metas para este mês digitando nos campos.")
            Return False

        End If

        ' Copies the four goal values onto the first current row with the same cod_loja.
        ' Previous-month stores with no current row are skipped, and stores missing from the
        ' previous month keep their zeros.
        For i As Integer = 0 To tbmetas_loja_anterior.Rows.Count - 1

            Dim dr_anterior As DataRow = tbmetas_loja_anterior.Rows(i)

            For y As Integer = 0 To tbmetas_loja.Rows.Count - 1

                If dr_anterior("cod_loja") = tbmetas_loja.Rows(y)("cod_loja") Then

                    tbmetas_loja.Rows(y)("meta_loja") = dr_anterior("meta_loja")
                    tbmetas_loja.Rows(y)("segundameta") = dr_anterior("segundameta")
                    tbmetas_loja.Rows(y)("terceirameta") = dr_anterior("terceirameta")
                    tbmetas_loja.Rows(y)("meta_vendedor") = dr_anterior("meta_vendedor")

                    Exit For

                End If

            Next

            dr_anterior = Nothing

        Next

        Return True

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        ' With an empty grid there is nothing to lose, so the form closes without asking.
        If GridView1.RowCount = 0 Then

            MyBase.Dispose()

        Else

            If Rotinas.confirma("Cancelar", "Deseja sair sem Salvar ?") Then MyBase.Dispose()

        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Commits any pending grid edit into tbmetas_loja before its rows are copied.
        Me.MetaslojaBindingSource.EndEdit()

        If GridView1.RowCount = 0 Then

            Rotinas.mensagem("Atenção!", "Não existem metas para salvar.")
            Exit Sub

        End If

        If Not Rotinas.confirma("Salvar", "Pode salvar metas ?") Then

            Exit Sub

        End If

        Dim wn_mes As Integer = wn_mes_carregado
        Dim wn_ano As Integer = wn_ano_carregado

        ' Only the store code and the four goals are sent; month and year travel as separate
        ' arguments. Rows are copied by index, so row i here mirrors row i of tbmetas_loja.
        Dim tbmetas As New DataTable("metas")

        tbmetas.Columns.Add("cod_loja", GetType(Integer))
        tbmetas.Columns.Add("meta_loja", GetType(Single))
        tbmetas.Columns.Add("segundameta", GetType(Single))
        tbmetas.Columns.Add("terceirameta", GetType(Single))
        tbmetas.Columns.Add("meta_vendedor", GetType(Single))

        For i As Integer = 0 To tbmetas_loja.Rows.Count - 1

            tbmetas.Rows.Add()

            tbmetas.Rows(i)("cod_loja") = tbmetas_loja.Rows(i)("cod_loja")
            tbmetas.Rows(i)("meta_loja") = tbmetas_loja.Rows(i)("meta_loja")
            tbmetas.Rows(i)("segundameta") = tbmetas_loja.Rows(i)("segundameta")
            tbmetas.Rows(i)("terceirameta") = tbmetas_loja.Rows(i)("terceirameta")
            tbmetas.Rows(i)("meta_vendedor") = tbmetas_loja.Rows(i)("meta_vendedor")

        Next

        ' AcceptChanges marks the copied rows as unchanged before the table is sent.
        tbmetas.AcceptChanges()

        ' Set to False by any exception from either service call. The Finally blocks close the
        ' waiting indicator whether or not the call fails.
        Dim wf As Boolean = True

        Dim tb As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try

                Rotinas.exibir_aguardando()

                tb = WebServiceLocal.frmMetasLojas_Salvar(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano, tbmetas)

            Catch ex As Exception

                wf = False

            Finally
                Rotinas.fechar_aguardando()

            End Try

        Else

            Try

                Rotinas.exibir_aguardando()

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = Rotinas.criar_obj_web(0)

                tb = ws.frmMetasLojas_Salvar(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano, tbmetas)

            Catch ex As Exception

                wf = False

            Finally
                Rotinas.fechar_aguardando()

            End Try

        End If

        If Not wf Then

            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The first row of the reply carries the success flag vf and a mensagem text. On failure
        ' the message is shown and the form stays open so the user can retry.
        If tb.Rows(0)("vf") = False Then

            Rotinas.erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub

        End If

        ' The form closes only after the server reports success.
        MyBase.Dispose()

    End Sub

End Class
