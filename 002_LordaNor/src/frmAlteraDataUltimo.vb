''' <summary>
''' Lets the user set the last-receipt date (dtrecebeult) for each color row of the model held in
''' stModelo, saves the dates on the server, and copies them into the report form that opened it. On
''' load, carrega_datasets fills tbmodelo_cor and binds it to the grid, and the form closes if
''' nothing loads. Dates can be edited per row, or navDataUnica can set one date on all rows.
''' navAtualizar checks the dates with consiste_datas, sends them, and on success updates the
''' caller's grid table chosen by wc_nomeform before the form disposes itself.
''' </summary>
Public Class frmAlteraDataUltimo

    ''' <summary>
    ''' Shared by every handler: the modelo_cor rows of the current model, replaced by the server
    ''' result on each load.
    ''' </summary>
    Dim tbmodelo_cor As New DataTable

    Private Sub frmAlteraDataUltimo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca

        ' Disposing inside Load means the form never stays open without rows to edit.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Function carrega_datasets() As Boolean

        ' Rows are cleared before the reference is replaced, so if the call fails the field holds
        ' an empty table.
        tbmodelo_cor.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses the local service, and any other value uses a SOAP client built by
            ' criar_obj_web(0). Both paths pass the same arguments: the client register, the table
            ' "modelo_cor", the key column and the cod_modelo filter.
            If wc_tipoacesso = "D" Then
                tbmodelo_cor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)

            Else
                Dim wbd As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbd = criar_obj_web(0)
                tbmodelo_cor = wbd.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
            End If

            fechar_aguardando()

            ' An empty result counts as a failure, so Load disposes the form.
            If tb_Vazia(tbmodelo_cor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModelocorBindingSource.DataSource = tbmodelo_cor
            Return True

        Catch ex As Exception
            ' The wait indicator is closed on errors too, so it is not left showing.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navDataUnica_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDataUnica.LinkClicked

        ' confirma is reset before the dialog, so cancelling leaves it False and skips the loop.
        ' stPegaData carries the title and the chosen date between this form and frmPegaDataUnica.
        stPegaData.confirma = False
        stPegaData.titulo = "Último Recebimento"
        stPegaData.inicio = Today
        frmPegaDataUnica.ShowDialog()

        If Not stPegaData.confirma Then
            Exit Sub
        End If

        ' Every row gets the picked date, but only in memory; nothing is saved until navAtualizar
        ' runs.
        For n As Integer = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(n)
                .Item("dtrecebeult") = stPegaData.inicio
            End With
        Next

    End Sub

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        Dim vf As Boolean
        Dim tberro As DataTable
        Dim tbalterar As DataTable

        ' EndEdit pushes a cell still being edited into tbmodelo_cor, so the last typed date is
        ' seen by the check and the upload.
        ModelocorBindingSource.EndEdit()

        If Not consiste_datas() Then
            Exit Sub
        End If

        vf = True
        tberro = New DataTable

        ' The upload holds only codigo and dtrecebeult, one row per tbmodelo_cor row, in the same
        ' order.
        tbalterar = New DataTable("produtos")
        tbalterar.Columns.Add("codigo", GetType(Integer))
        tbalterar.Columns.Add("dtrecebeult", GetType(Date))

        For n As Integer = 0 To tbmodelo_cor.Rows.Count - 1
            tbalterar.Rows.Add()

            With tbalterar.Rows(tbalterar.Rows.Count - 1)

                .Item("codigo") = tbmodelo_cor.Rows(n).Item("codigo")
                .Item("dtrecebeult") = tbmodelo_cor.Rows(n).Item("dtrecebeult")
            End With

        Next

        tbalterar.AcceptChanges()

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tberro = WebServiceLocal.frmAlteraUltimoRecebimento_Confirma(wn_wregcliente, tbalterar)

            Catch ex As Exception
                ' Any exception only sets vf to False. The detail is dropped and the generic
                ' message below is shown.
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()

                Dim wbd As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbd = criar_obj_web(0)
                tberro = wbd.frmAlteraUltimoRecebimento_Confirma(wn_wregcliente, tbalterar)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row holds the result: vf False means the server rejected the change,
        ' its mensagem is shown and the form stays open.
        If tberro.Rows(0)("vf") = False Then
            erro_comum(tberro.Rows(0)("mensagem"))
            Exit Sub
        End If

        Try

            exibir_aguardando()

            Select Case wc_nomeform

                Case "frmCR_Estoque"

                    ' With grouped colors, one grid row stands for all colors of the model, so it
                    ' gets the latest date from maior_data. The row index comes from wn_linhadev
                    ' on the caller's GridView1.
                    If frmCR_Estoque.wl_coragrupada Then
                        Dim wdata As Date = maior_data()
                        frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1)).Item("dtrecebeult") = wdata
                        frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1)).Item("mesano") = retorna_mes_ano(wdata, True, True)
                        frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1)).AcceptChanges()
                    Else

                        ' Otherwise each color row is matched to the report row whose
                        ' codigo_modelocor equals its codigo. Exit For stops at the first match.
                        For n As Integer = 0 To tbmodelo_cor.Rows.Count - 1
                            For x As Integer = 0 To frmCR_Estoque.tbestoque_por_marca.Rows.Count - 1
                                With frmCR_Estoque.tbestoque_por_marca.Rows(x)

                                    If tbmodelo_cor.Rows(n).Item("codigo") = .Item("codigo_modelocor") Then
                                        .Item("dtrecebeult") = tbmodelo_cor.Rows(n).Item("dtrecebeult")
                                        .Item("mesano") = retorna_mes_ano(tbmodelo_cor.Rows(n).Item("dtrecebeult"), True, True)
                                        Exit For
                                    End If
                                End With
                            Next
                        Next
                        frmCR_Estoque.tbestoque_por_marca.AcceptChanges()
                    End If

                Case "frmCR_MelhoresModelos"

                    If frmCR_MelhoresModelos.wl_coragrupada Then
                        Dim wdata As Date = maior_data()
                        frmCR_MelhoresModelos.tbMelhores_modelos.Rows(wn_linhadev(frmCR_MelhoresModelos.GridView1)).Item("dtrecebeult") = wdata
                        frmCR_MelhoresModelos.tbMelhores_modelos.Rows(wn_linhadev(frmCR_MelhoresModelos.GridView1)).Item("mesano") = retorna_mes_ano(wdata, True, True)
                        frmCR_MelhoresModelos.tbMelhores_modelos.AcceptChanges()
                    Else

                        For n As Integer = 0 To tbmodelo_cor.Rows.Count - 1
                            For x As Integer = 0 To frmCR_MelhoresModelos.tbMelhores_modelos.Rows.Count - 1
                                With frmCR_MelhoresModelos.tbMelhores_modelos.Rows(x)
                                    ' This report has no modelocor code, so rows are matched on
                                    ' the model code together with cor_aux.
                                    If tbmodelo_cor.Rows(n).Item("cod_modelo") = .Item("codigo_modelo") And tbmodelo_cor.Rows(n).Item("cor_aux") = .Item("cor_aux") Then
                                        .Item("dtrecebeult") = tbmodelo_cor.Rows(n).Item("dtrecebeult")
                                        .Item("mesano") = retorna_mes_ano(tbmodelo_cor.Rows(n).Item("dtrecebeult"), True, True)
                                        Exit For
                                    End If
                                End With
                            Next
                        Next
                        frmCR_MelhoresModelos.tbMelhores_modelos.AcceptChanges()
                    End If

            End Select

            fechar_aguardando()
            ' The form closes only after the caller is updated. If updating the caller throws, the
            ' form stays open even though the server has already saved the dates.
            Me.Dispose()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns False at the first row with a null date, after showing a message. An empty table
    ''' passes.
    ''' </summary>
    Function consiste_datas() As Boolean

        For n As Integer = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(n)
                If IsDBNull(.Item("dtrecebeult")) Then
                    mensagem("Atenção!", "Datas devem ser informadas.")
                    Return False
                End If
            End With
        Next

        Return True

    End Function

    Function maior_data() As Date

        ' The result never falls below this floor, and with no rows the floor itself is returned.
        ' Null dates are excluded beforehand by consiste_datas.
        Dim wmaiordata As Date = CDate("01/01/1970")

        For n As Integer = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(n)
                If .Item("dtrecebeult") > wmaiordata Then
                    wmaiordata = .Item("dtrecebeult")
                End If
            End With
        Next

        Return wmaiordata

    End Function

    ''' <summary>
    ''' Closes without saving, so unsaved date edits are lost.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
