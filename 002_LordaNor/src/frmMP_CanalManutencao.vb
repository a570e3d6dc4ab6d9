''' <summary>
''' Edits one mp_canal record that is chosen in frmMP_Canal's grid. Load fills the fields from that
''' tbCanal row. Confirm checks the description, then gravar sends an insert or update through
''' atualizar_tabelas_padrao, in-process when wc_tipoacesso is "D" and through the web service
''' otherwise. On success the grid row is updated locally and accepted, wl_confirma is set, and the
''' form disposes itself.
''' </summary>
Public Class frmMP_CanalManutencao

    Dim wn_codigo As Integer

    Private Sub frmMP_CanalManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VendedorBindingSource.DataSource = frmMP_Canal.tbVendedor
        If False Then
            wn_codigo = 0
            txtDescricao.Text = ""
            txtDescricaoMP.Text = ""
            cmbVendedor.EditValue = Nothing
        Else
            ' wn_codigo takes the codigo of the row at the index wn_linhadev gives for
            ' frmMP_Canal.GridView1, and gravar uses it to choose between insert and update.
            With frmMP_Canal.tbCanal.Rows(wn_linhadev(frmMP_Canal.GridView1))
                wn_codigo = .Item("codigo")
                txtDescricao.Text = .Item("descricao").ToString
                txtDescricaoMP.Text = .Item("descricaomp").ToString
                cmbVendedor.EditValue = .Item("cod_vendedor")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do canal.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' The form closes only when gravar returns True; on failure it stays open with the values
        ' the user entered.
        If gravar() Then Me.Dispose()
    End Sub

    Function gravar() As Boolean
        Dim mTabelasLocal As New DataTable("tabelas")
        Dim mCamposLocal As New DataTable("campos")
        tabelas_IUD_criar(mTabelasLocal, mCamposLocal)
        ' Zero means an insert with no key; any other value updates the row whose codigo matches.
        If wn_codigo = 0 Then
            tabelas_IUD_inserirtabela(mTabelasLocal, "insert", "mp_canal", "", 0)

        Else
            tabelas_IUD_inserirtabela(mTabelasLocal, "update", "mp_canal", "codigo", wn_codigo)
        End If
        tabelas_IUD_inserircampo(mCamposLocal, "mp_canal", "descricao", "String", 0, Today, Trim(txtDescricao.Text), 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "mp_canal", "descricaomp", "String", 0, Today, Trim(txtDescricaoMP.Text), 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "mp_canal", "cod_vendedor", "Int", cmbVendedor.EditValue, Today, "", 0, False)
        ' Any exception from either call path leaves wl_servidor False and is reported as a
        ' connection failure.
        Dim wl_servidor As Boolean = True
        Dim dt_resultado As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dt_resultado = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, mTabelasLocal, mCamposLocal, "", "", 0)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt_resultado = ws.atualizar_tabelas_padrao(wn_wregcliente, mTabelasLocal, mCamposLocal, "", "", 0)
            End If
        Catch ex As Exception
            wl_servidor = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If dt_resultado.Rows(0).Item("vf") = False Then
            erro_comum(dt_resultado.Rows(0).Item("mensagem"))
            Return False
        End If
        ' After the server accepts the save, the grid's row gets the same trimmed values and
        ' AcceptChanges clears its pending state, so the list matches the database without a
        ' reload.
        With frmMP_Canal.tbCanal.Rows(wn_linhadev(frmMP_Canal.GridView1))
            .Item("descricao") = Trim(txtDescricao.Text)
            .Item("descricaomp") = Trim(txtDescricaoMP.Text)
            .Item("cod_vendedor") = cmbVendedor.EditValue
        End With
        frmMP_Canal.tbCanal.AcceptChanges()
        wl_confirma = True
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
