''' <summary>
''' Lets the user choose which other stores the store selected in frmLojas is blocked from
''' transferring to. On load it takes that store's code and name from frmLojas' current grid row,
''' then fetches all other stores and the existing block rows, through WebServiceLocal when
''' wc_tipoacesso is "D" or a SOAP client otherwise. Stores already blocked get their ok flag
''' ticked. Saving sends the origin code and the ticked store codes to the same service and closes
''' the form once the service reports success.
''' </summary>
Public Class frmLojasBloqueioTransferencia
    Dim tbLoja As New DataTable
    Dim tbBloqueio As New DataTable
    Dim wn_codigoloja As Integer

    Private Sub frmLojasBloqueioTransferencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmLojas must be open with a row selected; wn_codigoloja is the origin code used by both
        ' loading and saving.
        wn_codigoloja = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("codigo")
        LabelControl6.Text = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("fantasia")
        ' If loading fails, the error has already been shown, so the form is closed instead of
        ' staying open empty.
        If carrega_datasets() = False Then Me.Dispose()
    End Sub
    Public Function carrega_datasets() As Boolean
        tbBloqueio.Rows.Clear()
        tbLoja.Rows.Clear()
        Dim lista_tabelas As New DataTable("tabelas")
        Dim lista_campos As New DataTable("campos")
        Dim lista_join As New DataTable("join")
        Dim lista_where As New DataTable("where")
        Dim lista_order As New DataTable("order")
        Dim lista_group As New DataTable("group")
        tabelas_SELECT_criar(lista_tabelas, lista_campos, lista_join, lista_where, lista_order, lista_group)
        tabelas_SELECT_inserirtabela(lista_tabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(lista_campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(lista_campos, "loja", "fantasia")
        ' Adds a boolean ok column, false for every row, which the bound grid edits as the block
        ' flag.
        tabelas_SELECT_inserircampos(lista_campos, "loja", "CAST(0 AS bit) AS ok")
        ' The "<>" operator leaves the origin store out of the list, so it can never block itself.
        tabelas_SELECT_inserirwhere(lista_where, "loja", "codigo", "Int", wn_codigoloja, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirorder(lista_order, "loja", "fantasia")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                'local
                tbBloqueio = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "loja_bloqueio_transferencia", "codigo", "cod_origem", wn_codigoloja)
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, lista_tabelas, lista_campos, lista_where, lista_join, lista_order, lista_group)
            Else
                Dim conectar As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                conectar = criar_obj_web(0)
                tbBloqueio = conectar.carrega_cadastro_padrao_int(wn_wregcliente, "loja_bloqueio_transferencia", "codigo", "cod_origem", wn_codigoloja)
                tbLoja = conectar.select_tabelas_padrao_unica(wn_wregcliente, lista_tabelas, lista_campos, lista_where, lista_join, lista_order, lista_group)
            End If
            fechar_aguardando()
            ' Loading fails only when both tables are empty; with no block rows yet, the stores
            ' still load with every ok false.
            If tb_Vazia(tbBloqueio) And tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojamarcarBindingSource.DataSource = tbLoja
            Dim i As Integer
            Dim j As Integer
            ' Every block row is matched against every store. For example, a block row with
            ' cod_destino 7 ticks the store whose codigo is 7.
            For i = 0 To tbBloqueio.Rows.Count - 1
                Dim ro = tbBloqueio.Rows(i)
                For j = 0 To tbLoja.Rows.Count - 1
                    If ro("cod_destino") = tbLoja.Rows(j)("codigo") Then
                        tbLoja.Rows(j)("ok") = True
                    End If
                Next
            Next
            ' Accepting the changes makes the ticks from loading part of the baseline rather than
            ' pending edits.
            tbLoja.AcceptChanges()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If confirma("Salvar", "Pode salvar configurações de bloqueio ?") = False Then
            Return
        End If
        Dim i As Integer
        Dim validacao As Boolean = True
        Dim rv3 As New DataTable
        Dim rv1 As New DataTable("lojasbloqueio")
        rv1.Columns.Add("cod_destino", GetType(Integer))
        ' One row is added per ticked store; if nothing is ticked, an empty table is sent.
        For i = 0 To tbLoja.Rows.Count - 1
            Dim ro = tbLoja.Rows(i)
            If ro("ok") = True Then
                rv1.Rows.Add()
                rv1.Rows(rv1.Rows.Count - 1)("cod_destino") = ro("codigo")
            End If
        Next
        rv1.AcceptChanges()
        If wc_tipoacesso = "D" Then 'local
            Try
                exibir_aguardando()
                ' The result table carries the vf and mensagem fields read below.
                rv3 = WebServiceLocal.frmTransferencia_Bloqueio_Loja(wn_wregcliente, wn_codigoloja, rv1)
            Catch kl As Exception
                validacao = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim conectar As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                conectar = criar_obj_web(0)
                rv3 = conectar.frmTransferencia_Bloqueio_Loja(wn_wregcliente, wn_codigoloja, rv1)
            Catch kl As Exception
                validacao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception during the call is reported as a connection failure, without its own
        ' message.
        If validacao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If
        ' Only the first result row is checked. When vf is false, its mensagem is shown and the
        ' form stays open so the user can try again.
        If rv3.Rows(0)("vf") = False Then
            erro_comum(rv3.Rows(0)("mensagem"))
            Return
        End If
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form without saving any ticks.
        Me.Dispose()
    End Sub
End Class
