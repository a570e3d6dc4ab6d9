' Loads the inventory form's lookup tables (colour, size, group, brand, category and parameters)
' and binds them to the form's binding sources. Loading calls either the local
' carrega_cadastro_padrao routines or a web service client, chosen by wc_tipoacesso. If loading
' fails, the form disposes itself before the rest of setup runs. deletar_lote removes every
' reading row that belongs to a given lot.
Imports LordaNor.RotinasDados

Partial Public Class frmInventario
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        stInventario.carregou_online = False

        ' Exiting here matters: the setup below reads tbParametros.Rows(0), which is only reached
        ' after carrega_dataset has rejected an empty tbParametros.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


        Me.Text = "Inventário loja: " & stLoja.fantasia

        stLoja.inventario_inicial = 0

        ' Takes the previous-system value from the first parameters row only; any further rows are
        ' ignored.
        lblSistemaAnterior.Text = retorna_nome_sistema(tbParametros.Rows(0)("sistema_anterior"))

        DsInventario.movimento.Rows.Clear()
        chkIgnorarVenda.Checked = False
        chkIgnorarTransferencia.Checked = False
        chkIgnorarRecebimento.Checked = False
        dtMovimento.DateTime = Today


        ' The movement panel is shown only to the VELMEREX user.
        If stUsuario.descricao = "VELMEREX" Then
            navMovimento.Visible = True
        Else
            navMovimento.Visible = False
        End If

    End Sub

    Function carrega_dataset() As Boolean
        ' Readings, grouped totals and models are cleared as well, so each load starts the
        ' inventory from an empty state.
        tbcor.Rows.Clear()
        tbtamanho.Rows.Clear()
        tbgrupo.Rows.Clear()
        tbmarca.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbParametros.Rows.Clear()

        DsInventario.leitura.Rows.Clear()
        DsInventario.agrupado.Rows.Clear()
        DsInventario.modelos_inventario_unb.Rows.Clear()

        Try

            exibir_aguardando()

            ' Both branches request the same tables with the same arguments; only the source of
            ' the data differs.
            If wc_tipoacesso = "D" Then
                tbcor = carrega_cadastro_padrao(wn_wregcliente, "cor", "descricao")
                tbtamanho = carrega_cadastro_padrao(wn_wregcliente, "tamanho", "ordem")
                tbgrupo = carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbmarca = carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbCategoria = carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
                tbParametros = carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sistema_anterior", "codigo", "")
            Else
                Dim wcl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcl = criar_obj_web(0)

                tbcor = wcl.carrega_cadastro_padrao(wn_wregcliente, "cor", "descricao")
                tbtamanho = wcl.carrega_cadastro_padrao(wn_wregcliente, "tamanho", "ordem")
                tbgrupo = wcl.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbmarca = wcl.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbCategoria = wcl.carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
                tbParametros = wcl.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sistema_anterior", "codigo", "")
            End If

            ' The waiting indicator is closed before the checks so that the error message is not
            ' hidden behind it; the Catch block closes it too.
            fechar_aguardando()


            ' Any single empty table aborts the load, even if the others arrived.
            If tb_Vazia(tbcor) Or tb_Vazia(tbtamanho) Or tb_Vazia(tbgrupo) Or tb_Vazia(tbmarca) Or tb_Vazia(tbCategoria) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.CorBindingSource.DataSource = tbcor
            Me.TamanhoBindingSource.DataSource = tbtamanho
            Me.GrupoBindingSource.DataSource = tbgrupo
            Me.MarcaBindingSource.DataSource = tbmarca
            Me.CategoriaBindingSource.DataSource = tbCategoria

            ' After every successful load, the effectivation button starts disabled.
            cmdEfetivarINventario.Enabled = False

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Function deletar_lote(wc_lote As String) As Boolean
        Dim cont As Integer
        ' Walking from the last row down keeps the remaining indexes valid while rows are deleted.
        For cont = (DsInventario.leitura.Rows.Count - 1) To 0 Step -1
            With DsInventario.leitura.Rows(cont)
                If .Item("lote") = wc_lote Then
                    .Delete()
                End If
            End With
        Next
        ' Commits the deletions so that rows marked Deleted leave the table and are no longer
        ' pending changes.
        DsInventario.leitura.AcceptChanges()
        Return True
    End Function


End Class
