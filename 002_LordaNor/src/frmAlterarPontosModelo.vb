''' <summary>
''' Lets the user review and change the points of each color row for the model in stModelo, then
''' send just the code and points back to the server. On load, carrega_datasets fills tbmodelo_cor
''' and tbParametros. A copy of tbmodelo_cor is then kept in tbInicio as the baseline.
''' verifica_alteracao compares current points against that baseline row by row. The save and exit
''' actions both call EndEdit first so that pending grid edits are counted. The bulk-set and save
''' links are enabled by the controle_pontos flag in the first parameter row.
''' </summary>
Public Class frmAlterarPontosModelo
    Dim tbmodelo_cor As New DataTable
    Dim tbInicio As New DataTable
    Dim tbParametros As New DataTable

    Private Sub frmAlterarPontosModelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca

        If Not carrega_datasets() Then
            Dispose()
            Return
        End If

        ' The baseline is taken only after a successful load. verifica_alteracao pairs rows by
        ' position, so rows must not be added or removed between here and the comparison.
        tbInicio = tbmodelo_cor.Copy

        ' Only the first parameter row is read. The load rejects an empty table, so Rows(0) exists
        ' here.
        navPontosUnico.Enabled = tbParametros.Rows(0)("controle_pontos")
        navAtualizar.Enabled = tbParametros.Rows(0)("controle_pontos")
    End Sub

    Function carrega_datasets() As Boolean

        tbmodelo_cor.Rows.Clear()
        tbParametros.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses WebServiceLocal. Any other value goes through the web client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbmodelo_cor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "controle_pontos", "codigo", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbmodelo_cor = ws.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
                tbParametros = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "controle_pontos", "codigo", "")
            End If

            fechar_aguardando()

            ' Either table being empty counts as a load failure. The caller then disposes the
            ' form.
            If tb_Vazia(tbmodelo_cor) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModelocorBindingSource.DataSource = tbmodelo_cor

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navPontosUnico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPontosUnico.LinkClicked
        Dim i As Integer

        ' confirma is reset before the dialog opens, so a cancelled dialog leaves it False and no
        ' rows change.
        stPegaPreco.confirma = False
        stPegaPreco.nomeform = Me.Name

        frmPegaPontos.ShowDialog()

        If Not stPegaPreco.confirma Then
            Return
        End If

        ' Every color row gets the same value. For example, entering 50 sets points to 50 on all
        ' rows, and the grid shows this through the binding source.
        For i = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(i)
                .Item("pontos") = stPegaPreco.pontos
            End With
        Next
    End Sub

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        Dim i As Integer
        Dim vconexao As Boolean = True
        Dim retTabela As New DataTable
        Dim tbenviar As New DataTable("modelo_cor")

        ModelocorBindingSource.EndEdit()

        ' When no points differ from the baseline, the form closes without calling the server.
        If Not verifica_alteracao() Then
            Dispose()
            Return
        End If

        ' The payload holds only codigo and pontos, one row per color in the same order as
        ' tbmodelo_cor.
        tbenviar.Columns.Add("codigo", GetType(Integer))
        tbenviar.Columns.Add("pontos", GetType(Integer))

        For i = 0 To tbmodelo_cor.Rows.Count - 1
            tbenviar.Rows.Add()
            tbenviar.Rows(i)("codigo") = tbmodelo_cor.Rows(i)("codigo")
            tbenviar.Rows(i)("pontos") = tbmodelo_cor.Rows(i)("pontos")
        Next

        ' AcceptChanges marks the added rows as Unchanged before the table is sent.
        tbenviar.AcceptChanges()

        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    retTabela = WebServiceLocal.frmAlterarPontos_Confirma(wn_wregcliente, tbenviar)
                Catch ex As Exception
                    ' Any exception from the call is reported below as a connection failure, and
                    ' its own message is not shown.
                    vconexao = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim webserver As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    webserver = criar_obj_web(0)
                    retTabela = webserver.frmAlterarPontos_Confirma(wn_wregcliente, tbenviar)
                Catch ex As Exception
                    vconexao = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vconexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The reply's first row carries the vf flag and mensagem. On failure the form stays open
        ' so the edits are kept.
        If retTabela.Rows(0)("vf") = False Then
            erro_comum(retTabela.Rows(0)("mensagem"))
            Return
        End If

        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ModelocorBindingSource.EndEdit()

        ' The user is asked to confirm only when some points differ from tbInicio.
        If verifica_alteracao() Then
            If confirma("Sair", "Deseja sair sem salvar as alterações ?") Then
                Dispose()
            End If
        Else
            Dispose()
        End If
    End Sub

    Function verifica_alteracao() As Boolean
        Dim i As Integer
        Dim vmodificado As Boolean = False

        For i = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(i)
                ' Object.Equals compares the boxed values, so equal numbers count as unchanged and
                ' DBNull matches DBNull.
                If Not Object.Equals(.Item("pontos"), tbInicio.Rows(i)("pontos")) Then
                    vmodificado = True
                    Exit For
                End If
            End With
        Next

        Return vmodificado
    End Function
End Class
