''' <summary>
''' Shows a report form of daily sales per seller for one store over a period of at most 31 days,
''' laid out as one grid row per seller and one column per day. On load the store list is fetched
''' and bound to the lookup. The search button builds a grouped query through the tabelas_SELECT_*
''' helper tables and sends it either to WebServiceLocal or to a SOAP client, depending on the
''' shared access type. The result then goes through three steps that must run in order: limpar_grid
''' rebuilds tbControleData (date to column index) and resets the grid columns, preencher_grid
''' pivots the rows into DsCR.vendas_diarias using that table, and acertar_cabecalhos writes date
''' captions and hides unused day columns. The grid layout assumes column 0 is the seller, columns 1
''' to 31 are days and column 32 is the total.
''' </summary>
Public Class frmCR_VendasDiariasVendedor

    Dim tbLoja_resumo As New DataTable
    Dim tbVendas As New DataTable
    Dim tbControleData As New DataTable

    Private Sub frmCR_VendasDiariasVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default period is the current month, from its first day to its last.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        ' The report table is cleared so the grid starts empty until a search is run.
        DsCR.vendas_diarias.Rows.Clear()

        ' If the store list cannot be loaded, the form is disposed before tbControleData gets its
        ' columns. The form is not usable in that case.
        If carregar_dataset() = False Then
            'fecha formulário
            Me.Dispose()
            Exit Sub
        End If

        ' tbControleData maps each date of the period to a 1-based index, which is also the day
        ' column position in the report table and the grid.
        tbControleData.Columns.Add("data", GetType(Date))
        tbControleData.Columns.Add("indice", GetType(Integer))
    End Sub
    Public Function carregar_dataset() As Boolean
        Dim wc_TipoAcesso As String

        ' Rows are cleared first, but the table is then replaced by whatever the service returns.
        tbLoja_resumo.Rows.Clear()

        Try

            exibir_aguardando()

            'acesso via DLL retaguarda - está no servidor
            wc_TipoAcesso = VariaveisPublicas.wc_tipoacesso
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client built by criar_obj_web(0). Both paths take the same client register
            ' number and return a DataTable.
            If wc_TipoAcesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim wO_DllWEb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wO_DllWEb = criar_obj_web(0)
                tbLoja_resumo = wO_DllWEb.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()

            'verifica se veio vazio
            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                'carrega os DataBinding
                LojaBindingSource.DataSource = tbLoja_resumo
                ' The first store returned is preselected, so the lookup always has a value before
                ' a search.
                LookUpEdit2.EditValue = tbLoja_resumo.Rows(0)("codigo")
            End If

            Return True

        Catch ex As Exception
            ' The waiting indicator is closed here as well, because the exception may be thrown
            ' before the normal close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wd_inicio, wd_final As Date
        Dim wn_loja, wn_delta As Integer

        wd_inicio = dtInicio.DateTime
        wd_final = dtFinal.DateTime

        'verifica o período
        If wd_inicio > wd_final Then
            mensagem("Atenção!", "Data inicial não pode ser maior que data final.")
            Exit Sub
        End If
        'verifica período máximo são 31 dias
        wn_delta = DateDiff(DateInterval.Day, wd_inicio, wd_final)
        If wn_delta > 30 Then
            mensagem("Atenção!", "O período máximo para consulta é de 31 dias.")
            Exit Sub
        End If

        ' The store code comes from the lookup value preselected in carregar_dataset.
        wn_loja = LookUpEdit2.EditValue

        tbVendas.Rows.Clear()
        DsCR.vendas_diarias.Rows.Clear()

        ' Both bounds are rebuilt by data12 as 12:00 of their day before they go into the date
        ' filters.
        wd_inicio = data12(wd_inicio)
        wd_final = data12(wd_final)

        Dim tabelas, campos, joins, wheres, orders, groups As DataTable
        tabelas = New DataTable("tabelas")
        campos = New DataTable("campos")
        joins = New DataTable("join")
        wheres = New DataTable("where")
        orders = New DataTable("order")
        groups = New DataTable("group")
        ' The six DataTables act as SELECT parts (tables, fields, joins, where, order, group) that
        ' the service combines into one query.
        tabelas_SELECT_criar(tabelas, campos, joins, wheres, orders, groups)


        'tabelas
        tabelas_SELECT_inserirtabela(tabelas, "venda_cabec", "venda_cabec", 0)
        'campos
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "sum(vlliquido) as total_venda")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "vendedor.codigo")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "vendedor.descricao")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.dtvenda")
        'join
        tabelas_SELECT_inserirjoin(joins, "venda_cabec", "inner join vendedor on venda_cabec.cod_vendedor = vendedor.codigo")
        'wheres
        tabelas_SELECT_inserirwhere(wheres, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wheres, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wd_final, "", 0, False, "<=")
        ' The Int filter takes its value from the fifth argument. Today fills the date slot, which
        ' the Date filters above use instead.
        tabelas_SELECT_inserirwhere(wheres, "venda_cabec", "venda_cabec.cod_loja", "Int", wn_loja, Today, "", 0, False, "=")
        'orders 
        tabelas_SELECT_inserirorder(orders, "venda_cabec", "vendedor.descricao")
        'groups 
        tabelas_SELECT_inserirgroup(groups, "venda_cabec", "vendedor.codigo")
        tabelas_SELECT_inserirgroup(groups, "venda_cabec", "vendedor.descricao")
        tabelas_SELECT_inserirgroup(groups, "venda_cabec", "venda_cabec.dtvenda")


        'carregar
        Try
            exibir_aguardando()

            Dim wc_TipoAcesso As String = VariaveisPublicas.wc_tipoacesso
            If wc_TipoAcesso = "D" Then
                ' The same access-type branch as in carregar_dataset, here sending the query
                ' parts.
                tbVendas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
            Else
                Dim wO_DllWEb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wO_DllWEb = criar_obj_web(0)
                tbVendas = wO_DllWEb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
            End If
            fechar_aguardando()


            'verifica se veio vazio
            If tb_Vazia(tbVendas) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' limpar_grid must come first: it rebuilds tbControleData, which preencher_grid and
            ' acertar_cabecalhos both read, and it makes all columns visible again before
            ' acertar_cabecalhos hides the unused ones.
            limpar_grid()
            preencher_grid()
            acertar_cabecalhos()

            ' The Total column is placed back at position 32 after acertar_cabecalhos has hidden
            ' the trailing day columns.
            GridView1.Columns(32).VisibleIndex = 32
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The dates come from the pickers, not from the noon-adjusted values used in the query. For a
    ''' 10-day period, rows with indices 1 to 10 are created.
    ''' </summary>
    Public Function limpar_grid() As Boolean
        Dim wd_inicio, wd_final As Date
        Dim idx As Integer

        'cria a tabela com datas que serão colocadas no cabeçalho
        tbControleData.Rows.Clear()

        wd_inicio = dtInicio.DateTime
        wd_final = dtFinal.DateTime
        idx = 1

        While Not wd_inicio > wd_final
            'adiciona linha em branco
            tbControleData.Rows.Add()
            tbControleData.Rows(tbControleData.Rows.Count - 1)("data") = wd_inicio
            tbControleData.Rows(tbControleData.Rows.Count - 1)("indice") = idx
            wd_inicio = wd_inicio.AddDays(1)
            idx = idx + 1
        End While

        'desligar colunas
        GridView1.Columns(0).Caption = "Vendedor"
        GridView1.Columns(1).Caption = "d01"
        GridView1.Columns(2).Caption = "d02"
        GridView1.Columns(3).Caption = "d03"
        GridView1.Columns(4).Caption = "d04"
        GridView1.Columns(5).Caption = "d05"
        GridView1.Columns(6).Caption = "d06"
        GridView1.Columns(7).Caption = "d07"
        GridView1.Columns(8).Caption = "d08"
        GridView1.Columns(9).Caption = "d09"
        GridView1.Columns(10).Caption = "d10"
        GridView1.Columns(11).Caption = "d11"
        GridView1.Columns(12).Caption = "d12"
        GridView1.Columns(13).Caption = "d13"
        GridView1.Columns(14).Caption = "d14"
        GridView1.Columns(15).Caption = "d15"
        GridView1.Columns(16).Caption = "d16"
        GridView1.Columns(17).Caption = "d17"
        GridView1.Columns(18).Caption = "d18"
        GridView1.Columns(19).Caption = "d19"
        GridView1.Columns(20).Caption = "d20"
        GridView1.Columns(21).Caption = "d21"
        GridView1.Columns(22).Caption = "d22"
        GridView1.Columns(23).Caption = "d23"
        GridView1.Columns(24).Caption = "d24"
        GridView1.Columns(25).Caption = "d25"
        GridView1.Columns(26).Caption = "d26"
        GridView1.Columns(27).Caption = "d27"
        GridView1.Columns(28).Caption = "d28"
        GridView1.Columns(29).Caption = "d29"
        GridView1.Columns(30).Caption = "d30"
        GridView1.Columns(31).Caption = "d31"
        GridView1.Columns(32).Caption = "Total"

        GridView1.Columns(0).Visible = True
        GridView1.Columns(1).Visible = True
        GridView1.Columns(2).Visible = True
        GridView1.Columns(3).Visible = True
        GridView1.Columns(4).Visible = True
        GridView1.Columns(5).Visible = True
        GridView1.Columns(6).Visible = True
        GridView1.Columns(7).Visible = True
        GridView1.Columns(8).Visible = True
        GridView1.Columns(9).Visible = True
        GridView1.Columns(10).Visible = True
        GridView1.Columns(11).Visible = True
        GridView1.Columns(12).Visible = True
        GridView1.Columns(13).Visible = True
        GridView1.Columns(14).Visible = True
        GridView1.Columns(15).Visible = True
        GridView1.Columns(16).Visible = True
        GridView1.Columns(17).Visible = True
        GridView1.Columns(18).Visible = True
        GridView1.Columns(19).Visible = True
        GridView1.Columns(20).Visible = True
        GridView1.Columns(21).Visible = True
        GridView1.Columns(22).Visible = True
        GridView1.Columns(23).Visible = True
        GridView1.Columns(24).Visible = True
        GridView1.Columns(25).Visible = True
        GridView1.Columns(26).Visible = True
        GridView1.Columns(27).Visible = True
        GridView1.Columns(28).Visible = True
        GridView1.Columns(29).Visible = True
        GridView1.Columns(30).Visible = True
        GridView1.Columns(31).Visible = True
        GridView1.Columns(32).Visible = True

        'vais
        GridView1.Columns(0).VisibleIndex = 0
        GridView1.Columns(1).VisibleIndex = 1
        GridView1.Columns(2).VisibleIndex = 2
        GridView1.Columns(3).VisibleIndex = 3
        GridView1.Columns(4).VisibleIndex = 4
        GridView1.Columns(5).VisibleIndex = 5
        GridView1.Columns(6).VisibleIndex = 6
        GridView1.Columns(7).VisibleIndex = 7
        GridView1.Columns(8).VisibleIndex = 8
        GridView1.Columns(9).VisibleIndex = 9
        GridView1.Columns(10).VisibleIndex = 10
        GridView1.Columns(11).VisibleIndex = 11
        GridView1.Columns(12).VisibleIndex = 12
        GridView1.Columns(13).VisibleIndex = 13
        GridView1.Columns(14).VisibleIndex = 14
        GridView1.Columns(15).VisibleIndex = 15
        GridView1.Columns(16).VisibleIndex = 16
        GridView1.Columns(17).VisibleIndex = 17
        GridView1.Columns(18).VisibleIndex = 18
        GridView1.Columns(19).VisibleIndex = 19
        GridView1.Columns(20).VisibleIndex = 20
        GridView1.Columns(21).VisibleIndex = 21
        GridView1.Columns(22).VisibleIndex = 22
        GridView1.Columns(23).VisibleIndex = 23
        GridView1.Columns(24).VisibleIndex = 24
        GridView1.Columns(25).VisibleIndex = 25
        GridView1.Columns(26).VisibleIndex = 26
        GridView1.Columns(27).VisibleIndex = 27
        GridView1.Columns(28).VisibleIndex = 28
        GridView1.Columns(29).VisibleIndex = 29
        GridView1.Columns(30).VisibleIndex = 30
        GridView1.Columns(31).VisibleIndex = 31
        GridView1.Columns(32).VisibleIndex = 32

        Return True
    End Function
    Public Function preencher_grid() As Boolean
        Dim i As Integer
        Dim wd_data As Date
        Dim wn_linha As Integer
        Dim wn_indice As Integer

        'varressem vendas
        For i = 0 To tbVendas.Rows.Count - 1
            With tbVendas.Rows(i)
                'busca data
                wd_data = .Item("dtvenda")

                'busca vendedor
                wn_linha = procura_vendedor(.Item("codigo"))

                'verifica
                If wn_linha = -1 Then
                    DsCR.vendas_diarias.Rows.Add()
                    wn_linha = DsCR.vendas_diarias.Rows.Count - 1
                    colocar_zero(wn_linha)
                End If

                'busca incide da data
                wn_indice = retorna_incice(wd_data)
                DsCR.vendas_diarias.Rows(wn_linha)("vendedor") = .Item("descricao")
                DsCR.vendas_diarias.Rows(wn_linha)("codigo") = .Item("codigo")
                ' Day values are written by position, so the report table's positional columns 1
                ' to 31 must match the grid's day columns.
                DsCR.vendas_diarias.Rows(wn_linha)(wn_indice) = .Item("total_venda")

            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' This is a linear search over the period dates, comparing only the date part, so the noon
    ''' time of data12 or any time on dtvenda has no effect.
    ''' </summary>
    Public Function retorna_incice(wd_data As Date) As Integer
        Dim i As Integer

        For i = 0 To tbControleData.Rows.Count - 1
            With tbControleData.Rows(i)
                'se achou retorna o índice
                If CDate(.Item("data")).Date = wd_data.Date Then
                    Return .Item("indice")
                End If
            End With
        Next

        Return Nothing
    End Function

    Public Function acertar_cabecalhos() As Boolean
        Dim i As Integer
        Dim wd_data As Date
        Dim wn_indice As Integer
        Dim wn_ultimo_indice As Integer = 31

        For i = 0 To tbControleData.Rows.Count - 1
            With tbControleData.Rows(i)
                ' Each period date replaces the generic caption of its column with the formatted
                ' date plus the weekday name on a second line.
                wn_indice = .Item("indice")
                wd_data = .Item("data")
                GridView1.Columns(wn_indice).Caption = format_data(wd_data) & vbCrLf & dia_da_semana(wd_data.DayOfWeek)

                'ultimo_indice
                wn_ultimo_indice = wn_indice
            End With
        Next

        'se não é o último índice, o resto é vazio e invisível
        If wn_ultimo_indice < 31 Then
            For i = wn_ultimo_indice + 1 To 31
                GridView1.Columns(i).Caption = ""
                GridView1.Columns(i).Visible = False
            Next
        End If

        Return True
    End Function

    ''' <summary>
    ''' This returns the position of the report row with the seller code, or -1 if no row has it
    ''' yet. The position is reused directly as a row index by preencher_grid.
    ''' </summary>
    Public Function procura_vendedor(wn_codigo As Integer) As Integer
        Dim i As Integer

        For i = 0 To DsCR.vendas_diarias.Rows.Count - 1
            With DsCR.vendas_diarias.Rows(i)
                If .Item("codigo") = wn_codigo Then
                    Return i
                End If
            End With
        Next

        Return -1
    End Function

    ''' <summary>
    ''' The input follows DayOfWeek numbering, where 0 is Sunday and 6 is Saturday. Any other value
    ''' gives an empty name.
    ''' </summary>
    Public Function dia_da_semana(wn_dia As Integer) As String
        Select Case wn_dia
            Case 0
                Return "DOMINGO"
            Case 1
                Return "SEGUNDA"
            Case 2
                Return "TERÇA"
            Case 3
                Return "QUARTA"
            Case 4
                Return "QUINTA"
            Case 5
                Return "SEXTA"
            Case 6
                Return "SÁBADO"
            Case Else
                Return ""
        End Select
    End Function

    Public Function colocar_zero(wn_linha As Integer) As Boolean
        Dim j As Integer
        j = 1

        ' Positional columns 1 to 31 of the given row are set to 0. This is the same range the day
        ' indices can reach.
        Do
            DsCR.vendas_diarias.Rows(wn_linha)(j) = 0
            j = j + 1
        Loop While j <= 31
        ' AcceptChanges marks every row of the report table as unchanged, not only the row just
        ' zeroed.
        DsCR.vendas_diarias.AcceptChanges()

        Return True

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printed title is built from the picker dates and the store text shown in the lookup.
        botao_imprimir(GridControl1, GridView1, "Vendas Diárias por Loja/Vendedor - Período de : " & format_data(dtInicio.DateTime) &
                       " até " & format_data(dtFinal.DateTime) & " - Loja: " & LookUpEdit2.Text, True)
    End Sub

    ''' <summary>
    ''' This takes a date, or DBNull which is returned as is, and drops its time by rebuilding it
    ''' from day, month and year in the dd/MM/yyyy pattern. It then adds 12 hours, so day 5 at 23:10
    ''' becomes day 5 at 12:00.
    ''' </summary>
    Public Function data12(wd_data As Object) As Object
        If IsDBNull(wd_data) Then
            Return DBNull.Value
        End If

        Dim wc_data As String
        wc_data = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        data12 = Date.ParseExact(wc_data, "dd/MM/yyyy", Nothing)

        data12 = data12.AddHours(12)
    End Function

    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        'button de pegar data
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default instance first makes ShowDialog open a new instance of the picker
        ' form each time.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
