' Checks a discount request code typed by the user and, after confirmation, saves it as a new row
' in desconto_aprovacao. SimpleButton1_Click validates the code's format and check digit, asks the
' server whether it was already registered, then loads the store name, product and original price.
' It keeps the parsed values in the class-level fields that cmdConfirma_Click later saves. The
' panels enforce that order: PanelControl1 is enabled for input, and PanelControl2 (confirmation)
' is enabled only after a successful validation. Every server call uses WebServiceLocal when
' wc_tipoacesso is "D", and otherwise a SOAP client from criar_obj_web(0).
Imports DevExpress.XtraEditors
Imports LordaNor.webLordaNorRetaguarda

Public Class frmAutorizacaoDescontoCadastrar
    '
    Dim wn_codigoloja As Integer
    Dim wn_produto As Integer
    Dim wn_codtipo As Integer
    Dim wn_vloriginal As Single
    ''' <summary>
    ''' Holds the code's discount part divided by 100, so it is either a percentage or a currency
    ''' amount depending on wn_codtipo.
    ''' </summary>
    Dim wn_vldesconto As Single
    Dim wn_vlliquido As Single
    '
    Private Sub frmAutorizacaoDescontoCadastrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clears any previous code before inicia_formulario resets the labels and panels.
        TextEdit2.Text = ""
        inicia_formulario()

    End Sub

    ''' <summary>
    ''' Both close buttons dispose the form without setting wl_confirma.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        MyBase.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        MyBase.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Trims first so surrounding spaces neither count toward the 15-character minimum nor
        ' reach the parsing and the duplicate check.
        TextEdit2.Text = Trim(TextEdit2.Text)
        Dim wn_tamanho As Integer = Len(TextEdit2.Text)
        If wn_tamanho < 15 Then
            mensagem("Atenção!", "Código de Solicitação inválido.")
            TextEdit2.Focus()
            Exit Sub
        End If
        '
        Dim wn_codloja As String = extrai_parte(TextEdit2.Text, 1)
        Dim wn_codprod As String = extrai_parte(TextEdit2.Text, 2)
        Dim wn_codcliente As String = extrai_parte(TextEdit2.Text, 3)
        Dim wn_vldescontos As String = extrai_parte(TextEdit2.Text, 4)
        Dim wn_tipodesconto As String = extrai_parte(TextEdit2.Text, 5)
        Dim wn_digito As String = extrai_parte(TextEdit2.Text, 6)
        If wn_codloja = "" Or wn_codprod = "" Or wn_codcliente = "" Or wn_vldescontos = "" Or wn_tipodesconto = "" Or wn_digito = "" Then
            mensagem("Atenção!", "Código de Solicitação inválido.")
            TextEdit2.Focus()
            Exit Sub
        End If
        ' Only "1" or "2" are accepted; later, 1 selects a percentage discount and 2 selects a
        ' currency amount.
        If wn_tipodesconto <> "1" And wn_tipodesconto <> "2" Then
            mensagem("Atenção!", "Código de Solicitação inválido.")
            TextEdit2.Focus()
            Exit Sub
        End If
        '
        If gera_digito_modulo11((wn_codloja & wn_codprod & wn_codcliente & wn_vldescontos & wn_tipodesconto)) <> wn_digito Then
            mensagem("Atenção!", "Código de Solicitação inválido.")
            TextEdit2.Focus()
            Exit Sub
        End If
        '
        Dim wc_status As String = verifica_solicitacao_cadastrada(TextEdit2.Text)
        If wc_status = "ERRO" Then
            mensagem("Atenção!", "Não foi possível verificar solicitação.")
            Exit Sub
        End If
        If wc_status = "REPROVADO" Then
            mensagem("Atenção!", "Solicitação de desconto já cadastrada como REPROVADA.")
            Exit Sub
        End If
        If wc_status = "APROVADO" Then
            mensagem("Atenção!", "Solicitação de desconto já cadastrada como APROVADO.")
            Exit Sub
        End If
        If wc_status = "PENDENTE" Then
            mensagem("Atenção!", "Solicitação de desconto já cadastrada como PENDENTE.")
            Exit Sub
        End If
        '
        Dim wc_fantasia As String = ""
        Dim wc_descr_produto As String = ""
        '
        Try
            wn_codigoloja = wn_codloja
            wn_produto = wn_codprod
            wn_codtipo = wn_tipodesconto
            wn_vldesconto = wn_vldescontos
            wn_vldesconto = wn_vldesconto / 100
            wn_vldesconto = Math.Round(wn_vldesconto, 2)
        Catch ex As Exception
            mensagem("Atenção!", "Código de Solicitação inválido.")
            inicia_formulario()
            TextEdit2.Focus()
            Exit Sub
        End Try
        '
        Dim lError As Boolean = True
        Dim dv_codigo As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dv_codigo = WebServiceLocal.frmDesconto_valida_codigo(wn_wregcliente, wn_codigoloja, wn_produto)
            Catch ex As Exception
                lError = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Arquivos As New ServiceNVRetaguardaSoapClient
                Arquivos = criar_obj_web(0)
                dv_codigo = Arquivos.frmDesconto_valida_codigo(wn_wregcliente, wn_codigoloja, wn_produto)
            Catch ex As Exception
                lError = False
            Finally
                fechar_aguardando()
            End Try
        End If
        '
        If lError = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Reads row 0 without a row count check; when vf is False the fantasia column carries the
        ' error text shown.
        If dv_codigo.Rows(0).Item("vf") = False Then
            erro_comum(dv_codigo.Rows(0).Item("fantasia"))
            Exit Sub
        End If
        wc_fantasia = dv_codigo.Rows(0).Item("fantasia")
        wc_descr_produto = dv_codigo.Rows(0).Item("produto")
        wn_vloriginal = dv_codigo.Rows(0).Item("vloriginal")
        '
        If wc_fantasia = "" Or wc_descr_produto = "" Then
            mensagem("Atenção!", "Código de Solicitação inválido.")
            TextEdit2.Focus()
            Exit Sub
        End If
        '
        LabelControl5.Text = wc_fantasia
        LabelControl1.Text = wc_descr_produto
        LabelControl2.Text = Format(wn_vloriginal, "n2")
        LabelControl3.Text = Format(wn_vldesconto, "n2")
        ' Example with original 200.00 and discount 15.50: type 1 gives 200 × (1 − 0.155) =
        ' 169.00; type 2 gives 200 − 15.50 = 184.50.
        If wn_codtipo = 1 Then
            GroupControl3.Text = "Desconto em %"
            wn_vlliquido = Math.Round(wn_vloriginal * (1 - (wn_vldesconto / 100)), 2)
        Else
            GroupControl3.Text = "Desconto em R$"
            wn_vlliquido = wn_vloriginal - wn_vldesconto
        End If
        LabelControl4.Text = Format(wn_vlliquido, "n2")
        ' Locks code entry and opens the confirmation panel, so cmdConfirma_Click acts on the
        ' values just validated.
        PanelControl1.Enabled = False
        PanelControl2.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns the form to the entry state; the return value is always True.
    ''' </summary>
    Public Function inicia_formulario() As Boolean
        PanelControl1.Enabled = True
        PanelControl2.Enabled = False
        LabelControl1.Text = ""
        LabelControl2.Text = ""
        LabelControl3.Text = ""
        LabelControl4.Text = ""
        LabelControl5.Text = ""
        Return True
    End Function

    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        ' Setting Handled to True suppresses the key, so so_numeros_dev_ponto decides which
        ' keystrokes reach the field.
        e.Handled = so_numeros_dev_ponto(e, TextEdit2)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If confirma("Solicitação", "Confirma cadastro da Solicitação ?") = False Then
            Exit Sub
        End If
        '
        Dim dt_tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        tabelas_IUD_criar(dt_tabelas, dt_campos)
        tabelas_IUD_inserirtabela(dt_tabelas, "insert", "desconto_aprovacao", "", 0)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "data", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "solicitacao", "String", 0, Today, TextEdit2.Text, 0, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "cod_loja", "Int", wn_codigoloja, Today, "", 0, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "cod_produto", "Int", wn_produto, Today, "", 0, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "cod_tipo", "Int", wn_codtipo, Today, "", 0, False)
        ' Every new record is saved with cod_status 1.
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "cod_status", "Int", 1, Today, "", 0, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "vloriginal", "Decimal", 0, Today, "", wn_vloriginal, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "vldesconto", "Decimal", 0, Today, "", wn_vldesconto, False)
        tabelas_IUD_inserircampo(dt_campos, "desconto_aprovacao", "vlliquido", "Decimal", 0, Today, "", wn_vlliquido, False)
        '
        Dim lError As Boolean = True
        Dim dt_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "", "", 0)
            Catch ex As Exception
                lError = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim arquivos As New ServiceNVRetaguardaSoapClient
                arquivos = criar_obj_web(0)
                dt_retorno = arquivos.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "", "", 0)
            Catch ex As Exception
                lError = False
            Finally
                fechar_aguardando()
            End Try
        End If
        '
        If lError = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server reports failure through vf, and its mensagem column holds the text shown.
        If dt_retorno.Rows(0).Item("vf") = False Then
            erro_comum(dt_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        '
        wl_confirma = True
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the server's status text for the code, or "ERRO" when the reply is empty or the call
    ''' throws. The wait indicator is closed on both paths.
    ''' </summary>
    Public Function verifica_solicitacao_cadastrada(ByVal wc_solicitacao As String) As String
        Dim wc_retorno As String = ""
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                wc_retorno = WebServiceLocal.frmDesconto_verifica_solicitacao_cadastrada(wn_wregcliente, wc_solicitacao)
            Else
                Dim Arquivos As New ServiceNVRetaguardaSoapClient
                Arquivos = criar_obj_web(0)
                wc_retorno = Arquivos.frmDesconto_verifica_solicitacao_cadastrada(wn_wregcliente, wc_solicitacao)
            End If
            fechar_aguardando()
            '
            If wc_retorno = "" Then
                Return "ERRO"
            Else
                Return wc_retorno
            End If
        Catch ex As Exception
            fechar_aguardando()
            Return "ERRO"
        End Try
    End Function
    '

End Class
