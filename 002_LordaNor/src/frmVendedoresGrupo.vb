' Lets the user assign or clear the group of the vendor row currently selected in frmVendedores.
' On load the group list is fetched, through WebServiceLocal when wc_tipoacesso is "D" and
' otherwise through the SOAP client, and bound to the lookup, which is then preset from the
' vendor's cod_grupovendedor. The value -1 in the lookup means no group. Confirming sends the
' vendor code and group to the same service. Only after the service reports success is the
' in-memory vendor row updated.
Imports DevExpress.XtraBars.Docking2010

Public Class frmVendedoresGrupo
    Dim tbGrupo As New DataTable
    Private Sub frmVendedoresGrupo_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carregar_dataset() Then

            ' The vendor row is located through wn_linhadev on frmVendedores' grid, and the
            ' confirm handler finds it the same way.
            Dim row As DataRow = frmVendedores.tbvendedor.Rows(wn_linhadev(frmVendedores.GridView1))

            If IsDBNull(row("cod_grupovendedor")) Then
                LookUpEdit1.EditValue = -1
            Else
                LookUpEdit1.EditValue = row("cod_grupovendedor")
            End If
            LabelControl1.Text = row("descricao")

            row = Nothing
        Else
            ' If the groups cannot be loaded, the form is disposed from its own Load handler
            ' instead of being shown empty.
            Me.Dispose()
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        ' Clears any rows left from an earlier load before the service result replaces the table.
        tbGrupo.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor_grupo", "descricao")
            Else
                Dim servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servidor = Rotinas.criar_obj_web(0)

                tbGrupo = servidor.carrega_cadastro_padrao(wn_wregcliente, "vendedor_grupo", "descricao")
            End If

            ' The waiting indicator is closed before any error message so it does not stay over
            ' the dialog.
            fechar_aguardando()
            If tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                VendedorgrupoBindingSource.DataSource = tbGrupo
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not confirma("Salvar", "Pode salvar Grupo para o vendedor ?") Then Exit Sub



        Dim wcodigo As Integer = frmVendedores.tbvendedor.Rows(wn_linhadev(frmVendedores.GridView1))("codigo")
        Dim wgrupo As Integer = 0

        ' The -1 "no group" value is sent to the server as 0.
        If Not (LookUpEdit1.EditValue = -1) Then
            wgrupo = LookUpEdit1.EditValue
        End If

        Dim vf As Boolean = True

        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then


            Try

                exibir_aguardando()

                tb = WebServiceLocal.frmVendedoresGrupoAtualiza(wn_wregcliente, wcodigo, wgrupo)


            Catch ex As Exception
                vf = False
            Finally

                fechar_aguardando()

            End Try
        Else

            Try

                exibir_aguardando()

                Dim servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servidor = Rotinas.criar_obj_web(0)

                tb = servidor.frmVendedoresGrupoAtualiza(wn_wregcliente, wcodigo, wgrupo)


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


        ' The service reports its outcome in row 0, with a vf flag and a mensagem text.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If


        Dim row As DataRow = frmVendedores.tbvendedor.Rows(wn_linhadev(frmVendedores.GridView1))

        ' Locally, "no group" is stored as DBNull rather than 0, so it matches what Load expects.
        row("cod_grupovendedor") = IIf(LookUpEdit1.EditValue = -1, DBNull.Value, LookUpEdit1.EditValue)

        ' AcceptChanges keeps the local edit from being marked as a pending change, since the
        ' server has already saved it.
        frmVendedores.tbvendedor.AcceptChanges()

        row = Nothing
        Me.Dispose()

    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        ' Resets the lookup to -1, which clears the group on the next confirm.
        LookUpEdit1.EditValue = -1
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub


End Class
