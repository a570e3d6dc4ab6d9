' Builds a per-item report of theoretical stock at one or two past dates, with data fetched either
' through WebServiceLocal or through a SOAP client, depending on wc_tipoacesso. On load, the form
' fetches the store and brand lookup lists and sets defaults. The search button then fetches a
' base "padrao" table. carregar_estoque fetches movement tables for each date and copies their
' quantities into named columns of that base table through distribuir_valores. carregar_padrao
' must fill dsPadrao before any carregar_estoque call, because every copy writes into its "padrao"
' table.
Imports DevExpress.XtraGrid.Views.Base


Public Class frmCR_EstoquePassadoTeorico


    ''' <summary>
    ''' Store lookup list, bound to cmbLoja; after a successful load it has at least one row, which
    ''' Load uses as the default selection.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbMarca As New DataTable
    ''' <summary>
    ''' Holds "padrao" and "estoqueatual"; each carregar_padrao call replaces the whole object, and
    ''' carregar_estoque then fills it in place.
    ''' </summary>
    Dim dsPadrao As New DataSet

    ''' <summary>
    ''' The grid layout is restored before the data load; if the lookups fail the form disposes
    ''' itself and none of the defaults below are set.
    ''' </summary>
    Private Sub frmCR_EstoquePassadoTeorico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        If carregar_dataset() = False Then
            Me.Dispose()
        Else
            Me.RadioGroup1.EditValue = 1
            ' AddMonths clamps to the last valid day, so the 31st of a month minus six months can
            ' land on the 30th.
            Me.dtInicio.DateTime = Today.AddMonths(-6)
            Me.dtInicio2.DateTime = Today.AddMonths(-3)
            Me.chkOpcional.Checked = False
            Me.dtInicio2.Enabled = False
            ' carregar_dataset returns False when tb_Vazia flags either table, so this line is
            ' only reached after that check passed.
            Me.cmbLoja.EditValue = Me.tbLoja.Rows(0)("codigo")
            Me.cmbMarca.EditValue = Me.tbMarca.Rows(0)("codigo")
            ' Value 2 on RadioGroup2 and optMarca means no store or brand filter, so both combos
            ' start disabled and 0 is sent as their code.
            Me.RadioGroup2.EditValue = 2
            Me.cmbLoja.Enabled = False
            Me.optMarca.EditValue = 2
            Me.cmbMarca.Enabled = False
            Me.optResultado.EditValue = 1


        End If
    End Sub

    ''' <summary>
    ''' Fills the store and brand lookups and returns False, after showing an error, when either
    ''' comes back empty or the call throws.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Call Me.tbLoja.Rows.Clear()
        Call Me.tbMarca.Rows.Clear()


        Try

            Call exibir_aguardando()
            ' "D" uses WebServiceLocal; any other access type calls the same service methods on
            ' the client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                Me.tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
                Me.tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                Me.tbLoja = wsRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
                Me.tbMarca = wsRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            End If
            Call fechar_aguardando()

            ' Or evaluates both tb_Vazia calls; either empty table aborts before anything is
            ' bound.
            If tb_Vazia(Me.tbLoja) Or tb_Vazia(Me.tbMarca) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.LojaBindingSource.DataSource = Me.tbLoja
            Me.MarcaBindingSource.DataSource = Me.tbMarca

            Return True


        Catch ex As Exception
            ' Closes the wait dialog here as well, since the exception may come before
            ' fechar_aguardando above runs.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        ' Value 1 means a specific store; carregar_padrao and carregar_estoque read the same value
        ' to decide whether to send the combo's code.
        If Me.RadioGroup2.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If Me.optMarca.EditValue = 1 Then
            Me.cmbMarca.Enabled = True
        Else
            Me.cmbMarca.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fetches the base table, then the first-date movements, and optionally the second-date ones;
    ''' the grid is bound only when every requested step returns True.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Call Me.dsPadrao.Tables.Clear()
        If carregar_padrao() = True Then
            If carregar_estoque(Me.dtInicio.DateTime, 1) = True Then
                ' Without the option, no second fetch happens and the "2" columns keep whatever
                ' the server put in "padrao".
                If Me.chkOpcional.Checked = True Then
                    If carregar_estoque(Me.dtInicio2.DateTime, 2) = True Then
                        ' If the second fetch fails, the binding source is not updated and the
                        ' grid keeps its previous data.
                        Me.EstoqueteoricoBindingSource.DataSource = Me.dsPadrao.Tables("padrao")
                    End If
                Else
                    Me.GridView1.Columns("GridColumn8").Caption = "Não Calculado"
                    Me.EstoqueteoricoBindingSource.DataSource = Me.dsPadrao.Tables("padrao")
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Fetches the base dataset for the chosen store, brand, RadioGroup1 and result type into
    ''' dsPadrao; returns False on an empty result or an exception.
    ''' </summary>
    Function carregar_padrao() As Boolean

        Dim wn_loja As Integer = 0
        ' Store and brand codes default to 0 unless their option is 1; cmbLoja.EditValue is
        ' converted to Integer.
        If Me.RadioGroup2.EditValue = 1 Then
            wn_loja = Me.cmbLoja.EditValue
        End If
        Dim wn_marca As Integer = 0
        If Me.optMarca.EditValue = 1 Then
            wn_marca = Me.cmbMarca.EditValue
        End If

        Dim ds As New DataSet
        Try

            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Assigning replaces dsPadrao, so the Tables.Clear before this call only empties
                ' the previous dataset.
                Me.dsPadrao = WebServiceLocal.dsCR_EstoquePassadoTeoricoPadrao(wn_wregcliente, wn_loja, wn_marca, Me.RadioGroup1.EditValue, Me.optResultado.EditValue)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                Me.dsPadrao = wsRetaguarda.dsCR_EstoquePassadoTeoricoPadrao(wn_wregcliente, wn_loja, wn_marca, Me.RadioGroup1.EditValue, Me.optResultado.EditValue)

            End If
            Call fechar_aguardando()

            If Me.dsPadrao.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True


        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches movements up to wd_data and copies them into "padrao"; wn_tipo 1 fills the first set
    ''' of columns, anything else fills the columns suffixed "2".
    ''' </summary>
    Function carregar_estoque(ByVal wd_data As Date, ByVal wn_tipo As Integer) As Boolean
        Dim wn_loja As Integer = 0

        If Me.RadioGroup2.EditValue = 1 Then
            wn_loja = Me.cmbLoja.EditValue
        End If
        Dim wn_marca As Integer = 0
        If Me.optMarca.EditValue = 1 Then
            wn_marca = Me.cmbMarca.EditValue

        End If

        Dim ds As New DataSet
        Try

            Call exibir_aguardando()
            ' optResultado 1 calls the quantity service and 2 the _Custo one; any other value
            ' leaves ds as an empty DataSet, which the table count check below reports as an
            ' error.
            Select Case Me.optResultado.EditValue
                Case 1
                    If wc_tipoacesso = "D" Then
                        ds = WebServiceLocal.dsCR_EstoquePassadoTeorico(wn_wregcliente, wd_data, wn_loja, wn_marca, Me.RadioGroup1.EditValue)
                    Else
                        Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        wsRetaguarda = criar_obj_web(0)
                        ds = wsRetaguarda.dsCR_EstoquePassadoTeorico(wn_wregcliente, wd_data, wn_loja, wn_marca, Me.RadioGroup1.EditValue)
                    End If
                Case 2
                    If wc_tipoacesso = "D" Then
                        ds = WebServiceLocal.dsCR_EstoquePassadoTeorico_Custo(wn_wregcliente, wd_data, wn_loja, wn_marca, Me.RadioGroup1.EditValue)
                    Else
                        Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        wsRetaguarda = criar_obj_web(0)
                        ds = wsRetaguarda.dsCR_EstoquePassadoTeorico_Custo(wn_wregcliente, wd_data, wn_loja, wn_marca, Me.RadioGroup1.EditValue)
                    End If
            End Select

            Call fechar_aguardando()

            If ds.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            If wn_tipo = 1 Then

                ' "estoqueatual" is taken from dsPadrao itself, not from ds, so it is copied only
                ' once, on the first-date pass.
                distribuir_valores(Me.dsPadrao.Tables("padrao"), Me.dsPadrao.Tables("estoqueatual"), "estoqueatual")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("vendas"), "vendas")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("recebimentos"), "recebimentos")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("defeitos"), "defeitos")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("transferenciasaida"), "transferenciasaida")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("transferenciaentrada"), "transferenciaentrada")
                ' Captions are set only after the copies succeed; the column name keys are the
                ' grid's designer names.
                Me.GridView1.Columns("GridColumn3").Caption = "Estoque em " + format_data(Me.dtInicio.DateTime)

            Else
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("vendas"), "vendas2")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("recebimentos"), "recebimentos2")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("defeitos"), "defeitos2")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("transferenciasaida"), "transferenciasaida2")
                distribuir_valores(Me.dsPadrao.Tables("padrao"), ds.Tables("transferenciaentrada"), "transferenciaentrada2")
                If Me.chkOpcional.Checked = True Then
                    Me.GridView1.Columns("GridColumn8").Caption = "Estoque em " + format_data(Me.dtInicio2.DateTime)
                Else
                    Me.GridView1.Columns("GridColumn8").Caption = "Não Calculado"
                End If

            End If


            Return True


        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' For each row of tbVisual, scans tbValores for the first row with the same "codigo" and
    ''' copies its "quantidade" into wc_colunavisual. For example, if tbValores holds codigo 10 with
    ''' quantidade 4, a visual row with codigo 10 gets 4; a visual row whose code is absent keeps
    ''' its prior value. The cost is rows times rows.
    ''' </summary>
    Function distribuir_valores(tbVisual As DataTable, tbValores As DataTable, wc_colunavisual As String) As Boolean
        Dim li_linha As Integer
        Dim ln_linha As Integer

        For li_linha = 0 To tbVisual.Rows.Count - 1
            With tbVisual.Rows(li_linha)
                For ln_linha = 0 To tbValores.Rows.Count - 1
                    If .Item("codigo") = tbValores.Rows(ln_linha)("codigo") Then
                        .Item(wc_colunavisual) = tbValores.Rows(ln_linha)("quantidade")
                        ' Only the first match is used; later rows with the same code are ignored.
                        Exit For
                    End If
                Next
            End With

        Next

        ' The result is always True, so callers cannot detect a missing table or column through
        ' it.
        Return True


    End Function


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Only the first date appears in the print title, plus the store name when a specific
        ' store is selected.
        If Me.RadioGroup2.EditValue = 1 Then
            Call ImpressaoDev.botao_imprimir(Me.GridControl1, GridView1, "Estoque em " + format_data(Me.dtInicio.DateTime) + " - Loja: " + Me.cmbLoja.Text, True)
        Else
            Call ImpressaoDev.botao_imprimir(Me.GridControl1, GridView1, "Estoque em " + format_data(Me.dtInicio.DateTime), True)
        End If
    End Sub

    Private Sub chkOpcional_CheckedChanged(sender As Object, e As EventArgs) Handles chkOpcional.CheckedChanged
        ' The second date is editable only while the optional second calculation is checked.
        Me.dtInicio2.Enabled = Me.chkOpcional.Checked
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, the same key that Load reads.
        Call salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub


End Class
