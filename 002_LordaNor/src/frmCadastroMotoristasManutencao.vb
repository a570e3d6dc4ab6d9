''' <summary>
''' Edits one driver record of the transferencia_motorista table. On load the form is either cleared
''' for a new entry or filled with the description and code of the row selected in the grid of
''' frmCadastroMotoristas. Confirm describes the change as table and field descriptors and sends
''' them as an insert or an update through one of two web service routes. A successful save sets
''' wl_confirma and disposes the form, while cancel only disposes it.
''' </summary>
Public Class frmCadastroMotoristasManutencao
    ''' <summary>
    ''' Key of the record being edited; 0 marks a new record and makes confirm send an insert.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmCadastroMotoristasManutencao_Load( _
                  ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) _
                  Handles MyBase.Load

        ' Any value other than "I" reads the selected grid row, so the caller must have a row
        ' selected before opening the form.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            wn_codigo = 0
        Else
            With frmCadastroMotoristas.tbtransferencia_motorista.Rows(wn_linhadev(frmCadastroMotoristas.GridView1))
                txtDescricao.Text = .Item("descricao")
                wn_codigo = .Item("codigo")
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe o nome do motorista.")
            txtDescricao.Focus()
            Return
        End If
        Dim wl_servidor As Boolean = True
        Dim dt_resultado As New DataTable
        Dim mTabelasLocal As New DataTable("tabelas")
        Dim mCamposLocal As New DataTable("campos")

        tabelas_IUD_criar(mTabelasLocal, mCamposLocal)

        ' An insert also sets ativo to True, while an update changes only descricao on the row
        ' whose codigo equals wn_codigo.
        If wn_codigo = 0 Then
            tabelas_IUD_inserirtabela(mTabelasLocal, "insert", "transferencia_motorista", "", 0)
            tabelas_IUD_inserircampo(mCamposLocal, "transferencia_motorista", "descricao", "String", 0, Today, Trim(txtDescricao.Text), 0, False)
            tabelas_IUD_inserircampo(mCamposLocal, "transferencia_motorista", "ativo", "Bit", 0, Today, "", 0, True)
        Else
            tabelas_IUD_inserirtabela(mTabelasLocal, "update", "transferencia_motorista", "codigo", wn_codigo)
            tabelas_IUD_inserircampo(mCamposLocal, "transferencia_motorista", "descricao", "String", 0, Today, Trim(txtDescricao.Text), 0, False)
        End If

        ' "D" sends through WebServiceLocal; any other value builds a client with
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_resultado = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, mTabelasLocal, mCamposLocal, "", "", 0)
            Catch Exception As Exception
                wl_servidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WEBNV_Servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WEBNV_Servidor = criar_obj_web(0)
                dt_resultado = WEBNV_Servidor.atualizar_tabelas_padrao(wn_wregcliente, mTabelasLocal, mCamposLocal, "", "", 0)
            Catch Exception As Exception
                wl_servidor = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        Else
            ' The first reply row holds the success flag vf and a mensagem; on failure the form
            ' stays open with its text intact.
            If dt_resultado.Rows(0)("vf") = False Then
                erro_comum(dt_resultado.Rows(0)("mensagem"))
                Return
            Else
                wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
