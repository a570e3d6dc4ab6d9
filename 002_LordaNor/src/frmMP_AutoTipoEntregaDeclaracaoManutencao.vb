''' <summary>
''' Lets the user create or edit one delivery-type record tied to a sales channel, using the channel
''' list and rows held by the parent form frmMP_AutoTipoEntregaDeclaracao. The shared flag
''' wc_operacao decides between insert and update, both at load and on confirm. Confirm packs the
''' table, key and field values into two DataTables and sends them to atualizar_tabelas_padrao. The
''' result reaches the caller through wl_confirma before the form disposes itself.
''' </summary>
Public Class frmMP_AutoTipoEntregaDeclaracaoManutencao
    Private Sub frmMP_AutoTipoEntregaDeclaracaoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MpcanalBindingSource.DataSource = frmMP_AutoTipoEntregaDeclaracao.tbCanal

        If wc_operacao = "I" Then
            ' Insert mode defaults to the first channel, so tbCanal must have at least one row
            ' here.
            cmbCanal.EditValue = frmMP_AutoTipoEntregaDeclaracao.tbCanal.Rows(0).Item("codigo")
            txtDescricao.Text = ""
        Else
            ' Edit mode loads the row at the index wn_linhadev returns for the parent grid, and
            ' Confirm reads the same index for its key.
            Dim row_w As DataRow = frmMP_AutoTipoEntregaDeclaracao.tbTipoEntrega.Rows(wn_linhadev(frmMP_AutoTipoEntregaDeclaracao.GridView1))
            cmbCanal.EditValue = row_w.Item("cod_canal")
            txtDescricao.Text = row_w.Item("descricao")
            row_w = Nothing
        End If

    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do Tipo de Entrega no canal de venda.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim tSql As New DataTable("tabelas")
        Dim tCampos As New DataTable("campos")
        ' tSql carries the operation, table and key, and tCampos carries one row per field, as the
        ' calls below fill them.
        tabelas_IUD_criar(tSql, tCampos)

        If wc_operacao = "I" Then
            tabelas_IUD_inserirtabela(tSql, "insert", "mp_tipoentregadeclaracao", "", 0)
        Else
            Dim wn_codigo As Integer = frmMP_AutoTipoEntregaDeclaracao.tbTipoEntrega.Rows(wn_linhadev(frmMP_AutoTipoEntregaDeclaracao.GridView1)).Item("codigo")
            tabelas_IUD_inserirtabela(tSql, "update", "mp_tipoentregadeclaracao", "codigo", wn_codigo)
        End If

        tabelas_IUD_inserircampo(tCampos, "mp_tipoentregadeclaracao", "descricao", "String", 0, Today(), txtDescricao.Text, 0.0F, False)
        tabelas_IUD_inserircampo(tCampos, "mp_tipoentregadeclaracao", "cod_canal", "Int", cmbCanal.EditValue, Today(), "", 0.0F, False)

        Dim vf As Boolean = True

        Dim tRetorno_W As New DataTable
        ' Either path sets vf to False on any exception, so a connection failure is reported apart
        ' from a server-side rejection.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tRetorno_W = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tSql, tCampos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wobj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobj = criar_obj_web(0)
                tRetorno_W = wobj.atualizar_tabelas_padrao(wn_wregcliente, tSql, tCampos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The service answers with a first row holding vf and mensagem, and a False vf shows the
        ' message and keeps the form open.
        If tRetorno_W.Rows(0).Item("vf") = False Then
            erro_comum(tRetorno_W.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' wl_confirma records success for the caller, and Cancel clears it.
        wl_confirma = True
        MyBase.Dispose()

    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        MyBase.Dispose()
    End Sub
End Class
