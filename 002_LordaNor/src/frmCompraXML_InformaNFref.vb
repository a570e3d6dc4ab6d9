''' <summary>
''' Lets the user look up a stored NF-e by its number and pick it as the reference note for the
''' caller. Clicking SimpleButton2 or pressing Enter in spNota runs filtrar_repositorio. That method
''' describes a SELECT on repositorio_nfe filtered by numeronf, fetches the rows and the
''' repositorio_nfe_status table from a web service, and binds both to the grid. Confirming stores
''' the chosen row's codigo in stRepositorioXML.notareferencia, but only for status 2. Cancelling
''' stores 0, and both buttons close the form by disposing it.
''' </summary>
Public Class frmCompraXML_InformaNFref

    ''' <summary>
    ''' Both tables are replaced by the service results on each search, and cmdConfirma reads
    ''' tbRepositorio by the grid's row index.
    ''' </summary>
    Dim tbRepositorio As New DataTable
    Dim tbStatus As New DataTable


    Private Sub frmCompraXML_InformaNFref_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Zero means no number was entered, and neither search trigger queries with it.
        spNota.Value = 0

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If spNota.Value = 0 Then

            mensagem("Atenção!", "Informe o Número da Nota.")
            Exit Sub

        End If

        If Not filtrar_repositorio(spNota.Value) Then

            Exit Sub

        End If


    End Sub


    Private Sub spNota_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spNota.KeyPress

        ' Enter runs the same search as the button, but a zero number is ignored here without the
        ' warning the button shows.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If spNota.Value = 0 Then

                Exit Sub

            End If

            If Not filtrar_repositorio(spNota.Value) Then

                Exit Sub

            End If

        End If

    End Sub


    ''' <summary>
    ''' Returns True only after both tables are fetched, checked and bound; each failure path shows
    ''' its own message and returns False.
    ''' </summary>
    Function filtrar_repositorio(ByVal wn_numeronf As Integer) As Boolean


        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim joins As New DataTable("join")
        Dim condicao As New DataTable("where")
        Dim ordem As New DataTable("order")
        Dim agrupamento As New DataTable("group")

        ' The six DataTables carry the tables, fields, joins, conditions, order and grouping of
        ' the query to the service.
        tabelas_SELECT_criar(tabelas, campos, joins, condicao, ordem, agrupamento)

        tabelas_SELECT_inserirtabela(tabelas, "repositorio_nfe", "repositorio_nfe", 0)

        tabelas_SELECT_inserircampos(campos, "repositorio_nfe", "repositorio_nfe.*")

        tabelas_SELECT_inserirwhere(condicao, "repositorio_nfe", "repositorio_nfe.numeronf", "Int", wn_numeronf, Today, "", 0.0F, False, "=")

        ' The binding sources still point at these table objects, so clearing them first leaves
        ' the grid empty rather than showing the previous note if this search fails.
        tbRepositorio.Rows.Clear()
        tbStatus.Rows.Clear()

        Try

            exibir_aguardando()

            ' OBTENDO DADOS DO WEB SERVICE

            If wc_tipoacesso = "D" Then

                tbRepositorio = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, condicao, joins, ordem, agrupamento)

                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_status", "codigo")

            Else

                Dim webcriado As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                webcriado = criar_obj_web(0)

                tbRepositorio = webcriado.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, condicao, joins, ordem, agrupamento)

                tbStatus = webcriado.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_status", "codigo")

            End If

            fechar_aguardando()

            ' VERIFICA SE TABELA ESTA VAZIA 

            If tb_Vazia(tbRepositorio) Or tb_Vazia(tbStatus) Then

                erro_comum("Não foi possível processar consulta.")
                Return False

            End If

            If tbRepositorio.Rows.Count = 0 Then

                mensagem("Atenção!", "Número de Nota não encontrado.")
                Return False

            End If


            RepositorionfestatusBindingSource.DataSource = tbStatus
            RepositorionfeBindingSource.DataSource = tbRepositorio

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not linha_valida(GridView1) Then

            Exit Sub

        End If

        ' wn_linhadev turns the grid's current row into a row index of tbRepositorio.
        With tbRepositorio.Rows(wn_linhadev(GridView1))

            ' Only cod_status 2, which the message calls CONCILIADO, is accepted; any other status
            ' keeps the dialog open.
            If .Item("cod_status") <> 2 Then

                mensagem("Atenção!", "Só podem ser selecionadas notas com status CONCILIADO.")
                Exit Sub

            Else


                Dim razao As String = .Item("razao")
                ' The note's codigo, not its number, is what the caller receives.
                stRepositorioXML.notareferencia = .Item("codigo")

            End If


        End With

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        ' Zero tells the caller that no reference note was chosen.
        stRepositorioXML.notareferencia = 0
        Me.Dispose()

    End Sub

End Class
