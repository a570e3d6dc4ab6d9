''' <summary>
''' Lets the user switch the seller selected in frmVendedores' grid between active and inactive. On
''' load it fetches the active stores from the server and, only if that succeeds, shows the seller's
''' description and current flag; otherwise the form disposes itself. Confirming with an unchanged
''' flag just closes the form. A changed flag goes to gravar_u, which sends the seller code, the new
''' flag and all store codes to the server and, on success, writes the flag back into
''' frmVendedores.tbvendedor. wl_ativo and wn_codigo carry the loaded row's values from load to
''' save, and tbloja must be filled by carregar_dataset before gravar_u builds its store list.
''' </summary>
Public Class frmVendedoresStatus

    ''' <summary>
    ''' Keeps the flag as loaded so cmdConfirma can tell whether the user changed it.
    ''' </summary>
    Dim wl_ativo As Boolean
    Dim wn_codigo As Integer
    Dim tbloja As New DataTable

    Private Sub frmVendedoresStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If the store list cannot be loaded, the seller row is never read and the form disposes
        ' itself.
        If (carregar_dataset()) Then
            With frmVendedores.tbvendedor.Rows(wn_linhadev(frmVendedores.GridView1))

                LabelControl1.Text = .Item("descricao")
                RadioGroup1.EditValue = .Item("ativo")

                wl_ativo = .Item("ativo")
                wn_codigo = .Item("codigo")

            End With

        Else

            Me.Dispose()
        End If



    End Sub

    Public Function carregar_dataset() As Boolean

        tbloja.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" uses the local web service object, and any other type uses a SOAP
            ' client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then

                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)

            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbloja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If

            fechar_aguardando()

            ' An empty store table counts as a failure, just like an exception.
            If tb_Vazia(tbloja) Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False
            Else

                LojaBindingSource.DataSource = tbloja

                Return True

            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

            Return False

        End Try


    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click


        ' When the chosen value equals the loaded one there is nothing to save, so the form closes
        ' without calling the server.
        If RadioGroup1.EditValue = wl_ativo Then

            Me.Dispose()
        Else

            If (gravar_u()) Then Me.Dispose()

        End If
    End Sub

    Public Function gravar_u() As Boolean

        If confirma("Salvar", "Pode alterar STATUS do vendedor ?") = False Then Return False

        ' Holds only the codigo of each row in tbloja, in the same order, and AcceptChanges marks
        ' the rows unchanged before they are sent.
        Dim lojas As New DataTable("lojas")
        lojas.Columns.Add("codigo", GetType(Integer))

        For i = 0 To tbloja.Rows.Count - 1

            lojas.Rows.Add()

            lojas.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")

        Next

        lojas.AcceptChanges()

        ' Turns False only when the call itself throws, and that error is reported once after both
        ' branches.
        Dim wl_vf As Boolean = True

        Dim Tb As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                Tb = WebServiceLocal.frmVendedoresStatus_U(wn_wregcliente, wn_codigo, RadioGroup1.EditValue, lojas)

            Catch ex As Exception

                wl_vf = False

            Finally
                fechar_aguardando()
            End Try


        Else
            Try

                exibir_aguardando()

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                Tb = ws.frmVendedoresStatus_U(wn_wregcliente, wn_codigo, RadioGroup1.EditValue, lojas)

            Catch ex As Exception

                wl_vf = False

            Finally
                fechar_aguardando()
            End Try


        End If

        If wl_vf = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")

            Return False

        End If


        ' The server returns a row whose vf flag says whether the update was accepted and whose
        ' mensagem explains a refusal.
        If Tb.Rows(0).Item("vf") = False Then

            erro_comum(Tb.Rows(0).Item("mensagem"))

            Return False

        Else

            ' On success the same grid row gets the new flag, and AcceptChanges keeps it from
            ' showing as a pending edit.
            wl_confirma = True

            With frmVendedores.tbvendedor.Rows(wn_linhadev(frmVendedores.GridView1))

                .Item("ativo") = RadioGroup1.EditValue

                frmVendedores.tbvendedor.AcceptChanges()

            End With

            Return True
        End If

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
