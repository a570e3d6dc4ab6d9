''' <summary>
''' Inserts or edits an account group, made up of a description and an optional link to a DRE
''' subgroup, working on tables and the grid of frmCP_GrupoConta. The caller sets
''' VariaveisPublicas.wc_operacao before opening the form: "I" starts a blank insert, and any other
''' value loads the row selected in the parent grid. Confirming validates the description and sends
''' the code, description and DRE subgroup to the service, either the local one or the SOAP client.
''' The returned row is checked, and after an edit the parent row is updated in place. The form then
''' sets wl_confirma and disposes itself.
''' </summary>
Public Class frmCP_GrupoManutencao

    Private Sub frmCP_GrupoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The lookup is bound to the parent's tbGrupoDRE, which must already hold at least one
        ' row, because Rows(0) is read below.
        CpsubgrupoDREBindingSource.DataSource = frmCP_GrupoConta.tbGrupoDRE

        If VariaveisPublicas.wc_operacao = "I" Then
            txtDescricao.Text = ""
            ' optDRE 1 means the group is linked to a DRE subgroup and 2 means it is not; the
            ' lookup is enabled only for 1.
            optDRE.EditValue = 1
            LookUpEdit2.Enabled = True
            LookUpEdit2.EditValue = frmCP_GrupoConta.tbGrupoDRE.Rows(0).Item("codigo")
        Else

            ' cmdConfirma_Click reuses the same selected-row index, so the parent grid's selection
            ' must stay put while this form is open.
            With frmCP_GrupoConta.tbGrupo.Rows(Rotinas.wn_linhadev(frmCP_GrupoConta.GridView1))
                txtDescricao.Text = .Item("descricao")
                If IsDBNull(.Item("cod_grupoDRE")) Then
                    optDRE.EditValue = 2
                    LookUpEdit2.Enabled = False
                    ' A null cod_grupoDRE means no link, but the lookup still gets the first code
                    ' so it has a value if the user switches the option on.
                    LookUpEdit2.EditValue = frmCP_GrupoConta.tbGrupoDRE.Rows(0).Item("codigo")
                Else
                    optDRE.EditValue = 1
                    LookUpEdit2.Enabled = True
                    LookUpEdit2.EditValue = .Item("cod_grupoDRE")
                End If
            End With

        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click


        Dim wn_cod As Integer
        Dim wn_subgrupoDRE As Integer = 0

        Dim executou As Boolean

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe a descrição do grupo de conta.")
            txtDescricao.Focus()
            Exit Sub
        Else
            If VariaveisPublicas.wc_operacao = "I" Then
                ' The service receives 0 for an insert and the selected row's codigo for an edit.
                wn_cod = 0
            Else
                wn_cod = frmCP_GrupoConta.tbGrupo.Rows(Rotinas.wn_linhadev(frmCP_GrupoConta.GridView1)).Item("codigo")
            End If

            ' With option 2, wn_subgrupoDRE stays 0, and 0 is what is sent.
            If optDRE.EditValue = 1 Then
                wn_subgrupoDRE = LookUpEdit2.EditValue
            End If

            executou = True

            Dim tbretorno As DataTable = New DataTable

            ' "D" routes the call through WebServiceLocal, and any other value uses the client
            ' from Rotinas.criar_obj_web(0); both send the same four arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then

                Try

                    Rotinas.exibir_aguardando()

                    tbretorno = WebServiceLocal.frmCP_GrupoManutencao_UI(VariaveisPublicas.wn_wregcliente, wn_cod, txtDescricao.Text, wn_subgrupoDRE)

                Catch ex As Exception

                    ' Any exception only clears executou, and Finally closes the waiting screen in
                    ' every case.
                    executou = False

                Finally

                    Rotinas.fechar_aguardando()

                End Try

            Else

                Try

                    Rotinas.exibir_aguardando()

                    Dim servico As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    servico = Rotinas.criar_obj_web(0)

                    tbretorno = servico.frmCP_GrupoManutencao_UI(VariaveisPublicas.wn_wregcliente, wn_cod, txtDescricao.Text, wn_subgrupoDRE)


                Catch ex As Exception

                    executou = False

                Finally

                    Rotinas.fechar_aguardando()

                End Try

            End If

            If executou = False Then

                Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub

            End If


            ' The first returned row carries a vf flag and a mensagem; when vf is false the
            ' message is shown and the form stays open.
            If tbretorno.Rows(0).Item("vf") = False Then
                Rotinas.erro_comum(tbretorno.Rows(0).Item("mensagem"))
                Exit Sub
            Else


                ' Only edits touch the parent table; AcceptChanges marks the row unchanged so it
                ' matches what was saved.
                If VariaveisPublicas.wc_operacao = "A" Then

                    With frmCP_GrupoConta.tbGrupo.Rows(Rotinas.wn_linhadev(frmCP_GrupoConta.GridView1))

                        .Item("descricao") = txtDescricao.Text
                        If optDRE.EditValue = 1 Then
                            .Item("cod_grupoDRE") = LookUpEdit2.EditValue
                        Else
                            .Item("cod_grupoDRE") = DBNull.Value
                        End If
                        .AcceptChanges()


                    End With
                End If

                ' wl_confirma tells the caller that a save succeeded.
                VariaveisPublicas.wl_confirma = True
                Me.Dispose()

                Exit Sub

            End If


        End If

    End Sub

    Private Sub optDRE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDRE.SelectedIndexChanged

        ' Keeps the lookup's enabled state in step with the option the user picks.
        If optDRE.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        Me.Dispose()

    End Sub
End Class
