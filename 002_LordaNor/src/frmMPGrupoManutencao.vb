''' <summary>
''' Lets the user edit the mpdescricao text of the group row selected in frmMPGrupo's grid and saves
''' it on the server. On load, the form shows that row's descricao and mpdescricao. On confirm, it
''' normalizes the text and builds an update on "grupo" keyed by codigo. It sends this through
''' WebServiceLocal or a SOAP client, depending on the access type. Only after the server reports
''' success is the grid row changed and wl_confirma set. The selected row is looked up again on each
''' use, so the grid selection must stay fixed while this form is open.
''' </summary>
Public Class frmMPGrupoManutencao

    Private Sub frmMPGrupoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tb As DataRow
        tb = frmMPGrupo.tbGrupo.Rows(wn_linhadev(frmMPGrupo.GridView1))
        LabelControl1.Text = tb.Item("descricao")
        txtDescricao.Text = tb.Item("mpdescricao")
        tb = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wcdescricao As String
        Dim wncodigo As Integer
        Dim wc_mpdescricao As String
        Dim cp As System.Data.DataTable
        Dim tb As System.Data.DataTable

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do gênero.")
            txtDescricao.Focus()
            Exit Sub
        End If
        wncodigo = frmMPGrupo.tbGrupo.Rows(wn_linhadev(frmMPGrupo.GridView1)).Item("codigo")
        ' The value actually stored is texto_padrao_mp's output, so it can differ from what was
        ' typed.
        wc_mpdescricao = texto_padrao_mp(txtDescricao.Text)

        cp = New System.Data.DataTable("tabelas")
        tb = New System.Data.DataTable("campos")
        tabelas_IUD_criar(cp, tb)
        tabelas_IUD_inserirtabela(cp, "update", "grupo", "codigo", wncodigo)
        tabelas_IUD_inserircampo(tb, "grupo", "mpdescricao", "String", 0, Today, wc_mpdescricao, 0, False)

        Dim wv As Boolean = True
        Dim wtable As New System.Data.DataTable
        ' Access type "D" calls the local service; any other value goes through the client from
        ' criar_obj_web(0).
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtable = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, cp, tb, "", "", 0)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wwebservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwebservice = criar_obj_web(0)
                wtable = wwebservice.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, cp, tb, "", "", 0)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wv = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Row 0 of the reply carries vf and mensagem; vf False means the server refused the
        ' update.
        If wtable.Rows(0).Item("vf") = False Then
            erro_comum(wtable.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim linha As DataRow
        linha = frmMPGrupo.tbGrupo.Rows(wn_linhadev(frmMPGrupo.GridView1))
        linha.Item("mpdescricao") = wc_mpdescricao
        ' AcceptChanges keeps the row from counting as a pending change, since the server already
        ' holds the value.
        linha.AcceptChanges()
        linha = Nothing

        VariaveisPublicas.wl_confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' wl_confirma stays untouched here.
        Me.Dispose()
    End Sub
End Class
