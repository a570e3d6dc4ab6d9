''' <summary>
''' Lets the user mark transfers whose entry store is the virtual store read from mp_parametros and
''' whose status is 3, then copies their items and codes into the public tables of
''' frmMP_TransferenciaFullItens. On load, carrega_dataset fetches stores, statuses and parameters,
''' and filtrar_transferencias queries the transfers and flags those already in that form's
''' tbListaTransferencias. Each fetch goes to WebServiceLocal or to a SOAP client, chosen by
''' wc_tipoacesso. Selecting checks the marks, asks for confirmation, loads the items of the marked
''' transfers, appends items and codes to the other form's tables and disposes this form.
''' </summary>
Public Class frmMP_TransferenciasSelecionar
    Dim tbloja As New DataTable
    Dim tbtransferencia_status As New DataTable
    Dim tbtransferencia As New DataTable
    Dim tbMPparametros As New DataTable

    Private Sub frmMP_TransferenciasSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' Order matters: filtrar_transferencias reads row 0 of tbMPparametros, so the lookups must
        ' load first, and either failure disposes the form before it is shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If filtrar_transferencias() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Function carrega_dataset() As Boolean
        tbloja.Rows.Clear()
        tbtransferencia_status.Rows.Clear()
        tbMPparametros.Rows.Clear()

        Try
            exibir_aguardando()

            ' The value "D" sends every request to WebServiceLocal; any other value uses the SOAP
            ' client returned by criar_obj_web(0), which replaces the one created with New.
            If wc_tipoacesso = "D" Then
                'traz dados do servidor local------------------------------------------------
                tbloja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,siglaloja,LojaMovEstoque", "codigo", "")

                tbtransferencia_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_status", "codigo")
                tbMPparametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            Else
                'traz dados do servidor----------------------------------------------------
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbloja = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,siglaloja,LojaMovEstoque", "codigo", "")

                tbtransferencia_status = ws.carrega_cadastro_padrao(wn_wregcliente, "transferencia_status", "codigo")
                tbMPparametros = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")

            End If

            fechar_aguardando()

            ' Or evaluates all three checks, and any one empty table fails the whole load, so the
            ' form never opens with partial lookup data.
            If tb_Vazia(tbloja) Or
                     tb_Vazia(tbtransferencia_status) Or
                     tb_Vazia(tbMPparametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
                Exit Function
            End If

            ' Binding sources are assigned only after all three tables passed the emptiness check.
            LojaBindingSource.DataSource = tbloja
            TransferenciastatusBindingSource.DataSource = tbtransferencia_status

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function filtrar_transferencias() As Boolean
        tbtransferencia.Rows.Clear()

        ' Only the first mp_parametros row is used; its cod_lojavirtual becomes the entry-store
        ' filter, and carrega_dataset has already rejected an empty table.
        Dim lojavirtual As Integer = tbMPparametros.Rows(0)("cod_lojavirtual")

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' The six tables describe one SELECT for select_tabelas_padrao_unica: source tables,
        ' columns, joins, filters, ordering and grouping; join and group receive no entries here.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "transferencia", "transferencia", 0)
        tabelas_SELECT_inserircampos(tbcampos, "transferencia", "*")
        ' Two constant bit columns, both false on arrival: marcar holds the user's check mark and
        ' jaselecionada is set later for transfers already listed.
        tabelas_SELECT_inserircampos(tbcampos, "transferencia", "cast(0 as bit) as marcar")
        tabelas_SELECT_inserircampos(tbcampos, "transferencia", "cast(0 as bit) as jaselecionada")
        ' Two equality filters, on cod_lojaentrada with the virtual store and on cod_status with
        ' the literal 3.
        tabelas_SELECT_inserirwhere(tbwhere, "transferencia", "cod_lojaentrada", "Int", lojavirtual, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbwhere, "transferencia", "cod_status", "Int", 3, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tborder, "transferencia", "codigo")

        Try
            exibir_aguardando()
            ' traz dados do servidor-------------------------------------------
            If wc_tipoacesso = "D" Then
                'traz dados do servidor local------------------------------------------------
                tbtransferencia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                'traz dados do servidor----------------------------------------------------
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbtransferencia = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If

            fechar_aguardando()
            ' An empty result counts as a failure, so when no transfer matches, the error is shown
            ' and the form is disposed.
            If tb_Vazia(tbtransferencia) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
                Exit Function
            End If

            ' Flags are set before binding so the grid shows them from the start.
            identificar_transferencias_ja_selecionadas()

            TransferenciaBindingSource.DataSource = tbtransferencia

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Nested scan: for each loaded transfer it looks for the same codigo in the other form's list
    ''' and sets jaselecionada on the first match. Example: list holding 5 and 9, loaded transfers 5
    ''' and 7, only row 5 is flagged. Always returns True.
    ''' </summary>
    Function identificar_transferencias_ja_selecionadas() As Boolean
        Dim i, i2 As Integer
        For i = 0 To tbtransferencia.Rows.Count - 1
            For i2 = 0 To frmMP_TransferenciaFullItens.tbListaTransferencias.Rows.Count - 1
                Dim rw As DataRow = frmMP_TransferenciaFullItens.tbListaTransferencias.Rows(i2)
                If rw("codigo") = tbtransferencia.Rows(i)("codigo") Then
                    tbtransferencia.Rows(i)("jaselecionada") = True
                    Exit For
                End If
            Next
        Next
        Return True
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' With no transfers loaded there is nothing to select.
        If tbtransferencia.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim wregs_ordem As Integer
        ' PostEditor commits a cell still being edited, so a check box just ticked reaches marcar
        ' before the loops below read it.
        GridView1.PostEditor()

        '_________________________________________________________
        'verificar se os itens estao marcados.
        If consistencia_marcar() = False Then
            Exit Sub
        End If

        '_________________________________________________________
        'verifica se realmente deseja redirecionar a transferencia
        If confirma("Redirecionar", "Deseja redirecionar a(s) transferência(s) para o estoque de Fulfillment ?") = False Then
            Exit Sub
        End If

        '_________________________________________________________
        'carrega todos os itens das transferencias selecionadas
        Dim tbitens As New DataTable
        ' Items are fetched only after validation and confirmation; if the result is empty nothing
        ' is copied and the form stays open.
        tbitens = retornar_todos_itens_transfencias()
        If tb_Vazia(tbitens) = True Then
            Exit Sub
        End If

        For wregs_ordem = 0 To tbitens.Rows.Count - 1
            ' Only items with qtde_original above zero are copied, and that quantity becomes qtde
            ' in the target row.
            If tbitens.Rows(wregs_ordem)("qtde_original") > 0 Then
                ' Rows.Add with no values appends an empty row, which is then filled through the
                ' last index.
                frmMP_TransferenciaFullItens.tbTransferenciaItem.Rows.Add()
                Dim rw As DataRow = frmMP_TransferenciaFullItens.tbTransferenciaItem.Rows(frmMP_TransferenciaFullItens.tbTransferenciaItem.Rows.Count - 1)

                rw("cod_lojasaida") = tbitens.Rows(wregs_ordem)("cod_lojasaida")
                rw("cod_produto") = tbitens.Rows(wregs_ordem)("cod_produto")
                rw("qtde") = tbitens.Rows(wregs_ordem)("qtde_original")
                rw("codbarras") = tbitens.Rows(wregs_ordem)("codbarras")
                rw("descricao_modelo") = tbitens.Rows(wregs_ordem)("descricao_modelo")
                rw("cor_aux") = tbitens.Rows(wregs_ordem)("cor_aux")
                rw("descricao_tamanho") = tbitens.Rows(wregs_ordem)("descricao_tamanho")
                rw("descricao_marca") = tbitens.Rows(wregs_ordem)("descricao_marca")
                rw("descricao_categoria") = tbitens.Rows(wregs_ordem)("descricao_categoria")
                ' The store name comes from tbloja by cod_lojasaida, since the item rows carry
                ' only the code.
                rw("fantasia") = find_dataset(tbloja, "codigo", "fantasia", tbitens.Rows(wregs_ordem)("cod_lojasaida"))
            End If
        Next
        ' AcceptChanges leaves the appended rows in the Unchanged state in the other form's table.
        frmMP_TransferenciaFullItens.tbTransferenciaItem.AcceptChanges()


        ' Marked codes are appended to tbListaTransferencias, the list
        ' identificar_transferencias_ja_selecionadas checks, so reopening this form shows them as
        ' already selected and consistencia_marcar refuses them.
        For wregs_ordem = 0 To tbtransferencia.Rows.Count - 1
            If tbtransferencia.Rows(wregs_ordem)("marcar") = True Then
                frmMP_TransferenciaFullItens.tbListaTransferencias.Rows.Add()
                Dim rw As DataRow = frmMP_TransferenciaFullItens.tbListaTransferencias.Rows(frmMP_TransferenciaFullItens.tbListaTransferencias.Rows.Count - 1)
                rw("codigo") = tbtransferencia.Rows(wregs_ordem)("codigo")
            End If
        Next
        frmMP_TransferenciaFullItens.tbListaTransferencias.AcceptChanges()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Counts marked rows; a marked row that is also jaselecionada sets tem to -1 and stops.
    ''' Example: rows 1 and 3 marked, row 3 already selected, tem goes 1 then -1 and the
    ''' already-used message shows. Zero marks gives the selection message; any positive count
    ''' returns True.
    ''' </summary>
    Function consistencia_marcar() As Boolean
        Dim retorno As Boolean = False
        Dim wregs_ordem As Integer
        Dim tem As Integer = 0
        For wregs_ordem = 0 To tbtransferencia.Rows.Count - 1
            Dim rw As DataRow = tbtransferencia.Rows(wregs_ordem)
            If rw("marcar") = True Then
                tem = tem + 1
                If rw("jaselecionada") = True Then
                    tem = -1
                    Exit For
                End If
            End If
        Next

        If tem = -1 Then
            mensagem("Atenção!", "Existe transferência que já foi utilizada.")
            retorno = False
        ElseIf tem = 0 Then
            mensagem("Atenção!", "Selecione a(s) transferência(s) para envio dos itens.")
            retorno = False
        Else
            retorno = True
        End If

        Return retorno
    End Function

    ''' <summary>
    ''' Builds a one-column codigos table holding the codes of marked transfers and sends it to
    ''' dsTransferenciafull_itens_transferencias, returning whatever table comes back.
    ''' </summary>
    Function retornar_todos_itens_transfencias() As DataTable
        '_________________________________________________________
        'retorna os itens das transferencias marcadas
        Dim wregs_ordem As Integer
        Dim tbdadosenvio As New DataTable("codigos")
        tbdadosenvio.Columns.Add("codigo", GetType(Integer))
        For wregs_ordem = 0 To tbtransferencia.Rows.Count - 1
            If tbtransferencia.Rows(wregs_ordem)("marcar") = True Then
                tbdadosenvio.Rows.Add()
                Dim rw As DataRow = tbdadosenvio.Rows(tbdadosenvio.Rows.Count - 1)
                rw("codigo") = tbtransferencia.Rows(wregs_ordem)("codigo")
            End If
        Next

        Dim tbitens As New DataTable
        Try
            '_______________________________________________________________    
            exibir_aguardando()

            '_______________________________________________________________    
            If wc_tipoacesso = "D" Then
                tbitens = WebServiceLocal.dsTransferenciafull_itens_transferencias(wn_wregcliente, tbdadosenvio)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbitens = ws.dsTransferenciafull_itens_transferencias(wn_wregcliente, tbdadosenvio)

            End If

            fechar_aguardando()
            ' An empty result only shows the error here; the table is still returned and the
            ' caller stops on its own emptiness check.
            If tb_Vazia(tbitens) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            ' After an exception the columns of tbitens are cleared before it is returned to the
            ' caller.
            tbitens.Columns.Clear()
        End Try

        Return tbitens
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving disposes the form without touching the other form's tables.
        Me.Dispose()
    End Sub
End Class
