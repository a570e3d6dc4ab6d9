''' <summary>
''' Lets the user choose sizes from a server-loaded list and hands the chosen ones to tbTamanhoAux.
''' On load, carrega_datasets fills tbTamanho and binds it to TamanhoBindingSource; if it fails, the
''' form disposes itself. The Add button and a double-click on the grid both go through
''' incluir_na_selecao, which appends rows to DsProduto.tamanhoaux. The remove button deletes a row
''' from tamanhoaux. Confirming copies tamanhoaux into tbTamanhoAux and closes the form, while
''' cancelling closes it without copying.
''' </summary>
Public Class frmTamanhoEscolher

    Private Sub frmTamanhoEscolher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Dim tbTamanho As New DataTable

    ''' <summary>
    ''' Returns False after showing an error when the fetched table is empty or any exception
    ''' occurs. The waiting indicator is closed on both paths, and the previous selection in
    ''' tamanhoaux is cleared on every call.
    ''' </summary>
    Function carrega_datasets() As Boolean

        'limpa_tabelas

        tbTamanho.Rows.Clear()


        DsProduto.tamanhoaux.Rows.Clear()

        Try

            exibir_aguardando()
            ' When wc_tipoacesso is "D", the data comes from WebServiceLocal; otherwise it comes
            ' from the SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbTamanho = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "tamanho", "ordem")

            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                servico = criar_obj_web(0)
                tbTamanho = servico.carrega_cadastro_padrao(wn_wregcliente, "tamanho", "ordem")

            End If

            fechar_aguardando()
            If tb_Vazia(tbTamanho) = True Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            TamanhoBindingSource.DataSource = tbTamanho


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try


    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        ' With one selected row, the index from wn_linhadev is used. Otherwise each selected grid
        ' row is mapped through GetDataSourceRowIndex to its tbTamanho position, so sorting or
        ' filtering the grid still addresses the right row.
        If GridView1.SelectedRowsCount = 1 Then
            incluir_na_selecao(wn_linhadev(GridView1))
            Exit Sub
        End If


        Dim wn_linha As Integer
        For wn_linha = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_linha) = True Then
                With tbTamanho.Rows(GridView1.GetDataSourceRowIndex(wn_linha))

                    incluir_na_selecao(GridView1.GetDataSourceRowIndex(wn_linha))

                End With
            End If
        Next

    End Sub

    ''' <summary>
    ''' The linear scan on codigo keeps tamanhoaux free of duplicates; for example, adding the same
    ''' code twice leaves a single row. It always returns True.
    ''' </summary>
    Function incluir_na_selecao(wn_linha As Integer) As Boolean
        Dim wn_cont As Integer
        Dim wl_Incluir As Boolean = True

        For wn_cont = 0 To DsProduto.tamanhoaux.Rows.Count - 1
            With DsProduto.tamanhoaux.Rows(wn_cont)
                If .Item("codigo") = tbTamanho.Rows(wn_linha)("codigo") Then
                    wl_Incluir = False
                    Exit For

                End If
            End With

        Next
        If wl_Incluir = True Then
            With tbTamanho.Rows(wn_linha)


                DsProduto.tamanhoaux.Rows.Add()
                DsProduto.tamanhoaux.Rows(DsProduto.tamanhoaux.Rows.Count - 1).Item("codigo") = .Item("codigo")
                DsProduto.tamanhoaux.Rows(DsProduto.tamanhoaux.Rows.Count - 1).Item("descricao") = .Item("descricao")
                DsProduto.tamanhoaux.Rows(DsProduto.tamanhoaux.Rows.Count - 1).Item("ordem") = .Item("ordem")
                DsProduto.tamanhoaux.AcceptChanges()
            End With
        End If

        Return True

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        If linha_valida(Me.GridView2) = False Then
            Exit Sub
        End If

        ' AcceptChanges after Delete removes the row from the table instead of leaving it in the
        ' Deleted state.
        DsProduto.tamanhoaux.Rows(wn_linhadev(Me.GridView2)).Delete()
        DsProduto.tamanhoaux.AcceptChanges()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' An empty selection only warns the user and leaves the form open.
        If DsProduto.tamanhoaux.Rows.Count = 0 Then
            mensagem("Atenção!", "Não foi selecionado nenhum tamanho.")
            Exit Sub
        End If
        Dim wn_cont As Integer

        ' Clearing first means tbTamanhoAux ends up holding exactly the current selection, with
        ' each row at the same index as in tamanhoaux.
        tbTamanhoAux.Rows.Clear()
        For wn_cont = 0 To DsProduto.tamanhoaux.Rows.Count - 1
            With DsProduto.tamanhoaux.Rows(wn_cont)
                tbTamanhoAux.Rows.Add()
                tbTamanhoAux.Rows(wn_cont)("codigo") = .Item("codigo")
                tbTamanhoAux.Rows(wn_cont)("descricao") = .Item("descricao")
                tbTamanhoAux.Rows(wn_cont)("ordem") = .Item("ordem")
            End With
        Next

        Me.Dispose()

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        incluir_na_selecao(wn_linhadev(GridView1))
    End Sub
End Class
