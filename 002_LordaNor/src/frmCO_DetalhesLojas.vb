''' <summary>
''' Shows, for each store, the pending and reconciled totals for the current file. On load, it binds
''' the store list from the reading form's dataset and seeds one detail row per store with zero
''' totals. It then fetches two totals tables from the web service and copies each store's total
''' onto its row by store code. If fetching fails or returns an empty table, the form disposes
''' itself. Seeding must run before the detail load, because the merge only updates rows that
''' already exist.
''' </summary>
Public Class frmCO_DetalhesLojas
    Private Sub frmCO_DetalhesLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LojaBindingSource.DataSource = My.Forms.frmCO_LeituraArquivo.dsTabelas.Tables("loja")
        Call carrega_todas_lojas()
        ' carrega_detalhes shows a message and returns False when the connection fails or a table
        ' is empty, and the form then closes itself.
        If Not carrega_detalhes() Then Me.Dispose()
    End Sub

    Function carrega_todas_lojas() As Boolean
        ' Clearing first keeps the detail rows aligned with the loop index, so Rows(linha) is the
        ' row just added.
        Call DsConciliacao.loja_detalhe.Rows.Clear()
        Dim linha As Integer
        For linha = 0 To My.Forms.frmCO_LeituraArquivo.dsTabelas.Tables("loja").Rows.Count - 1
            Dim rwLoja As DataRow = My.Forms.frmCO_LeituraArquivo.dsTabelas.Tables("loja").Rows(linha)
            DsConciliacao.loja_detalhe.Rows.Add()
            DsConciliacao.loja_detalhe.Rows(linha).Item("cod_loja") = rwLoja("codigo")
            ' Stores missing from the server's tables keep these zero totals.
            DsConciliacao.loja_detalhe.Rows(linha).Item("conciliado") = 0
            DsConciliacao.loja_detalhe.Rows(linha).Item("pendente") = 0
            rwLoja = Nothing
        Next
        Return True
    End Function

    Function carrega_detalhes() As Boolean
        Dim bln_Ok As Boolean = True
        Dim dtPendentes As New DataTable
        Dim dtConciliados As New DataTable
        Dim Linha As Integer
        Dim col As Integer
        ' "D" uses WebServiceLocal; any other value uses a SOAP client from criar_obj_web(0). Both
        ' paths request type 1 for pending totals and type 2 for reconciled totals.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dtPendentes = WebServiceLocal.frmConciliacao_carrega_detalhes_loja(wn_wregcliente, stConcilia.codigoarquivo, 1)
                dtConciliados = WebServiceLocal.frmConciliacao_carrega_detalhes_loja(wn_wregcliente, stConcilia.codigoarquivo, 2)
            Catch ex As Exception
                bln_Ok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                dtPendentes = ws.frmConciliacao_carrega_detalhes_loja(wn_wregcliente, stConcilia.codigoarquivo, 1)
                dtConciliados = ws.frmConciliacao_carrega_detalhes_loja(wn_wregcliente, stConcilia.codigoarquivo, 2)
            Catch ex As Exception
                bln_Ok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not bln_Ok Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' Or evaluates both checks, and either empty table aborts the load.
        If Rotinas.tb_Vazia(dtPendentes) Or Rotinas.tb_Vazia(dtConciliados) Then
            Rotinas.mensagem("Atenção!", "Não foi possível carregar tabelas.")
            Return False
        End If

        ' Each store is matched by cod_loja, and Exit For keeps the first match. For example,
        ' store 5 with a pending total of 3 and no reconciled row ends with pendente 3 and
        ' conciliado 0.
        For Linha = 0 To DsConciliacao.loja_detalhe.Rows.Count - 1
            Dim wLinha As DataRow = DsConciliacao.loja_detalhe.Rows(Linha)
            For col = 0 To dtPendentes.Rows.Count - 1
                If wLinha("cod_loja") = dtPendentes.Rows(col).Item("cod_loja") Then
                    wLinha("pendente") = dtPendentes.Rows(col).Item("total")
                    Exit For
                End If
            Next
            For col = 0 To dtConciliados.Rows.Count - 1
                If wLinha("cod_loja") = dtConciliados.Rows(col).Item("cod_loja") Then
                    wLinha("conciliado") = dtConciliados.Rows(col).Item("total")
                    Exit For
                End If
            Next
            wLinha = Nothing
        Next
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
