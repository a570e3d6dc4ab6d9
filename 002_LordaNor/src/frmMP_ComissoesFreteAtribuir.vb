' Loads commission rules, channels, channel accounts and full accounts from the server, binds them
' to the grids and the rule list, and on confirm sends the three edited account tables back so the
' server can assign rules. Each call goes either to the in-process WebServiceLocal or to a SOAP
' client, chosen by wc_tipoacesso. A failed load closes the form. A "Sem Regra" row with code 0 is
' added to the rules, and before saving every empty cod_regra is set to 0, so unassigned rows
' match that entry.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports LordaNor.dsGeral
Imports LordaNor.webLordaNorRetaguarda

Public Class frmMP_ComissoesFreteAtribuir
    ''' <summary>
    ''' These instances are replaced by the tables the service returns, so the Rows.Clear calls only
    ''' empty the previous tables.
    ''' </summary>
    Dim tbRegra As New DataTable
    Dim tbCanal As New DataTable("canal")
    Dim tbContaCanal As New DataTable("contacanal")
    Dim tbContaFull As New DataTable("contafull")


    Private Sub frmMP_ComissoesFreteAtribuir_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Disposing during Load closes the form before it is shown when any table fails to load.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub

    End Sub


    Public Function carrega_dataset() As Boolean
        tbRegra.Rows.Clear()
        tbCanal.Rows.Clear()
        tbContaCanal.Rows.Clear()
        tbContaFull.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" reads through the local service object; any other value goes through the SOAP
            ' client.
            If wc_tipoacesso = "D" Then
                'Faz a leitura de tabelas diretamente do banco de dados
                tbRegra = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_regracomissao", "nomeregra")
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao,cod_regra", "descricao", "")
                tbContaCanal = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_contacanal", "descricao")
                tbContaFull = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "descricao")
            Else


                Dim web As New ServiceNVRetaguardaSoapClient
                ' The new client is discarded and replaced by the one criar_obj_web builds.
                web = criar_obj_web(0)

                tbRegra = web.carrega_cadastro_padrao(wn_wregcliente, "mp_regracomissao", "nomeregra")
                tbCanal = web.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao,cod_regra", "descricao", "")
                tbContaCanal = web.carrega_cadastro_padrao(wn_wregcliente, "mp_contacanal", "descricao")
                tbContaFull = web.carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "descricao")

            End If

            fechar_aguardando()

            ' The load fails if any one of the four tables is empty; Or evaluates every check.
            If tb_Vazia(tbRegra) Or tb_Vazia(tbCanal) Or tb_Vazia(tbContaCanal) Or tb_Vazia(tbContaFull) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The placeholder rule is added after the emptiness check, so it cannot hide an empty
            ' rule table; its code 0 is the value preencher_tabelas_zero writes.
            tbRegra.Rows.Add()
            With tbRegra.Rows(tbRegra.Rows.Count - 1)
                .Item("codigo") = 0 'SEM REGRA
                .Item("nomeregra") = "Sem Regra"
            End With

            MpcanalBindingSource.DataSource = tbCanal
            MpcontacanalBindingSource.DataSource = tbContaCanal
            MpcontafullBindingSource.DataSource = tbContaFull
            MpregracomissaoBindingSource.DataSource = tbRegra

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim ret_Ok As Boolean = True
        Dim tb_ret As New DataTable

        ' Posting the active editors and ending the binding edits commits the cell still being
        ' edited into the tables; without this, that last change would not be sent.
        GridView1.PostEditor()
        GridView2.PostEditor()
        GridView3.PostEditor()

        MpcanalBindingSource.EndEdit()
        MpcontacanalBindingSource.EndEdit()
        MpcontafullBindingSource.EndEdit()

        If confirma("Salvar", "Deseja salvar alterações ?") = False Then Exit Sub

        exibir_aguardando()

        ' Runs only after the user confirms, so cancelling leaves the tables as edited.
        preencher_tabelas_zero(tbCanal)
        preencher_tabelas_zero(tbContaCanal)
        preencher_tabelas_zero(tbContaFull)

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_ret = WebServiceLocal.frmMP_AtribuirRegras(wn_wregcliente, tbCanal, tbContaCanal, tbContaFull)

            Catch ex As Exception
                ' The exception detail is dropped; the generic message below is shown instead.
                ret_Ok = False


            End Try

        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(5)
                tb_ret = web.frmMP_AtribuirRegras(wn_wregcliente, tbCanal, tbContaCanal, tbContaFull)

            Catch ex As Exception
                ret_Ok = False
            End Try

        End If

        fechar_aguardando()

        If ret_Ok = False Then
            MENSAGEM("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service reply's first row carries a success flag in vf and an error text in
        ' mensagem; on success the form closes.
        If tb_ret.Rows(0).Item("vf") = False Then
            erro_comum(tb_ret.Rows(0).Item("mensagem"))
        Else

            Me.Dispose()

        End If

    End Sub


    Public Function preencher_tabelas_zero(ByVal tb As DataTable) As Boolean
        For l As Integer = 0 To tb.Rows.Count - 1
            With tb.Rows(l)

                ' Both Nothing and DBNull count as no rule, so either becomes 0.
                If IsNothing(.Item("cod_regra")) Then .Item("cod_regra") = 0
                If IsDBNull(.Item("cod_regra")) Then .Item("cod_regra") = 0

            End With
        Next
        ' AcceptChanges marks every row Unchanged after the fill; the function always returns
        ' True.
        tb.AcceptChanges()
        Return True

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()

    End Sub

End Class
