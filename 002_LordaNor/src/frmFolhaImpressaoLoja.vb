''' <summary>
''' Lists the receipt-print releases for the logged-in user's store and prints either per-employee
''' pay receipts or a cover sheet for the release selected in GridView1. Load seeds two lookup
''' tables and fills tbRecibos through carrega_dataset. Each print link then reloads dsRecibo for
''' the selected row through carregar_recibo_selecionado. That step adds each employee's earnings
''' and deductions into a net total and drops totals of zero or less. Every server call goes through
''' WebServiceLocal when wc_tipoacesso is "D" and through a SOAP client otherwise. Receipt printing
''' deletes the release on the server and from tbRecibos only when stFolha.impressaolojaok is True
''' after its dialog.
''' </summary>
Public Class frmFolhaImpressaoLoja

    ''' <summary>
    ''' Releases for this store, bound to the grid; every handler reads the selected release as
    ''' tbRecibos.Rows(wn_linhadev(GridView1)), so grid rows and table rows must keep the same
    ''' order.
    ''' </summary>
    Dim tbRecibos As New DataTable
    ''' <summary>
    ''' Receipt data for the selected release, replaced on each carregar_recibo_selecionado call;
    ''' the code expects its tables "funcionarios" and "pdfuncionario".
    ''' </summary>
    Public dsRecibo As New DataSet


    Private Sub frmFolhaImpressaoLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A cod_loja of 0 means the user has no store, so the form closes before any lookup or
        ' server work.
        If stUsuario.cod_loja = 0 Then
            mensagem("Atenção!", "Opção válida apenas para usuários de loja.")
            Me.Dispose()

        Else
            tipo_recibo_mes()
            ' The form closes when the server load fails or returns no releases, so the user never
            ' sees an empty grid.
            If Not carrega_dataset() Then
                Me.Dispose()
            Else
                If tbRecibos.Rows.Count = 0 Then
                    mensagem("Atenção!", "No momento não existem recibos liberados para impressão.")
                    Me.Dispose()
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Fills DsFolha.tiporecibopagto with receipt types 1 to 4 and DsFolha.meses with the twelve
    ''' months, each only when empty, so reopening the form adds no duplicates; the fixed row
    ''' indexes rely on that empty check. Returns True in every case.
    ''' </summary>
    Public Function tipo_recibo_mes() As Boolean
        'TIPO RECIBO PAGTO
        If DsFolha.tiporecibopagto.Rows.Count = 0 Then

            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(0).Item("codigo") = 1
            DsFolha.tiporecibopagto.Rows(0).Item("descricao") = "PAGAMENTO"

            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(1).Item("codigo") = 2
            DsFolha.tiporecibopagto.Rows(1).Item("descricao") = "VALE"

            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(2).Item("codigo") = 3
            DsFolha.tiporecibopagto.Rows(2).Item("descricao") = "13º SALÁRIO"

            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(3).Item("codigo") = 4
            DsFolha.tiporecibopagto.Rows(3).Item("descricao") = "DIF. 13º SALÁRIO"
        End If

        'MESES
        If DsFolha.meses.Rows.Count = 0 Then
            Dim wn_mes As Integer
            ' Row wn_mes - 1 gets code wn_mes; for example, row 0 gets code 1 and the text
            ' mes_completo(1).
            For wn_mes = 1 To 12

                DsFolha.meses.Rows.Add()
                DsFolha.meses.Rows(wn_mes - 1).Item("codigo") = wn_mes
                DsFolha.meses.Rows(wn_mes - 1).Item("descricao") = mes_completo(wn_mes)

            Next
        End If


        Return True
    End Function

    ''' <summary>
    ''' Describes the query as a set of tables for the server: func_liberaimpressao joined to loja
    ''' for the store name, filtered on the user's cod_loja, and ordered by store name, year, month
    ''' and receipt type.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbRecibos.Rows.Clear()

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        'TBTABELAS
        tabelas_SELECT_inserirtabela(tbtabelas, "func_liberaimpressao", "func_liberaimpressao", 0)

        'TBCAMPOS
        tabelas_SELECT_inserircampos(tbcampos, "func_liberaimpressao", "func_liberaimpressao.*")
        tabelas_SELECT_inserircampos(tbcampos, "func_liberaimpressao", "loja.fantasia")
        'TBJOIN
        tabelas_SELECT_inserirjoin(tbjoin, "func_liberaimpressao", "inner join loja on func_liberaimpressao.cod_loja=loja.codigo")
        'TBWHERE
        tabelas_SELECT_inserirwhere(tbwhere, "func_liberaimpressao", "cod_loja", "Int", stUsuario.cod_loja, Today, "", 0, False, "=")
        'TBORDER
        tabelas_SELECT_inserirorder(tborder, "func_liberaimpressao", "loja.fantasia")
        tabelas_SELECT_inserirorder(tborder, "func_liberaimpressao", "anoref")
        tabelas_SELECT_inserirorder(tborder, "func_liberaimpressao", "mesref")
        tabelas_SELECT_inserirorder(tborder, "func_liberaimpressao", "tiporecibo")

        ' The wait indicator is closed both after the call and in the Catch, so a failed call does
        ' not leave it open.
        Try
            exibir_aguardando()
            ' Both branches send the same arguments; "D" calls WebServiceLocal directly, and any
            ' other value uses the client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbRecibos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim net_wsdl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                net_wsdl = criar_obj_web(0)
                tbRecibos = net_wsdl.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()
            ' A result that tb_Vazia treats as empty counts as a failure, and Load then disposes
            ' the form.
            If tb_Vazia(tbRecibos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LiberarimpressaoBindingSource.DataSource = tbRecibos
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads the selected release, copies employees with a positive net total into
    ''' tbImpressaoRecibos, and opens the receipt dialog; the release is removed only if the print
    ''' was confirmed.
    ''' </summary>
    Private Sub navImpressao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpressao.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not carregar_recibo_selecionado() Then Exit Sub

        ' This table can be empty even for a valid release, because eliminar_zerado_negativo has
        ' already removed every employee whose net total is zero or less.
        If dsRecibo.Tables("funcionarios").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existe recibos válidos para impressão.")
            Exit Sub
        End If

        ' Year, month and type of the selected release go into stFolha for use after this handler.
        stFolha.anoref = tbRecibos.Rows(wn_linhadev(GridView1)).Item("anoref")
        stFolha.mesref = tbRecibos.Rows(wn_linhadev(GridView1)).Item("mesref")
        stFolha.tiporecibo = tbRecibos.Rows(wn_linhadev(GridView1)).Item("tiporecibo")

        criar_tabela_impressao_recibos()

        Dim wn_contador As Integer
        For wn_contador = 0 To dsRecibo.Tables("funcionarios").Rows.Count - 1
            With dsRecibo.Tables("funcionarios").Rows(wn_contador)
                ' Name, net total and employee code of each employee with a positive total fill
                ' the rows of the table prepared by criar_tabela_impressao_recibos.
                If .Item("total") > 0 Then
                    tbImpressaoRecibos.Rows.Add()
                    tbImpressaoRecibos.Rows(tbImpressaoRecibos.Rows.Count - 1).Item("nome") = .Item("nome")
                    tbImpressaoRecibos.Rows(tbImpressaoRecibos.Rows.Count - 1).Item("valor") = .Item("total")
                    tbImpressaoRecibos.Rows(tbImpressaoRecibos.Rows.Count - 1).Item("codfunc") = .Item("codigo")
                End If
            End With
        Next

        If tbImpressaoRecibos.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem Recibos com valores para serem impressos.")
            Exit Sub
        End If

        ' Reset before the dialog, so a True left over from an earlier print cannot trigger
        ' deletion of this release.
        stFolha.impressaolojaok = False

        frmFolhaImpressaoRecibos.ShowDialog()

        If stFolha.impressaolojaok Then
            excluir_liberacao()
        End If


    End Sub

    ''' <summary>
    ''' Clears dsRecibo, fetches the store's receipt data for the selected row's type, month and
    ''' year, adds each employee's entries into its totals, and removes non-positive totals; returns
    ''' False after showing the error on any failure.
    ''' </summary>
    Public Function carregar_recibo_selecionado() As Boolean
        dsRecibo.Tables.Clear()
        Dim wn_tipo_recibo As Integer = tbRecibos.Rows(wn_linhadev(GridView1)).Item("tiporecibo")
        Dim wn_mesref As Integer = tbRecibos.Rows(wn_linhadev(GridView1)).Item("mesref")
        Dim wn_anoref As Integer = tbRecibos.Rows(wn_linhadev(GridView1)).Item("anoref")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsRecibo = WebServiceLocal.frmFolhaCarregaReciboImpressaoLoja(wn_wregcliente, stUsuario.cod_loja, wn_tipo_recibo, wn_mesref, wn_anoref)
            Else
                Dim net_wsdl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                net_wsdl = criar_obj_web(0)
                dsRecibo = net_wsdl.frmFolhaCarregaReciboImpressaoLoja(wn_wregcliente, stUsuario.cod_loja, wn_tipo_recibo, wn_mesref, wn_anoref)
            End If
            fechar_aguardando()
            ' A DataSet with no tables is treated as a failed load.
            If dsRecibo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Dim wn_contador As Integer
            For wn_contador = 0 To dsRecibo.Tables("funcionarios").Rows.Count - 1
                preencher_outras_colunas(wn_contador)
            Next

            eliminar_zerado_negativo()

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Scans every pdfuncionario entry whose codfunc matches the employee's codigo and adds it to
    ''' that employee's proventos or descontos, moving total to match. Example with tiporecibo 1:
    ''' entries P 1000 and D 200 give proventos 1000, descontos 200 and total 800. For any other
    ''' type, a D entry with idFolha 10, 11 or 12 counts as earnings, so D 300 with idFolha 11
    ''' raises proventos and total by 300.
    ''' </summary>
    Public Function preencher_outras_colunas(ByVal wn_linha As Integer) As Boolean
        Dim dr As DataRow
        Dim dr_func As DataRow
        Dim wn_contador As Integer
        For wn_contador = 0 To dsRecibo.Tables("pdfuncionario").Rows.Count - 1
            dr = dsRecibo.Tables("pdfuncionario").Rows(wn_contador)
            dr_func = dsRecibo.Tables("funcionarios").Rows(wn_linha)

            If dr.Item("codfunc") = dr_func.Item("codigo") Then
                If dr.Item("pd") = "D" Then
                    ' Type 1 is the code seeded as "PAGAMENTO"; for that type every D entry is a
                    ' deduction.
                    If tbRecibos.Rows(wn_linhadev(GridView1)).Item("tiporecibo") = 1 Then
                        dr_func.Item("descontos") = dr_func.Item("descontos") + dr.Item("valor")
                        dr_func.Item("total") = dr_func.Item("total") - dr.Item("valor")
                    Else
                        If dr.Item("idFolha") = 10 Or dr.Item("idFolha") = 11 Or dr.Item("idFolha") = 12 Then
                            'considerar 13 como proventos
                            dr_func.Item("proventos") = dr_func.Item("proventos") + dr.Item("valor")
                            dr_func.Item("total") = dr_func.Item("total") + dr.Item("valor")
                        Else
                            dr_func.Item("descontos") = dr_func.Item("descontos") + dr.Item("valor")
                            dr_func.Item("total") = dr_func.Item("total") - dr.Item("valor")
                        End If
                    End If
                Else
                    ' Any pd value other than "D" is treated as earnings.
                    dr_func.Item("proventos") = dr_func.Item("proventos") + dr.Item("valor")
                    dr_func.Item("total") = dr_func.Item("total") + dr.Item("valor")
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Walks backwards so deleting a row does not shift the rows still to be checked; AcceptChanges
    ''' then commits the deletions. For example, totals of 0 and -50 are removed and 10 is kept.
    ''' </summary>
    Public Function eliminar_zerado_negativo() As Boolean
        Dim wn_contador As Integer
        Dim dr As DataRow
        For wn_contador = dsRecibo.Tables("funcionarios").Rows.Count - 1 To 0 Step -1
            dr = dsRecibo.Tables("funcionarios").Rows(wn_contador)
            If dr.Item("total") <= 0 Then
                dr.Delete()
            End If
        Next
        dsRecibo.Tables("funcionarios").AcceptChanges()
        Return True
    End Function


    ''' <summary>
    ''' Deletes the release by its codigo on the server and, if the server accepts, removes it from
    ''' tbRecibos so it leaves the grid; returns False after showing a message otherwise.
    ''' </summary>
    Public Function excluir_liberacao() As Boolean
        Dim wn_codigo As Integer = tbRecibos.Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbtabelas, tbcampos)
        tabelas_IUD_inserirtabela(tbtabelas, "delete", "func_liberaimpressao", "codigo", wn_codigo)

        ' Set to False by an exception in either branch; the Finally blocks close the wait
        ' indicator in both cases.
        Dim wb_gravou As Boolean = True
        Dim dt_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wb_gravou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim net_wsdl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                net_wsdl = criar_obj_web(0)
                dt_retorno = net_wsdl.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wb_gravou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wb_gravou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The server's answer is read from its first row: when vf is False, its mensagem is
            ' shown and the local row is kept.
            If dt_retorno.Rows(0).Item("vf") = False Then
                erro_comum(dt_retorno.Rows(0).Item("mensagem"))
                Return False
            End If
        End If
        tbRecibos.Rows(wn_linhadev(GridView1)).Delete()
        tbRecibos.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Uses the same loading and checks as receipt printing, but deletes non-positive rows straight
    ''' from dsRecibo, opens frmCapaPagamentoLoja, and leaves the release in place afterwards.
    ''' </summary>
    Private Sub navImpressaoCapa_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpressaoCapa.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not carregar_recibo_selecionado() Then Exit Sub

        If dsRecibo.Tables("funcionarios").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existe recibos válidos para impressão.")
            Exit Sub
        End If

        stFolha.anoref = tbRecibos.Rows(wn_linhadev(GridView1)).Item("anoref")
        stFolha.mesref = tbRecibos.Rows(wn_linhadev(GridView1)).Item("mesref")
        stFolha.tiporecibo = tbRecibos.Rows(wn_linhadev(GridView1)).Item("tiporecibo")

        criar_tabela_impressao_recibos()

        Dim wn_contador As Integer
        For wn_contador = dsRecibo.Tables("funcionarios").Rows.Count - 1 To 0 Step -1
            With dsRecibo.Tables("funcionarios").Rows(wn_contador)
                If .Item("total") <= 0 Then
                    .Delete()
                End If
            End With
        Next

        If dsRecibo.Tables("funcionarios").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem Recibos com valores para serem impressos.")
            Exit Sub
        End If

        frmCapaPagamentoLoja.ShowDialog()


    End Sub

    ''' <summary>
    ''' Disposing closes the form.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
