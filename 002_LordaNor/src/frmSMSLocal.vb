' Lets the user view and change one boolean setting held in the cb_parametros table. On load,
' carrega_dataset fetches that table either through WebServiceLocal or through a SOAP client,
' chosen by wc_tipoacesso, and shows the value in optSMS. If the fetch fails, the form disposes
' itself. Confirm sends a one-table, one-field update down the same two paths, then reads the
' returned status row to report an error or close.
Imports DevExpress.XtraEditors

''' <summary>
''' Stores the SMS sending choice in the enviosmslocal column of cb_parametros; False means the
''' Velmerex server, True the local machine.
''' </summary>
Public Class frmSMSLocal
    ''' <summary>
    ''' Filled by carrega_dataset and read by the Load handler; each successful fetch replaces the
    ''' whole table with the one returned by the server.
    ''' </summary>
    Dim tbCbParametros As New DataTable

    Private Sub frmSMSLocal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing before optSMS is set means the option is never read from an empty or missing
        ' table.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Only row 0 is read, so the table is treated as holding a single settings row.
        optSMS.EditValue = tbCbParametros.Rows(0)("enviosmslocal")

    End Sub

    Function carrega_dataset() As Boolean
        tbCbParametros.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses the in-process WebServiceLocal object; any other value goes through the
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                tbCbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cb_parametros", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web returns.
                ws = criar_obj_web(0)
                tbCbParametros = ws.carrega_cadastro_padrao(wn_wregcliente, "cb_parametros", "codigo")
            End If

            fechar_aguardando()
            ' An empty result counts as a failure even when no exception was thrown.
            If tb_Vazia(tbCbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Needed here as well, since an exception skips the earlier fechar_aguardando call.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wl_enviosmslocal As Boolean = CBool(optSMS.EditValue)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)

        ' The table is named for the "update" operation here, and the field added to campos below
        ' must name the same table.
        tabelas_IUD_inserirtabela(tabelas, "update", "cb_parametros", "", 0)
        tabelas_IUD_inserircampo(campos, "cb_parametros", "enviosmslocal", "Bit", 0, Today, "", 0, wl_enviosmslocal)


        Dim wl_ok As Boolean = True
        Dim tbMsg As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbMsg = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                ' wl_ok records only failures to reach the server; a reply that reports failure is
                ' handled through tbMsg below.
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbMsg = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        ElseIf tbMsg.Rows(0)("vf") = False Then
            erro_comum(tbMsg.Rows(0)("mensagem"))
            Exit Sub
        Else
            mensagem("Atenção!", "Alteração efetuada com sucesso!")
            ' The form closes only on success, so the user can retry after either error.
            Me.Dispose()
        End If


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
