' Lets the user turn log types on or off. On load it fetches every logs_tipo row from the server
' and binds it to the form's grid through LogstipoBindingSource. On confirm it sends back the code
' and active flag of each row. When wc_tipoacesso is "D" both calls go to WebServiceLocal, and
' otherwise they go to the SOAP client from criar_obj_web(0). The form closes itself if loading
' fails, after a successful save, or when a cancel is confirmed.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Utils.Html.Internal
Imports LordaNor.webLordaNorRetaguarda

Public Class frmLogConfigurar
    Dim tblogs_tipo As New DataTable

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adding CP_NOCLOSE_BUTTON to the class style removes the window's close box, so the
            ' form can only be left through the confirm or cancel button.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmLogConfigurar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            ' The error has already been shown by carrega_dataset, so the form is disposed before
            ' it appears.
            Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tblogs_tipo.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Codes 56, 57, 507 and 509 are left out, and rows are sorted by rotina, then
                ' descricao.
                tblogs_tipo = WebServiceLocal.carrega_cadastro_query(wn_wregcliente, "select * from logs_tipo where codigo<>56 and codigo<>57 and codigo<>507 and codigo<>509 order by rotina,descricao")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tblogs_tipo = servico.carrega_cadastro_query(wn_wregcliente, "select * from logs_tipo where codigo<>56 and codigo<>57 and codigo<>507 and codigo<>509 order by rotina,descricao")
            End If

            fechar_aguardando()

            ' An empty result counts as a failure, so an empty grid is never shown.
            If tb_Vazia(tblogs_tipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LogstipoBindingSource.DataSource = tblogs_tipo

            Return True
        Catch ex As Exception
            ' Closes the wait indicator here too, because the exception skips the call above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbativar As New DataTable("logs_tipo")
        tbativar.Columns.Add("codigo", GetType(Integer))
        tbativar.Columns.Add("ativo", GetType(Boolean))

        ' Row i of tbativar matches row i of tblogs_tipo because rows are appended in the same
        ' order, so only the edited ativo flags and their codes are sent.
        For i As Integer = 0 To tblogs_tipo.Rows.Count - 1
            With tblogs_tipo.Rows(i)
                tbativar.Rows.Add()
                tbativar.Rows(i)("codigo") = .Item("codigo")
                tbativar.Rows(i)("ativo") = .Item("ativo")
            End With
        Next

        ' vf only records a transport failure; a refusal from the server comes back in row 0 of
        ' retorno instead.
        Dim vf As Boolean = True
        Dim retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                retorno = WebServiceLocal.frmLogConfigurar_Salvar(wn_wregcliente, tbativar)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                retorno = servico.frmLogConfigurar_Salvar(wn_wregcliente, tbativar)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' When the server refuses, its mensagem is shown and the form stays open so the user can
        ' retry.
        If retorno.Rows(0)("vf") = False Then
            erro_comum(retorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closing here discards any unsaved edits, so the user must confirm first.
        If confirma("Cancelar", "Pode sair sem salvar a configuração ?") = True Then
            Me.Dispose()
        End If
    End Sub
End Class
