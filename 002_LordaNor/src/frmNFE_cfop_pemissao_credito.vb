' Edits per-store credit rates for the CFOP held in stNFE.codcfop. On load, one query through the
' local or remote web service returns a "loja" table and the saved "nfe_cfopaproveitacredito" rows
' for that CFOP. The saved rates are then copied onto the matching store rows, which are bound to
' the grid. Saving sends only stores with a rate above zero to the service and closes the form
' when the reply accepts them.
Imports DevExpress.XtraEditors

Public Class frmNFE_cfop_pemissao_credito

    Dim dsTabelas As New DataSet

    Private Sub frmNFE_cfop_pemissao_credito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblCFOP.Text = stNFE.codcfop
        ' If loading fails, the form is disposed and the rate merge is skipped.
        If Not carrega_datasets() Then
            Dispose()
            Return
        End If
        criar_aliquota()
    End Sub
    Public Function carrega_datasets() As Boolean
        ' Clearing first means a repeated load never mixes in tables from an earlier result.
        dsTabelas.Tables.Clear()


        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "fantasia")
        ' Every store row gets an editable aliquota column starting at 0, so stores with no saved
        ' rate still show a value.
        tabelas_SELECT_inserircampos(campos, "loja", "cast(0 as Decimal) as aliquota")
        tabelas_SELECT_inserirwhere(where, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirorder(order, "loja", "fantasia")

        tabelas_SELECT_inserirtabela(tabelas, "nfe_cfopaproveitacredito", "nfe_cfopaproveitacredito", 0)
        tabelas_SELECT_inserircampos(campos, "nfe_cfopaproveitacredito", "*")
        tabelas_SELECT_inserirwhere(where, "nfe_cfopaproveitacredito", "cod_cfop", "Int", stNFE.codcfop, Today, "", 0, True, "=")

        Try
            exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal. Any other type uses the SOAP client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim WS_SVR_SERVIDOR As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS_SVR_SERVIDOR = criar_obj_web(0)
                dsTabelas = WS_SVR_SERVIDOR.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' An empty result counts as a failed load even when no exception was raised.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            NfepermissaocreditoBindingSource.DataSource = dsTabelas.Tables("loja")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Public Function criar_aliquota() As Boolean
        ' Each store is compared with every saved row. When several rows share a cod_loja, the
        ' last one wins. For example, store codigo 3 with a saved row of cod_loja 3 and aliquota
        ' 12 shows 12, while unmatched stores keep 0.
        For i As Integer = 0 To dsTabelas.Tables("loja").Rows.Count - 1
            For j As Integer = 0 To dsTabelas.Tables("nfe_cfopaproveitacredito").Rows.Count - 1
                With dsTabelas.Tables("nfe_cfopaproveitacredito").Rows(j)
                    If dsTabelas.Tables("loja").Rows(i).Item("codigo") = .Item("cod_loja") Then
                        dsTabelas.Tables("loja").Rows(i).Item("aliquota") = .Item("aliquota")
                    End If
                End With
            Next j
        Next i

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim i As Integer
        Dim ds As New DataTable("envio")

        ' Pending grid edits are committed first so the loop below reads the values the user
        ' typed.
        NfepermissaocreditoBindingSource.EndEdit()
        GridView1.PostEditor()
        If Not confirma("Salvar", "Deseja salvar configurações para loja ?") Then
            Return
        End If

        ds.Columns.Add("cod_loja", GetType(Integer))
        ds.Columns.Add("aliquota", GetType(Single))

        For i = 0 To dsTabelas.Tables("loja").Rows.Count - 1
            With dsTabelas.Tables("loja").Rows(i)
                ' A cleared cell is written back as 0. Without this, the comparison below would
                ' fail on DBNull.
                If IsDBNull(.Item("aliquota")) Then .Item("aliquota") = 0
                ' Only positive rates are sent. For example, rates of 5, 0 and -1 produce a single
                ' row.
                If .Item("aliquota") > 0 Then
                    ds.Rows.Add()
                    ds.Rows(ds.Rows.Count - 1)("cod_loja") = .Item("codigo")
                    ds.Rows(ds.Rows.Count - 1)("aliquota") = .Item("aliquota")
                End If
            End With
        Next i
        ds.AcceptChanges()

        ' Any exception during the call just clears this flag, and the user sees a generic
        ' connection message.
        Dim ws As Boolean = True
        Dim dtvalid As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtvalid = WebServiceLocal.frmNFE_cfop_permissao_credito_salvar(wn_wregcliente, stNFE.codcfop, ds)
            Catch ex As Exception
                ws = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WS_SVR_SERVIDOR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS_SVR_SERVIDOR = criar_obj_web(0)
                dtvalid = WS_SVR_SERVIDOR.frmNFE_cfop_permissao_credito_salvar(wn_wregcliente, stNFE.codcfop, ds)
            Catch ex As Exception
                ws = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not ws Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If
        ' The reply's first row decides the outcome. When vf is False, its mensagem is shown and
        ' the form stays open for correction.
        If dtvalid.Rows(0).Item("vf") = False Then
            erro_comum(dtvalid.Rows(0).Item("mensagem"))
            Return
        End If

        Dispose()


    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closing discards unsaved edits, so it happens only after confirmation.
        If confirma("Sair", "Deseja sair sem salvar ?") Then Dispose()
    End Sub


End Class
