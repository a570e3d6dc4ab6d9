''' <summary>
''' Adds or edits an account subgroup record. On load, the lookups are bound to tables held by
''' frmCP_SubgrupoConta and filled either with defaults (wc_operacao "I") or with the row focused in
''' that form's grid. On confirm, the description and group are checked and the values are sent to
''' frmCP_SubgrupoManutencao_UI, either directly (wc_tipoacesso "D") or through a SOAP client. On
''' success in "A" mode, the grid row is updated in place, and wl_confirma is set before the form is
''' disposed.
''' </summary>
Public Class frmCP_SubgrupoManutencao
    ''' <summary>
    ''' Group code loaded at open, or 0 on insert; confirm compares it with the current lookup value
    ''' to detect a group change.
    ''' </summary>
    Dim wn_grupoincio As Integer
    Private Sub frmCP_SubgrupoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Uses tables already loaded in frmCP_SubgrupoConta, so that form must have filled them
        ' before this one opens.
        CpgrupoBindingSource.DataSource = frmCP_SubgrupoConta.tbGrupo
        CpsubgrupoDREBindingSource.DataSource = frmCP_SubgrupoConta.tbSubGrupoDRE

        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            ' Insert starts with the code of the first row of tbGrupo.
            LookUpEdit1.EditValue = frmCP_SubgrupoConta.tbGrupo.Rows(0).Item("codigo")
            LookUpEdit2.EditValue = 1
            wn_grupoincio = 0
            SpinEdit1.Value = 0
        Else

            ' The row to edit is the one wn_linhadev returns for the parent grid; confirm uses the
            ' same index to read its code and to write it back.
            With frmCP_SubgrupoConta.tbSubGrupo.Rows(wn_linhadev(frmCP_SubgrupoConta.GridView1))

                txtDescricao.Text = .Item("descricao")

                LookUpEdit1.EditValue = .Item("cod_grupo")
                LookUpEdit2.EditValue = .Item("cod_subgrupoDRE")
                wn_grupoincio = .Item("cod_grupo")
                SpinEdit1.Value = .Item("incidencia")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbresp As New DataTable
        Dim vl_trocou_grupo As Boolean
        Dim wn_subgrupo As Integer
        Dim wl_funcao As Boolean
        Dim wl_inclusao As Boolean

        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do subgrupo de conta.")
            txtDescricao.Focus()
            Exit Sub
        End If

        '--localiza grupo
        wl_funcao = find_dataset_boolean(frmCP_SubgrupoConta.tbGrupo, "codigo", "mercadoria", LookUpEdit1.EditValue)
        If wl_funcao Then
            mensagem("Atenção!", "Grupo " & LookUpEdit1.Text & " não pode ser utilizado.")
            LookUpEdit1.Focus()
            Exit Sub
        End If

        If wc_operacao = "I" Then
            wn_subgrupo = 0
        Else
            wn_subgrupo = frmCP_SubgrupoConta.tbSubGrupo.Rows(wn_linhadev(frmCP_SubgrupoConta.GridView1)).Item("codigo")
        End If
        vl_trocou_grupo = False

        ' Only alteration can change group, e.g. loaded with 3, now 5 gives True.
        If wc_operacao = "A" Then
            If LookUpEdit1.EditValue = wn_grupoincio Then
            Else
                vl_trocou_grupo = True
            End If
        End If

        ' Any exception from either call clears this flag and is reported as a connection failure.
        wl_inclusao = True

        If wc_tipoacesso = "D" Then 'direto banco
            Try
                exibir_aguardando()
                tbresp = WebServiceLocal.frmCP_SubgrupoManutencao_UI(wn_wregcliente, wn_subgrupo, txtDescricao.Text, LookUpEdit1.EditValue, vl_trocou_grupo, SpinEdit1.Value, LookUpEdit2.EditValue)
            Catch ex As Exception
                wl_inclusao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim obj = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built above is replaced by the one criar_obj_web(0) returns.
                obj = criar_obj_web(0)
                tbresp = obj.frmCP_SubgrupoManutencao_UI(wn_wregcliente, wn_subgrupo, txtDescricao.Text, LookUpEdit1.EditValue, vl_trocou_grupo, SpinEdit1.Value, LookUpEdit2.EditValue)
            Catch ex As Exception
                wl_inclusao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_inclusao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first result row carries "vf" for success and "mensagem" for the server's reason
        ' when it fails.
        If tbresp.Rows(0).Item("vf") = False Then
            erro_comum(tbresp.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Only alteration updates the local row; AcceptChanges leaves it with no pending change.
        If wc_operacao = "A" Then
            With frmCP_SubgrupoConta.tbSubGrupo.Rows(wn_linhadev(frmCP_SubgrupoConta.GridView1))
                .Item("descricao") = txtDescricao.Text
                .Item("cod_grupo") = LookUpEdit1.EditValue
                .Item("cod_subgrupoDRE") = LookUpEdit2.EditValue
                .Item("incidencia") = SpinEdit1.Value
                .AcceptChanges()
            End With
        End If
        ' Tells the calling form the operation succeeded.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closing here leaves wl_confirma untouched.
        Me.Dispose()
    End Sub

End Class
