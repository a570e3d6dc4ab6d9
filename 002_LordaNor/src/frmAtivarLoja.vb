' Activates a store with a license number. On load it fetches the control table, either from the
' local service or from the SOAP back-office service depending on `wc_tipoacesso`, and takes the
' store code from the row selected in `frmLojasLicencas`. On confirm it runs four steps in order:
' it checks the license with the admin web service, registers the activation there, writes the
' returned license table through the local or back-office service, and then marks the grid row
' active. Row 0 of `tbControle` supplies the client code to both the check and the activation, and
' `tbListaLicenca` carries the activation result into the local write.
Imports DevExpress.XtraEditors
Imports System.ServiceModel

Public Class frmAtivarLoja
    Inherits DevExpress.XtraEditors.XtraForm

    Dim tbLicenca As New DataTable
    Dim tbListaLicenca As New DataTable
    Public tbControle As New DataTable

    Dim wn_codigoloja As Integer

    ''' <summary>
    ''' The panel is shown only when the user description equals that exact string. If loading
    ''' fails, the form is disposed before it appears.
    ''' </summary>
    Private Sub frmAtivarLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If stUsuario.descricao <> "VELMEREX" Then
            fraVelmerex.Visible = False

        Else
            fraVelmerex.Visible = True

        End If

        If Not carrega_datatset() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Returns False when the control table comes back empty or any step throws, closing the wait
    ''' indicator on both paths. It also stores `wn_codigoloja`, so a store row must be selected in
    ''' `frmLojasLicencas` before this runs.
    ''' </summary>
    Function carrega_datatset() As Boolean

        tbControle.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbControle = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
            Else
                ' The new client instance is replaced at once by the one `criar_obj_web(0)`
                ' returns.
                Dim wobjpdv As New lordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjpdv = Rotinas.criar_obj_web(0)
                tbControle = wobjpdv.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
            End If

            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbControle) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            controleBindingSource.DataSource = tbControle
            TextEdit1.Text = ""

            ' `grava_servidor` and `grava_local` repeat this same row lookup, so each one reads
            ' whichever grid row is selected when it runs.
            Dim drOrigem As DataRow = frmLojasLicencas.tbloja.Rows(wn_linhadev(frmLojasLicencas.GridView1))
            wn_codigoloja = drOrigem.Item("codigo")
            drOrigem = Nothing

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    'Valida os campos e envia a requisição.
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Each step stops the flow on False. The server activation runs before the local write, so
        ' a failure in `grava_local` leaves the activation already registered on the server.
        If Not consiste_campos() Then Exit Sub

        If Not Rotinas.confirma("Ativar Loja", "Confirma utilização da Licença para a Loja ?") Then
            Exit Sub
        End If

        If Not grava_servidor() Then Exit Sub

        If Not grava_local() Then Exit Sub

        Rotinas.mensagem("Ativação Loja", "Loja ativada com sucesso!")

        ' `wl_confirma` is set only on this fully successful path.
        VariaveisPublicas.wl_confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sends the client code, store code, license text and the selected store's `fantasia`. A
    ''' returned table with zero columns counts as failure, and no message is shown for it.
    ''' </summary>
    Function grava_servidor() As Boolean

        grava_servidor = False

        Try
            Rotinas.exibir_aguardando()

            Dim objWeb As New LordaNor.webAdmLordaNor.AdmServiceNVSoapClient
            objWeb.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)

            tbListaLicenca = objWeb.webvelmerex_ativacao_loja(tbControle.Rows(0).Item("codigocliente"), wn_codigoloja, TextEdit1.Text, frmLojasLicencas.tbloja.Rows(wn_linhadev(frmLojasLicencas.GridView1)).Item("fantasia"))

            If tbListaLicenca.Columns.Count = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        Finally
            Rotinas.fechar_aguardando()

        End Try

    End Function

    ''' <summary>
    ''' Exceptions from either service are swallowed and only flip the return value to False, which
    ''' is then reported as a generic connection message. A service reply whose row 0 has `vf` False
    ''' is shown using its `mensagem` field.
    ''' </summary>
    Function grava_local() As Boolean

        grava_local = True

        Dim ds As New DataTable

        Dim dt As New DataTable("licencas")
        ' `Copy` replaces the freshly named table, so `dt` takes on the structure, data and name
        ' of `tbListaLicenca`.
        dt = tbListaLicenca.Copy

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()

                ds = WebServiceLocal.frmAtivaLoja_GravaLocal(wn_wregcliente, wn_codigoloja, dt)

            Catch ex As Exception
                grava_local = False

            Finally
                Rotinas.fechar_aguardando()

            End Try
        Else
            Try
                Rotinas.exibir_aguardando()

                Dim wsWeb As New lordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsWeb = Rotinas.criar_obj_web(0)
                ds = wsWeb.frmAtivaLoja_GravaLocal(wn_wregcliente, wn_codigoloja, dt)

            Catch ex As Exception
                grava_local = False

            Finally
                Rotinas.fechar_aguardando()

            End Try
        End If

        If Not grava_local Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If ds.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(ds.Rows(0).Item("mensagem"))
            Return False
        End If

        '-- atualizo a tabela de lojas para marcar que a loja está ativa
        Dim dr As DataRow = frmLojasLicencas.tbloja.Rows(wn_linhadev(frmLojasLicencas.GridView1))
        dr.Item("ativo") = 1
        ' `AcceptChanges` commits every pending change in `tbloja`, so the edited row reads as
        ' unchanged afterwards.
        frmLojasLicencas.tbloja.AcceptChanges()
        dr = Nothing

        Return True

    End Function

    ''' <summary>
    ''' The license is checked first locally (non-empty after trimming, and passes
    ''' `Valida_licenca`), then remotely. A row with `cod_cliente` equal to the client, `cod_tipo` 2
    ''' and `codigoloja` 15 is rejected as already used. Only `codigoloja` 0 passes.
    ''' </summary>
    Function consiste_campos() As Boolean

        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o número da Licença.")
            TextEdit1.Focus()
            Return False
        End If

        If Not Rotinas.Valida_licenca(TextEdit1.Text) Then
            Rotinas.mensagem("Atenção!", "Número de Licença inválido.")
            TextEdit1.Focus()
            Return False
        End If

        '-- realizo a conferencia pela WEB pra verificar se a licença já está sendo utilizada

        Try
            Rotinas.exibir_aguardando()

            Dim objWeb As New LordaNor.webAdmLordaNor.AdmServiceNVSoapClient
            objWeb.Endpoint.Address = New EndpointAddress(VariaveisPublicas.wc_cnWebVelmerex)
            tbLicenca = objWeb.webvelmerex_verifica_licenca_disponivel(TextEdit1.Text)

            ' The shared `wl_try` flag carries the outcome of the web call past the Try block.
            VariaveisPublicas.wl_try = True

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            VariaveisPublicas.wl_try = False

        Finally
            Rotinas.fechar_aguardando()
        End Try

        If Not VariaveisPublicas.wl_try Then
            Return False
        End If

        If tbLicenca.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "A Licença informada não está cadastrada.")
            Return False
        End If

        Dim drLicenca As DataRow = tbLicenca.Rows(0)
        If drLicenca.Item("cod_cliente") <> tbControle.Rows(0).Item("codigocliente") Then
            Rotinas.mensagem("Atenção!", "Esta Licença não pertence a este cliente.")
            Return False
        End If

        If drLicenca.Item("cod_tipo") <> 2 Then
            Rotinas.mensagem("Atenção!", "Esta Licença não é do tipo correto para ativar uma loja.")
            Return False
        End If

        If drLicenca.Item("codigoloja") <> 0 Then
            Rotinas.mensagem("Atenção!", "Esta Licença já foi utilizada para ativação de loja.")
            Return False
        End If

        drLicenca = Nothing
        Return True

    End Function

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' A True result from `so_numeros_dev` marks the key as handled, which discards the
        ' keystroke.
        e.Handled = Rotinas.so_numeros_dev(e, TextEdit1)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        stConexaoVelmerex.tipoinclusaolicenca = 1
        frmPacoteLicencas.ShowDialog()
    End Sub
End Class
