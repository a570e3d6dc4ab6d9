''' <summary>
''' Form to insert or edit a unit's description and fractional flag, driven by the shared
''' wc_operacao value: "I" starts with blank fields, while other values load the
''' frmUnidade.tbUnidade row chosen through wn_linhadev on frmUnidade.GridView1. Confirm trims and
''' checks the description, then calls frmUnidadesManutencao_IU either on WebServiceLocal (when
''' wc_tipoacesso is "D") or on a client from criar_obj_web(0). On success with "A", the same grid
''' row is updated in memory. Load and confirm each re-read that row, so both expect the same row.
''' </summary>
Public Class frmUnidadeManutencao
    Private Sub frmUnidadeManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If wc_operacao = "I" Then
            Me.txtDescricao.Text = ""
            Me.optfracionado.EditValue = False

        Else
            Dim dr As DataRow
            dr = frmUnidade.tbUnidade.Rows(wn_linhadev(frmUnidade.GridView1))

            Me.txtDescricao.Text = dr("descricao")
            Me.optfracionado.EditValue = dr("fracionado")

            dr = Nothing
        End If

        ' The first tbParametros row's "produtofracionado" value sets whether the option can be
        ' changed in both modes.
        Me.optfracionado.Enabled = frmUnidade.tbParametros.Rows(0)("produtofracionado")

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Me.txtDescricao.Text = Trim(Me.txtDescricao.Text)

        If Me.txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da unidade.")
            Me.txtDescricao.Focus()
            Exit Sub
        End If

        Dim wn_id_unidade As Integer
        Dim wc_descricao As String = Me.txtDescricao.Text.ToString
        Dim wf_fracionado As Boolean = Me.optfracionado.EditValue

        If wc_operacao = "I" Then
            ' An insert sends id 0; other modes send the row's "codigo" value.
            wn_id_unidade = 0
        Else
            wn_id_unidade = frmUnidade.tbUnidade.Rows(wn_linhadev(frmUnidade.GridView1))("codigo")
        End If

        Dim wl_Conectado As Boolean = True
        Dim dtRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.frmUnidadesManutencao_IU(wn_wregcliente, wn_id_unidade, wc_descricao, wf_fracionado)
            Catch ex As Exception
                wl_Conectado = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim cn = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                cn = criar_obj_web(0)
                dtRetorno = cn.frmUnidadesManutencao_IU(wn_wregcliente, wn_id_unidade, wc_descricao, wf_fracionado)
            Catch ex As Exception
                wl_Conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_Conectado = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the "vf" success flag and the "mensagem" text shown on
        ' failure.
        If dtRetorno.Rows(0)("vf") = False Then
            erro_comum(dtRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        If wc_operacao = "A" Then


            Dim dr As DataRow
            dr = frmUnidade.tbUnidade.Rows(wn_linhadev(frmUnidade.GridView1))

            dr("descricao") = Me.txtDescricao.Text
            dr("fracionado") = Me.optfracionado.EditValue

            ' AcceptChanges leaves the row with no pending modification after the server has saved
            ' it.
            dr.AcceptChanges()

            dr = Nothing
        End If

        ' wl_confirma is set only on this success path; cancel closes without setting it.
        wl_confirma = True
        Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
