' Lists the active stores and opens commission setup screens for the chosen store. On load,
' carregar_dataset fetches the stores from one of two web services, binds them to the lookup and
' preselects a store. Each tile copies the selected store and a menu code into the shared
' stMenuComissoes structure, then opens a modal form. The last tile resets the menu code and
' closes this form.
Imports DevExpress.XtraEditors
Imports LordaNor.Rotinas
Imports LordaNor.webLordaNorRetaguarda

Public Class frmTipoConfiguraComissao
    ''' <summary>
    ''' Store rows bound to the lookup; each call of carregar_dataset replaces this table.
    ''' </summary>
    Dim tbLoja As New DataTable
    Private Sub frmTipoConfiguraComissao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Point(395, 505)
        ' If loading fails, the form disposes itself instead of opening with an empty lookup.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty store table was bound and a store preselected; every
    ''' failure path closes the wait indicator before showing its message.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' wc_tipoacesso "D" uses WebServiceLocal; any other value uses the SOAP client
            ' returned by criar_obj_web(0). Both take wn_wregcliente.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else

                Dim wsWs As New ServiceNVRetaguardaSoapClient

                wsWs = Rotinas.criar_obj_web(0)

                tbLoja = wsWs.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)

            End If


            Rotinas.fechar_aguardando()

            ' An empty result returns False, which makes the Load handler dispose the form.
            If Rotinas.tb_Vazia(tbLoja) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja

            ' A null or zero codloja falls back to the first row's codigo; any other value is
            ' reselected, so codloja 5 selects store 5 again.
            If IsDBNull(stMenuComissoes.codloja) Then
                LookUpEdit1.EditValue = tbLoja.Rows(0).Item("codigo")
            Else
                If stMenuComissoes.codloja = 0 Then
                    LookUpEdit1.EditValue = tbLoja.Rows(0).Item("codigo")
                Else
                    LookUpEdit1.EditValue = stMenuComissoes.codloja
                End If
            End If

            Return True
        Catch ex As Exception
            ' The indicator is closed here too, because an exception skips the earlier close.
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try



    End Function

    ''' <summary>
    ''' Each tile sets the stMenuComissoes fields before ShowDialog, which blocks until the modal
    ''' form closes. This tile leaves titulo and tabela at their earlier values.
    ''' </summary>
    Private Sub TileItem1_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem1.ItemClick
        stMenuComissoes.valor = 1
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        frmComissoesBasico.ShowDialog()

    End Sub

    ''' <summary>
    ''' Tiles with valor 2 to 7 share frmComissaoTabelaPremios and differ only by valor, titulo and
    ''' tabela.
    ''' </summary>
    Private Sub TileItem3_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem3.ItemClick
        stMenuComissoes.valor = 2
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        stMenuComissoes.titulo = "Tabela de Prêmios"
        stMenuComissoes.tabela = "loja_premio"
        frmComissaoTabelaPremios.ShowDialog()

    End Sub

    Private Sub TileItem2_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem2.ItemClick
        stMenuComissoes.valor = 3
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        stMenuComissoes.titulo = "Tabela de PA"
        stMenuComissoes.tabela = "loja_pa"
        frmComissaoTabelaPremios.ShowDialog()

    End Sub

    Private Sub TileItem5_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem5.ItemClick
        stMenuComissoes.valor = 4
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        stMenuComissoes.titulo = "Tabela de Ticket Médio"
        stMenuComissoes.tabela = "loja_tm"
        frmComissaoTabelaPremios.ShowDialog()


    End Sub

    Private Sub TileItem6_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem6.ItemClick
        stMenuComissoes.valor = 5
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        stMenuComissoes.titulo = "Tabela de Peças"
        stMenuComissoes.tabela = "loja_pecas"
        frmComissaoTabelaPremios.ShowDialog()


    End Sub

    Private Sub TileItem7_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem7.ItemClick
        stMenuComissoes.valor = 6
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        stMenuComissoes.titulo = "Tabela de Atendimentos"
        stMenuComissoes.tabela = "loja_atendimentos"
        frmComissaoTabelaPremios.ShowDialog()

    End Sub

    Private Sub TileItem4_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem4.ItemClick
        stMenuComissoes.valor = 7
        stMenuComissoes.codloja = LookUpEdit1.EditValue
        stMenuComissoes.nomeloja = LookUpEdit1.Text
        stMenuComissoes.titulo = "Prêmios para Ponta"
        stMenuComissoes.tabela = "loja_ponta"
        frmComissaoTabelaPremios.ShowDialog()
    End Sub

    ''' <summary>
    ''' valor 0 marks that the menu was left, and Dispose then closes this form.
    ''' </summary>
    Private Sub TileItem8_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileItem8.ItemClick
        stMenuComissoes.valor = 0
        Me.Dispose()
    End Sub

End Class
