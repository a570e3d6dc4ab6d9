' Edits the mp description of the genre row selected in frmMPGenero's grid. Load shows that row's
' descriptions. Confirm trims and normalizes the text, builds an update of the genero table keyed
' by codigo, and sends it to the server. Only when the server reports success does it copy the
' value into the grid's row and set wl_confirma before closing.
Imports DevExpress.XtraBars.Docking.Helpers
Imports LordaNor.WebLordaNor

Public Class frmMPGeneroManutencao
    Private Sub frmMPGeneroManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The row is found from the grid's current selection, so the caller's grid must still
        ' point at the same row when Confirm runs.
        Dim vlinha As DataRow = frmMPGenero.tbGenero.Rows(wn_linhadev(frmMPGenero.GridView1))
        LabelControl1.Text = vlinha.Item("descricao")
        txtDescricao.Text = vlinha.Item("mpdescricao")


        vlinha = Nothing
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do gênero.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim vcodigo As Integer = frmMPGenero.tbGenero.Rows(wn_linhadev(frmMPGenero.GridView1)).Item("codigo")
        Dim vmpdescricao As String = texto_padrao_mp(txtDescricao.Text)


        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "genero", "codigo", vcodigo)
        ' One field change, mpdescricao as a String, is attached to the update registered above.
        tabelas_IUD_inserircampo(campos, "genero", "mpdescricao", "String", 0, Today, vmpdescricao, 0, False)

        Dim vfConectado As Boolean = True
        Dim rec As New DataTable()

        'atualizar servidor
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                rec = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                ' Any exception here, not only a network failure, is reported as a failed
                ' connection.
                vfConectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                rec = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vfConectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vfConectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If


        ' The server's answer comes back in the first row of rec, with a vf flag and a message.
        If rec.Rows(0).Item("vf") = False Then
            erro_comum(rec.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim vlinha As DataRow = frmMPGenero.tbGenero.Rows(wn_linhadev(frmMPGenero.GridView1))
        vlinha.Item("mpdescricao") = vmpdescricao
        ' AcceptChanges leaves the row unchanged after the edit, matching what the server now
        ' stores.
        vlinha.AcceptChanges()
        vlinha = Nothing

        wl_confirma = True
        Me.Dispose()
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
