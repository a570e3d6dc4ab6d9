''' <summary>
''' Adds or edits one row of the cb_wa table, which holds a description, a phone key and an API key.
''' The shared wc_operacao picks the mode: "I" starts with blank boxes, and any other value loads
''' the frmCB_InstanciasWA.tbwa row that wn_linhadev returns for GridView2. On confirm, the
''' validated values are packed into the tabelas and campos descriptor tables. These go to
''' atualizar_tabelas_padrao, either in-process or through a web service client, and only a
''' successful reply sets wl_confirma and closes the form.
''' </summary>
Public Class frmCB_InstanciasWA_Manutencao

    Private Sub frmCB_InstanciasWA_Manutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' "I" means insert, so the boxes start empty; any other value edits the selected row.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            txtFone.Text = ""
            txtAPI.Text = ""
        Else
            With frmCB_InstanciasWA.tbwa

                ' This is the same row lookup cmdConfirma uses for the codigo key, so both read
                ' the same selected record.
                Dim row As DataRow = .Rows(wn_linhadev(frmCB_InstanciasWA.GridView2))

                txtDescricao.Text = row.Item("descricao")
                txtFone.Text = row.Item("fonekey")
                txtAPI.Text = row.Item("apikey")
            End With

        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' consiste_campos trims the boxes, so the values sent below are the trimmed ones.
        If Not consiste_campos() Then
            Exit Sub
        End If

        ' Cleared only when the call throws; a reply that reports failure is handled separately
        ' below.
        Dim wl_conectado As Boolean = True

        Dim tabela_retorno As New DataTable

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        ' tabelas gets one row per target table and action, and campos gets one row per column
        ' value; both go to the server together.
        tabelas_IUD_criar(tabelas, campos)

        If wc_operacao = "I" Then
            tabelas_IUD_inserirtabela(tabelas, "insert", "cb_wa", "", 0)

            tabelas_IUD_inserircampo(campos, "cb_wa", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            tabelas_IUD_inserircampo(campos, "cb_wa", "fonekey", "String", 0, Today, txtFone.Text, 0, False)
            tabelas_IUD_inserircampo(campos, "cb_wa", "apikey", "String", 0, Today, txtAPI.Text, 0, False)

        Else
            With frmCB_InstanciasWA.tbwa

                ' The update is keyed on codigo of the selected grid row, which is read again here
                ' rather than kept from Load.
                Dim wn_codigo As Integer = .Rows(wn_linhadev(frmCB_InstanciasWA.GridView2))("codigo")

                tabelas_IUD_inserirtabela(tabelas, "update", "cb_wa", "codigo", wn_codigo)

                tabelas_IUD_inserircampo(campos, "cb_wa", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
                tabelas_IUD_inserircampo(campos, "cb_wa", "fonekey", "String", 0, Today, txtFone.Text, 0, False)
                tabelas_IUD_inserircampo(campos, "cb_wa", "apikey", "String", 0, Today, txtAPI.Text, 0, False)

            End With

        End If

        ' "D" calls the local service object directly; any other value goes through the web
        ' service client from criar_obj_web.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tabela_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = criar_obj_web(0)

                tabela_retorno = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the flag vf and a mensagem text that explains a rejection.
        If tabela_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tabela_retorno.Rows(0).Item("mensagem"))

            Exit Sub
        End If

        ' Set only after a successful save; cancelling leaves it unchanged.
        wl_confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, so only one message is shown.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        txtDescricao.Text = Trim(txtDescricao.Text)
        txtFone.Text = Trim(txtFone.Text)
        txtAPI.Text = Trim(txtAPI.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            Return False
        End If

        If txtFone.Text = "" Then
            mensagem("Atenção!", "Informe o telefone")
            Return False
        End If

        If txtAPI.Text = "" Then
            mensagem("Atenção!", "Informe a Api Key.")
            Return False
        End If

        If Not my_isnumeric(txtFone.Text) Then
            mensagem("Atenção!", "Telefone inválido")
            Return False
        End If

        ' The phone must be 12 or 13 digits and start with 55. For example, a 13-digit string
        ' starting 55 passes, while an 11-digit one fails here.
        If Len(txtFone.Text) <> 12 And Len(txtFone.Text) <> 13 Then
            mensagem("Atenção!", "Telefone inválido")
            Return False
        End If

        If Mid(txtFone.Text, 1, 2) <> "55" Then
            mensagem("Atenção!", "Telefone inválido")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Closes without saving, so wl_confirma keeps its previous value.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
