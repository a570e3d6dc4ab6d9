''' <summary>
''' Edits the invoice number, series, issue date and value of the pedcompra_recebecabec row whose
''' code is stRecebimento.chave_recebecabec. Load fills the fields from stRecebimento. Confirma
''' requires a note number and calls gravar, which sends one update with the four fields, through
''' WebServiceLocal when wc_tipoacesso is "D" and otherwise through the SOAP client. Only after the
''' server accepts it are the new values written back into stRecebimento with confirma True; on any
''' failure the form stays open.
''' </summary>
Public Class frmHistoricoRecebimentoAlterar

    Private Sub frmHistoricoRecebimentoAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Pedido " & stRecebimento.pedido & " - " & stRecebimento.loja_fantasia
        txtNota.Text = stRecebimento.nota
        txtSerie.Text = stRecebimento.serie
        dtEmissao.DateTime = stRecebimento.emissao
        calValor.Value = stRecebimento.valornf
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtNota.Text = Trim(txtNota.Text)
        If txtNota.Text = "" Then
            mensagem("Atenção!", "Informe o número da nota.")
            txtNota.Focus()
            Exit Sub
        End If
        If Not gravar() Then Exit Sub
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Function gravar() As Boolean
        Dim mTabelasLocal As New DataTable("tabelas")
        Dim mCamposLocal As New DataTable("campos")
        tabelas_IUD_criar(mTabelasLocal, mCamposLocal)
        tabelas_IUD_inserirtabela(mTabelasLocal, "update", "pedcompra_recebecabec", "codigo", stRecebimento.chave_recebecabec)
        ' Val reads leading digits only: "123" gives 123, "12A" gives 12 and "A12" gives 0. That
        ' number is what goes into the Int field numeronf.
        tabelas_IUD_inserircampo(mCamposLocal, "pedcompra_recebecabec", "numeronf", "Int", Val(txtNota.Text), Today, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pedcompra_recebecabec", "serienf", "String", 0, Today, Trim(txtSerie.Text), 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pedcompra_recebecabec", "emissaonf", "Date", 0, dtEmissao.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pedcompra_recebecabec", "valornf", "Decimal", 0, Today, "", calValor.Value, False)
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
        ' This stores the trimmed box text, not the Val result that was sent as numeronf.
        stRecebimento.nota = txtNota.Text
        stRecebimento.serie = Trim(txtSerie.Text)
        stRecebimento.emissao = dtEmissao.DateTime
        stRecebimento.valornf = calValor.Value
        ' confirma is set last, after all four values, and only on this success path.
        stRecebimento.confirma = True
        Return True
    End Function
End Class
