' Lets the user pick a date range, load a results table from a web service into GridView1, open
' the stock or photo form for the model in the selected row, and print the grid. Each query
' replaces tbgiro_recebido_vendido and rebinds GirorecebidovendidoBindingSource to it. The row
' handlers read that same table by grid row index. dtConsultaInicio and dtConsultaFinal hold the
' range of the last query, which the print title uses.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class frmCR_GiroRecebidoVendido
    ''' <summary>
    ''' Replaced by each query, so the binding source must be rebound after every assignment or the
    ''' grid and the row handlers would read different tables.
    ''' </summary>
    Private tbgiro_recebido_vendido As New DataTable
    ''' <summary>
    ''' Set on load to the editor defaults, so a print before any query still has a title.
    ''' </summary>
    Private dtConsultaInicio As Date
    Private dtConsultaFinal As Date

    Private Sub frmCR_GiroRecebidoVendido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, [Name])
        ' A value of 1 selects the per-row query; any other value selects the _agrupado_cor
        ' variant.
        RadioGroup2.EditValue = 1
        tbgiro_recebido_vendido.Rows.Clear()
        GirorecebidovendidoBindingSource.DataSource = tbgiro_recebido_vendido
    
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        dtConsultaInicio = dtInicio.DateTime
        dtConsultaFinal = dtFinal.DateTime
    End Sub
  
    ''' <summary>
    ''' The dialog works through the shared stPegaData. Confirma is reset to False first, so closing
    ''' the dialog without confirming leaves the editors unchanged.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        With frmPegaDataCompleta
            ' Disposing the default instance first makes ShowDialog open a fresh form each time.
            .Dispose()
            .ShowDialog()
        End With
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Times are stripped so the service gets date-only bounds.
        Dim lndtinicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim lndtfinal As Date = data_sem_hora(dtFinal.DateTime)

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal; every other value uses the remote client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                If RadioGroup2.EditValue = 1 Then
                    tbgiro_recebido_vendido = WebServiceLocal.dsCR_giro_recebido_vendido(wn_wregcliente, lndtinicio, lndtfinal)
                Else
                    tbgiro_recebido_vendido = WebServiceLocal.dsCR_giro_recebido_vendido_agrupado_cor(wn_wregcliente, lndtinicio, lndtfinal)
                End If
            Else
                Dim WR_NV_Retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WR_NV_Retaguarda = criar_obj_web(0)
                If RadioGroup2.EditValue = 1 Then
                    tbgiro_recebido_vendido = WR_NV_Retaguarda.dsCR_giro_recebido_vendido(wn_wregcliente, lndtinicio, lndtfinal)
                Else
                    tbgiro_recebido_vendido = WR_NV_Retaguarda.dsCR_giro_recebido_vendido_agrupado_cor(wn_wregcliente, lndtinicio, lndtfinal)
                End If
            End If
            fechar_aguardando()
            ' Recorded before the empty check, so an empty result still changes the print title
            ' dates. An exception skips this, so the title keeps the previous range.
            dtConsultaInicio = lndtinicio
            dtConsultaFinal = lndtfinal

            ' The empty table is still bound so the grid drops the previous rows before the error
            ' is shown.
            If tb_Vazia(tbgiro_recebido_vendido) Then
                GirorecebidovendidoBindingSource.DataSource = tbgiro_recebido_vendido
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            GirorecebidovendidoBindingSource.DataSource = tbgiro_recebido_vendido
        Catch ex As Exception
            ' The wait indicator must be closed here too, or it would stay open after a failed
            ' call.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navEstoque_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wn_linhadev turns the focused grid row into an index into the bound table. The row's
        ' model fields are copied into the shared stModelo before the modal form opens.
        With tbgiro_recebido_vendido.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("modelo_codigo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With

        With frmEstoque
            .Dispose()
            .ShowDialog()
        End With
    End Sub

    Private Sub navFoto_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFoto.LinkClicked

        ' Checks run in order: folder names, then photo folder configured, then a valid row. The
        ' first failure exits.
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tbgiro_recebido_vendido.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("modelo_codigo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With

        ' So_exibir is set before the photo form is shown.
        stDigital.so_exibir = True

        With frmDigitalFotos
            .Dispose()
            .ShowDialog()
        End With
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The title uses the dates of the last query, which may differ from the dates in the
        ' editors now.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, _
                                    "Giro do Período " & format_data(dtConsultaInicio) & " até " & format_data(dtConsultaFinal), True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saved under the form's Name, the same key carregar_layout_grid uses on load.
        salvar_layout_grid(GridView1, [Name], True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid([Name], True)
    End Sub

End Class
