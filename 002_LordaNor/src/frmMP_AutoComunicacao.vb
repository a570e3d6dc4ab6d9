' A form for two server-side sync switches: it loads the mp_parametros row and a count of
' mp_autofilaestoque entries from a server, choosing WebServiceLocal or a SOAP client according to
' wc_tipoacesso. On load it shows the count on a progress bar, sets the two options and shows each
' option's last date. Saving sends an update request for both switches and closes the form only
' when the server reports success. Leaving compares the options with the loaded row and asks for
' confirmation before discarding changes.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Public Class frmMP_AutoComunicacao
    ''' <summary>
    ''' Row 0 is the baseline that houve_alteracao compares against, so it must stay unchanged while
    ''' the form is open.
    ''' </summary>
    Dim tbParametros As New DataTable
    ''' <summary>
    ''' Holds a single row whose qtd column is the queue count used by the progress bar.
    ''' </summary>
    Dim tbFila As New DataTable

    Private Sub frmMP_AutoComunicacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Exit Sub is needed after Dispose because the code below reads Rows(0) of both tables.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        'Ajusta valor Maximo (Ordem de Grandeza -> 1, 10, 100, etc. Ex.: 456 = 1000 / 2589 = 10000..)
        If tbFila.Rows(0).Item("qtd") < 100 Then
            barraComunicacao.Properties.Maximum = 100
        Else
            If tbFila.Rows(0).Item("qtd") < 1000 Then
                barraComunicacao.Properties.Maximum = 1000
            Else
                If tbFila.Rows(0).Item("qtd") < 10000 Then
                    barraComunicacao.Properties.Maximum = 10000
                Else
                    If tbFila.Rows(0).Item("qtd") < 100000 Then
                        barraComunicacao.Properties.Maximum = 100000
                    Else
                        ' Any count of 100000 or more, such as 250000, gets this same maximum.
                        barraComunicacao.Properties.Maximum = 1000000
                    End If
                End If
            End If
        End If

        barraComunicacao.Properties.Step = 1
        barraComunicacao.Properties.Minimum = 0
        ' With qtd = 456 the maximum is 1000 and the bar sits at 456.
        barraComunicacao.Position = CInt(tbFila.Rows(0).Item("qtd"))


        ' Row 0 exists here because carrega_dataset returns False when either table is empty.
        With (tbParametros.Rows(0))
            optSincroPedidoAtivo.EditValue = .Item("sincro_pedido_ativo")
            ' Assigning DBNull straight to Text would throw an InvalidCastException, so a missing
            ' date becomes an empty label.
            If IsDBNull(.Item("sincro_pedido_data")) Then
                lblSincroPedidoData.Text = ""
            Else
                lblSincroPedidoData.Text = .Item("sincro_pedido_data")
            End If

            optSincroEstoqueAtivo.EditValue = .Item("sincro_estoque_ativo")
            If IsDBNull(.Item("sincro_estoque_data")) Then
                lblSincroEstoqueData.Text = ""
            Else
                lblSincroEstoqueData.Text = .Item("sincro_estoque_data")
            End If
        End With

    End Sub

    Function carrega_dataset() As Boolean
        tbParametros.Rows.Clear()
        tbFila.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Both branches call methods with the same names and the same arguments, so they fill
            ' the tables the same way.
            If wc_tipoacesso = "D" Then
                tbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                ' The COUNT(codigo) AS qtd projection returns one row with one column, which the
                ' Load handler reads.
                tbFila = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_autofilaestoque", "COUNT(codigo) as qtd", "", "")
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created by New is replaced at once by the client from
                ' criar_obj_web(0).
                svc = Rotinas.criar_obj_web(0)
                tbParametros = svc.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                tbFila = svc.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_autofilaestoque", "COUNT(codigo) as qtd", "", "")
            End If
            ' fechar_aguardando runs on both the success path and the Catch path, so the waiting
            ' display is closed either way.
            Rotinas.fechar_aguardando()

            ' Or evaluates both checks, and an empty result in either table fails the load.
            If Rotinas.tb_Vazia(tbParametros) Or Rotinas.tb_Vazia(tbFila) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Dim wc_hoje As String = Rotinas.strzeron(Hour(Now), 2) & ":" &
                                Rotinas.strzeron(Minute(Now), 2) & ":" &
                                Rotinas.strzeron(Second(Now), 2)

        Dim tabelaEnviar As New DataTable("tabelas")
        Dim camposEnviar As New DataTable("campos")
        ' Builds the table list and field list for an update of mp_parametros that sets the two
        ' Bit fields from the options.
        Rotinas.tabelas_IUD_criar(tabelaEnviar, camposEnviar)
        Rotinas.tabelas_IUD_inserirtabela(tabelaEnviar, "update", "mp_parametros", "", 0)
        Rotinas.tabelas_IUD_inserircampo(camposEnviar, "mp_parametros", "sincro_pedido_ativo", "Bit", 0, Today, "", 0, CBool(optSincroPedidoAtivo.EditValue))
        Rotinas.tabelas_IUD_inserircampo(camposEnviar, "mp_parametros", "sincro_estoque_ativo", "Bit", 0, Today, "", 0, CBool(optSincroEstoqueAtivo.EditValue))

        ' Stays True unless the call throws. Finally closes the waiting display in both cases.
        Dim bRetorno As Boolean = True
        Dim responseMessage As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                responseMessage = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelaEnviar, camposEnviar, "", "", 0)
            Catch ex As Exception
                bRetorno = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = Rotinas.criar_obj_web(0)
                responseMessage = svc.atualizar_tabelas_padrao(wn_wregcliente, tabelaEnviar, camposEnviar, "", "", 0)
            Catch ex As Exception
                bRetorno = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not bRetorno Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' A vf of False means the server rejected the update: its mensagem is shown and the form
        ' stays open for another attempt.
        If responseMessage.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(responseMessage.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Verifica se houve alterações no DataSet Original
    ''' </summary>
    ''' <returns></returns>
    Function houve_alteracao() As Boolean
        Dim alterou As Boolean = False

        With (tbParametros.Rows(0))
            ' Comparing each loaded value with the current EditValue makes any single difference
            ' count as a change.
            If .Item("sincro_pedido_ativo") <> optSincroPedidoAtivo.EditValue Then alterou = True
            If .Item("sincro_estoque_ativo") <> optSincroEstoqueAtivo.EditValue Then alterou = True
        End With

        Return alterou
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        If houve_alteracao() Then
            ' If the user declines, the form stays open with its edits kept.
            If Rotinas.confirma("Sair", "Pode sair sem Salvar ?") Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub

End Class
