''' <summary>
''' Creates a new gift promotion header in pr_cabecbrinde from a description and a period. Confirm
''' requires a non-blank trimmed description and an end date not before the start. gravar inserts
''' the header with creation date today, status 1 and the current user, and sets no promotion type.
''' It sends the insert through the local service or the SOAP client according to wc_tipoacesso. On
''' success it sets wl_confirma and the form closes; on failure the form stays open.
''' </summary>
Public Class frmPR_CriarPromocaoBrinde

    Private Sub frmPR_CriarPromocaoBrinde_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtDescricao.Text = ""
        dtInicio.DateTime = Today
        dtFinal.DateTime = Today
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The trimmed text replaces the entry, so blanks alone count as empty.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da promoção.")
            txtDescricao.Focus()
            Exit Sub
        End If
        If dtFinal.DateTime < dtInicio.DateTime Then
            mensagem("Atenção!", "Data final menor que a data inicial.")
            Exit Sub
        End If
        If gravar() Then Me.Dispose()
    End Sub

    Function gravar() As Boolean
        Dim mTabelasLocal As New DataTable("tabelas")
        Dim mCamposLocal As New DataTable("campos")
        tabelas_IUD_criar(mTabelasLocal, mCamposLocal)
        tabelas_IUD_inserirtabela(mTabelasLocal, "insert", "pr_cabecbrinde", "", 0)
        ' Each field passes its value in the slot named by the type: the text for String, the date
        ' for Date and the number for Int. The remaining slots are filler.
        tabelas_IUD_inserircampo(mCamposLocal, "pr_cabecbrinde", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pr_cabecbrinde", "dtinicio", "Date", 0, dtInicio.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pr_cabecbrinde", "dtfinal", "Date", 0, dtFinal.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pr_cabecbrinde", "dtcriacao", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pr_cabecbrinde", "cod_status", "Int", 1, Today, "", 0, False)
        tabelas_IUD_inserircampo(mCamposLocal, "pr_cabecbrinde", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0, False)
        ' Unlike the pr_cabec forms, no cod_tipo field is sent for a gift promotion.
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
            ' Every exception in the call is shown as a connection failure.
            wl_servidor = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The first result row tells success through vf. On False the server's mensagem is shown
        ' and wl_confirma stays untouched.
        If dt_resultado.Rows(0).Item("vf") = False Then
            erro_comum(dt_resultado.Rows(0).Item("mensagem"))
            Return False
        End If
        ' This is the only place this form sets wl_confirma, and it never clears it.
        wl_confirma = True
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
