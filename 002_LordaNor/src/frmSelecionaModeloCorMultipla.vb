' Lets the user choose one or more color variants of a single model and appends them to the
' price-update table of frmAtualizacaoGeralPrecos. On load, carrega_datasets queries the model's
' color rows through a web service into tbmodelo_cor, which backs the grid through
' ModelocorBindingSource. When stModelo.selecionarcor is false, no choice is offered: every row is
' marked and added at once. Otherwise the user ticks the "marcar" column and confirms. Colors
' already listed in alteracao_preco by cod_modelocor are skipped, and the form disposes itself
' after a successful add, a failed load or a cancel.
Imports DevExpress.XtraEditors

Public Class frmSelecionaModeloCorMultipla

    ''' <summary>
    ''' Shared by loading, the confirm button and the insert routine. carrega_datasets replaces it
    ''' with the service result, so the binding source is pointed at it only after the query.
    ''' </summary>
    Dim tbmodelo_cor As New DataTable

    Private Sub frmSelecionaModeloCorMultipla_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca

        ' A failed or empty query closes the form before it is ever shown.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If


        If stModelo.selecionarcor Then
            ' The find panel and filter row appear only for long lists, e.g. 13 colors show them
            ' and 12 hide them.
            If tbmodelo_cor.Rows.Count > 12 Then
                GridView1.OptionsView.ShowAutoFilterRow = True
                GridView1.OptionsFind.AlwaysVisible = True
            Else
                GridView1.OptionsView.ShowAutoFilterRow = False
                GridView1.OptionsFind.AlwaysVisible = False
            End If
        Else
            ' Without manual selection all colors are added and the form closes. If the add fails,
            ' the form stays open showing the grid.
            If incluir_todas_cores() Then
                Me.Dispose()
                Exit Sub
            End If
        End If


    End Sub
    ''' <summary>
    ''' Describes a SELECT through the six helper tables, runs it and binds the result. Returns
    ''' False after showing an error when the result is empty or any exception occurs.
    ''' </summary>
    Public Function carrega_datasets() As Boolean
        tbmodelo_cor.Rows.Clear()

        ' selecionando cor 
        Dim TB As New DataTable("tabelas"), CAMPOS As New DataTable("campos"), JOIN As New DataTable("join"), WHERE As New DataTable("where"), ORDER As New DataTable("order"), grupo As New DataTable("group")
        Rotinas.tabelas_SELECT_criar(TB, CAMPOS, JOIN, WHERE, ORDER, grupo)

        Rotinas.tabelas_SELECT_inserirtabela(TB, "modelo", "modelo", 0)
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo_cor.codigo as cod_modelocor")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo.codigo as cod_modelo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo.descricao")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo.cod_marca")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo.cod_grupo")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo.cod_genero")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo.cod_categoria")

        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo_cor.cor_aux")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo_cor.precovenda")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo_cor.precocusto")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo_cor.precovendainicial")
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "modelo_cor.precoparcelado")
        ' Markup is sale price over cost rounded to two places, with zero cost giving 0 instead of
        ' a division error, e.g. 150/100 gives 1.5.
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "case when modelo_cor.precocusto=0 then 0 else round(modelo_cor.precovenda/modelo_cor.precocusto,2) end as markupatual")
        ' A constant false bit column gives each grid row an unticked checkbox that the insert
        ' code later tests.
        Rotinas.tabelas_SELECT_inserircampos(CAMPOS, "modelo", "cast(0 as bit) as marcar")

        Rotinas.tabelas_SELECT_inserirjoin(JOIN, "modelo", "inner join modelo_cor on modelo.codigo = modelo_cor.cod_modelo")

        ' Limits the rows to the one model held in stModelo.cod_modelo.
        Rotinas.tabelas_SELECT_inserirwhere(WHERE, "modelo", "modelo.codigo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        Rotinas.tabelas_SELECT_inserirorder(ORDER, "modelo", "cor_aux")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through a SOAP
            ' client from criar_obj_web(0). Both take the same arguments.
            If wc_tipoacesso = "D" Then
                tbmodelo_cor = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, TB, CAMPOS, WHERE, JOIN, ORDER, grupo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbmodelo_cor = ws.select_tabelas_padrao_unica(wn_wregcliente, TB, CAMPOS, WHERE, JOIN, ORDER, grupo)
            End If

            ' An empty result counts as a load failure. The wait indicator is closed before the
            ' error dialog.
            If tb_Vazia(tbmodelo_cor) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If
            ModelocorBindingSource.DataSource = tbmodelo_cor

            fechar_aguardando()
            carrega_datasets = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_datasets = False
            Exit Function
        End Try
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim I As Integer

        Dim selecionado As Boolean = False
        ' Commits a checkbox edit still pending in the grid, so the last tick is present in
        ' tbmodelo_cor before the scan.
        ModelocorBindingSource.EndEdit()
        ' Stops at the first marked row, since only the presence of one is needed to proceed.
        For I = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(I)
                If .Item("marcar") = True Then
                    selecionado = True
                    Exit For
                End If
            End With
        Next
        If Not selecionado Then
            mensagem("Atenção!", "Selecione pelo menos uma cor para alteração.")
            Exit Sub
        End If

        If incluir_modelo_cor() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    Public Function incluir_todas_cores() As Boolean
        Dim I As Integer
        ' Marks every row and then reuses the same insert path as manual selection.
        For I = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(I)
                .Item("marcar") = True
            End With
        Next
        If incluir_modelo_cor() Then
            incluir_todas_cores = True
        Else
            incluir_todas_cores = False
        End If
    End Function
    ''' <summary>
    ''' For each marked row, scans alteracao_preco linearly for the same cod_modelocor and appends a
    ''' copy only when none is found, so repeated runs add no duplicates. Rows appended before an
    ''' exception stay in the table even though False is returned.
    ''' </summary>
    Public Function incluir_modelo_cor() As Boolean
        Try
            Dim I As Integer, J As Integer, achou As Boolean
            exibir_aguardando()

            For I = 0 To tbmodelo_cor.Rows.Count - 1
                With tbmodelo_cor.Rows(I)
                    If .Item("marcar") = True Then
                        achou = False
                        For J = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1
                            With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(J)
                                If .Item("cod_modelocor") = tbmodelo_cor.Rows(I)("cod_modelocor") Then
                                    achou = True
                                End If
                            End With
                        Next
                        If Not achou Then
                            ' Rows.Add with no values appends an empty row, which is then filled
                            ' through the last index.
                            frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Add()
                            With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1)
                                .Item("cod_modelocor") = tbmodelo_cor.Rows(I)("cod_modelocor")
                                .Item("cod_modelo") = tbmodelo_cor.Rows(I)("cod_modelo")
                                .Item("descricao") = tbmodelo_cor.Rows(I)("descricao")
                                .Item("cod_marca") = tbmodelo_cor.Rows(I)("cod_marca")
                                .Item("cod_grupo") = tbmodelo_cor.Rows(I)("cod_grupo")
                                .Item("cod_genero") = tbmodelo_cor.Rows(I)("cod_genero")
                                .Item("cod_categoria") = tbmodelo_cor.Rows(I)("cod_categoria")
                                .Item("cor_aux") = tbmodelo_cor.Rows(I)("cor_aux")
                                .Item("precovenda") = tbmodelo_cor.Rows(I)("precovenda")
                                .Item("precocusto") = tbmodelo_cor.Rows(I)("precocusto")
                                .Item("precovendainicial") = tbmodelo_cor.Rows(I)("precovendainicial")
                                .Item("precoparcelado") = tbmodelo_cor.Rows(I)("precoparcelado")
                                ' Recomputes markup with the same zero-cost rule as the SQL
                                ' column, e.g. sale 80 with cost 0 gives 0.
                                If tbmodelo_cor.Rows(I)("precocusto") = 0 Then
                                    .Item("markupatual") = 0
                                Else
                                    .Item("markupatual") = Math.Round(tbmodelo_cor.Rows(I)("precovenda") / tbmodelo_cor.Rows(I)("precocusto"), 2)
                                End If

                                ' The new-price fields start at zero for the price-update form to
                                ' fill.
                                .Item("markupnovo") = 0
                                .Item("desconto") = 0
                                .Item("precocalculado") = 0
                                .Item("preconovo") = 0
                            End With
                        End If
                    End If
                End With
            Next

            fechar_aguardando()
            incluir_modelo_cor = True
        Catch ex As Exception

            fechar_aguardando()
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Cancel closes without adding anything to the price-update table.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
        Exit Sub
    End Sub
End Class
