''' <summary>
''' Generates a full-load XML file for one store. On load, carrega_dataset fills tbLoja with the
''' store list, from WebServiceLocal or from a SOAP client depending on wc_tipoacesso, and binds it
''' to the store lookup. A failed load disposes the form. SimpleButton1 asks for a folder, fetches
''' that store's tables, and writes them to cargatotal_ plus the store's siglaloja value. Only after
''' a successful write does it ask the same service to delete that store's tables.
''' </summary>
Public Class frmGerarArquivoLoja
    ''' <summary>
    ''' Replaced wholesale by the service result in carrega_dataset. Later it maps the selected
    ''' codigo to siglaloja when building the file name.
    ''' </summary>
    Dim tbLoja As New DataTable
    Private Sub frmGerarArquivoLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing inside Load keeps the form from staying open with an empty store list.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        tbLoja.Rows.Clear()
        Try

            exibir_aguardando()
            ' "D" uses WebServiceLocal. Any other value goes through the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim ws_servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servidor = criar_obj_web(0)
                tbLoja = ws_servidor.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty result is treated like a failure, so no stores means the form closes.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False
            End If

            LojaBindingSource.DataSource = tbLoja
            Return True
        Catch ex As Exception
            ' The wait indicator is closed on the error path too, so it does not stay on screen
            ' after an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Zero or less means no store was chosen, which relies on codigo being numeric.
        If LookUpEdit1.EditValue <= 0 Then
            mensagem("Atenção!", "Selecione a loja onde o arquivo será usado.")

            Return
        End If

        ' The dialog's return value is ignored. Clearing the path first lets the empty check below
        ' catch a cancel.
        FolderBrowserDialog1.SelectedPath = ""
        FolderBrowserDialog1.Description = "Selecione a pasta para gerar o arquivo."
        FolderBrowserDialog1.ShowDialog()
        If Trim(FolderBrowserDialog1.SelectedPath) = "" Then Exit Sub

        Dim wc_siglaloja As String = find_dataset(tbLoja, "codigo", "siglaloja", LookUpEdit1.EditValue)
        ' For example, folder C:\Cargas and siglaloja ABC give C:\Cargas\cargatotal_ABC.xml.
        Dim wc_totalfilename As String = Trim(FolderBrowserDialog1.SelectedPath) + "\cargatotal_" + wc_siglaloja + ".xml"
        ' Each flag starts True and is cleared only by its own failing step. They are checked
        ' after the wait indicator closes.
        Dim wl_loads = True
        Dim wl_deletetabelas = True
        Dim wl_gravarxml As Boolean = True
        If confirma("Gerar Arquivo", "Confirma geração do arquivo " + wc_totalfilename + " ?") Then

            exibir_aguardando()
            Dim dsTabelas As New DataSet
            ' Declared outside the branch so the later delete call reuses the same client.
            Dim ws_servidor As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = Nothing
            Try
                If wc_tipoacesso = "D" Then
                    dsTabelas = WebServiceLocal.carregar_tabelas_Servidor(wn_wregcliente, LookUpEdit1.EditValue, True)
                    If dsTabelas.Tables.Count = 0 Then
                        wl_loads = False
                    End If
                Else
                    ws_servidor = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws_servidor = criar_obj_web(0)
                    dsTabelas = ws_servidor.carregar_tabelas_Servidor(wn_wregcliente, LookUpEdit1.EditValue, True)
                    If dsTabelas.Tables.Count = 0 Then
                        wl_loads = False
                    End If
                End If
                ' The XML is written only when the fetch returned at least one table, and the
                ' store's queue is cleared only after the file was written, so an empty fetch
                ' or a failed write leaves the store's queue untouched.
                If wl_loads Then

                    Try
                        dsTabelas.WriteXml(wc_totalfilename)
                    Catch ex As Exception
                        ' The write failure is recorded instead of thrown, which skips the delete
                        ' step.
                        wl_gravarxml = False
                    End Try

                    If wl_gravarxml Then
                        If wc_tipoacesso = "D" Then
                            wl_deletetabelas = WebServiceLocal.deletar_tabelas_servidor(wn_wregcliente, LookUpEdit1.EditValue)
                        Else
                            wl_deletetabelas = ws_servidor.deletar_tabelas_servidor(wn_wregcliente, LookUpEdit1.EditValue)
                        End If
                    End If
                End If
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return
            End Try
            fechar_aguardando()
            ' Checks run in order: load, then delete, then write. A failed write never reaches the
            ' delete call, so wl_deletetabelas stays True and the write message is the one shown.
            If Not wl_loads Then
                erro_comum("Não foi possível carregar as tabelas para gerar o arquivo")
                Return
            End If
            If Not wl_deletetabelas Then
                erro_comum("Não foi possível atualizar a fila de comunicação da loja.")
                Return
            End If
            If Not wl_gravarxml Then
                erro_comum("Não foi possível gravar arquivo XML.")
                Return
            End If
            mensagem("Carga Total", "Arquivo gerado com sucesso. Envie o arquivo com para a loja " + LookUpEdit1.Text + ".")
            Me.Dispose()

        End If

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub

End Class
