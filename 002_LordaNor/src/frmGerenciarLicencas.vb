' Lets a user manage the licenses of the store selected on the store-list form. On load it reads
' that store's row and loads the control, status and license tables from the back-office service,
' then fetches the store's license list from a separate administrative web service into GridView1.
' Each action checks the selected grid row and asks for confirmation. It then writes to the
' administrative service first and to the back-office service second, and sets the shared
' wl_confirma flag on success. Back-office calls go through WebServiceLocal when wc_tipoacesso is
' "D" and through a SOAP client otherwise, and carrega_dataset must run before anything that reads
' tbcontrole.Rows(0).
Imports System.ServiceModel
Imports DevExpress.XtraNavBar
Public Class frmGerenciarLicencas
    ''' <summary>
    ''' Code of the store being managed, copied from the selected store row on load and sent with
    ''' every license query and store-wide operation.
    ''' </summary>
    Dim wn_codigoloja As Integer
    ''' <summary>
    ''' License rows returned by the administrative service and shown in GridView1, so row indexes
    ''' taken from GridView1 are used directly against this table.
    ''' </summary>
    Dim tbLicencas As New DataTable
    ''' <summary>
    ''' Control table; only the codigocliente of its first row is read here, to identify the client
    ''' to the administrative service.
    ''' </summary>
    Public tbcontrole As New DataTable
    Dim tbstatus_geral As New DataTable
    ''' <summary>
    ''' Back-office license records filtered by cod_loja; a copy of the whole table is sent when the
    ''' store is closed.
    ''' </summary>
    Dim tblicenca As New DataTable
    Private Sub frmGerenciarLicencas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim drloja As DataRow
        ' The store comes from whichever row is selected in the store-list form's grid, so that
        ' form's selection must stay on the same store; navFecharLoja and grava_local read that
        ' same row again later.
        drloja = frmLojasLicencas.tbloja.Rows(Rotinas.wn_linhadev(frmLojasLicencas.GridView1))
        LabelControl1.Text = drloja("fantasia")
        LabelControl2.Text = drloja("siglaloja")

        wn_codigoloja = drloja("codigo")
        drloja = Nothing

        ' Loading happens in two stages because carrega_licencas_loja needs tbcontrole's first
        ' row; if either stage fails the form is disposed, and buttons are enabled or disabled
        ' only after both succeed.
        If carrega_dataset() Then
            If Not carrega_licencas_loja() Then
                Me.Dispose()
            Else
                Rotinas.liberar_bloquear_botoes(NavBarControl1)
            End If

        Else
            Me.Dispose()
        End If


    End Sub
    ''' <summary>
    ''' Returns True only when all three tables come back with rows; an empty table or an exception
    ''' shows an error and returns False. With no declared return type the result is an Object that
    ''' callers test as a Boolean.
    ''' </summary>
    Function carrega_dataset()
        tbcontrole.Rows.Clear()
        tbstatus_geral.Rows.Clear()
        tblicenca.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' "D" selects WebServiceLocal; any other access type gets a SOAP client from
            ' Rotinas.criar_obj_web(0) with the same calls and arguments.
            If wc_tipoacesso = "D" Then
                tbcontrole = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tblicenca = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "licenca", "codigo", "cod_loja", wn_codigoloja)
            Else
                Dim vSql As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vSql = Rotinas.criar_obj_web(0)
                tbcontrole = vSql.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
                tbstatus_geral = vSql.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tblicenca = vSql.carrega_cadastro_padrao_int(wn_wregcliente, "licenca", "codigo", "cod_loja", wn_codigoloja)

            End If

            Rotinas.fechar_aguardando()
            ' Or evaluates all three checks, and any empty table fails the whole load, so a store
            ' with no back-office license records cannot open this form.
            If Rotinas.tb_Vazia(tbcontrole) Or Rotinas.tb_Vazia(tbstatus_geral) Or Rotinas.tb_Vazia(tblicenca) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The service calls replace the table references, so the binding sources are pointed
            ' at the returned tables only after they are known to hold rows.
            controleBindingSource.DataSource = tbcontrole
            StatusgeralBindingSource.DataSource = tbstatus_geral
            licencaBindingSource.DataSource = tblicenca
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reloads only the back-office license records for this store, for the refresh action and
    ''' after adding licenses. Empty results and exceptions are handled as in carrega_dataset.
    ''' </summary>
    Function carrega_dataset_licencas()
        tblicenca.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tblicenca = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "licenca", "codigo", "cod_loja", wn_codigoloja)
            Else
                Dim vSql As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vSql = Rotinas.criar_obj_web(0)
                tblicenca = vSql.carrega_cadastro_padrao_int(wn_wregcliente, "licenca", "codigo", "cod_loja", wn_codigoloja)

            End If

            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tblicenca) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            licencaBindingSource.DataSource = tblicenca
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fetches the store's license list from the administrative service, whose endpoint is set at
    ''' runtime from wc_cnWebVelmerex. Any exception gives a fixed message and False, and Finally
    ''' closes the wait indicator on both paths.
    ''' </summary>
    Function carrega_licencas_loja() As Boolean
        Try
            Rotinas.exibir_aguardando()
            Dim vSql_velmerex As New webAdmLordaNor.AdmServiceNVSoapClient
            vSql_velmerex.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            ' If carrega_dataset has not filled tbcontrole, Rows(0) throws and the Catch reports
            ' it as the generic server message.
            tbLicencas = vSql_velmerex.webvelmerex_licencas_da_loja(tbcontrole.Rows(0)("codigocliente"), wn_codigoloja)
            LicencasBindingSource.DataSource = tbLicencas
            Return True
        Catch ex As Exception
            Rotinas.erro_comum("Não foi possível acessar o Servidor Velmerex.")
            Return False
        Finally
            Rotinas.fechar_aguardando()
        End Try
    End Function

    ''' <summary>
    ''' Cancels one station license. Finished licenses are refused first, then store-type licenses
    ''' (cod_tipo 2), then two confirmations are required. The back-office write runs only if the
    ''' administrative cancellation succeeded.
    ''' </summary>
    Private Sub navCancelarLicenca_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCancelarLicenca.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        Dim drlicenca As DataRow
        drlicenca = tbLicencas.Rows(Rotinas.wn_linhadev(GridView1))

        If drlicenca("finalizada") = True Then
            Rotinas.mensagem("Atenção!", "Esta licença não está mais em uso. Não pode ser cancelada.")
        ElseIf drlicenca("cod_tipo") = 2 Then
            Rotinas.mensagem("Atenção!", "Licenças de loja não podem ser canceladas. Apenas com o fechamento total da loja.")

        ElseIf Not Rotinas.confirma("Atenção!", "A licença " & drlicenca("nlicenca") & " sera cancelada e a estação na loja não irão mais funcionar. Tem certeza que deseja cancelar a licença ?") Then
            Exit Sub
        ElseIf Not Rotinas.confirma("Atenção!", "Confirma CANCELAMENTO DA LICENÇA ?") Then
            Exit Sub
        Else
            ' If the administrative cancellation succeeds but grava_licenca_local returns False,
            ' the method exits without touching the row, so the grid keeps its old values until it
            ' is refreshed.
            If Not grava_licenca_servidor(drlicenca("codigo")) Then
                Rotinas.erro_comum("Não foi possível cancelar a licença. Verifique sua conexão com a internet e tente novamente mais tarde.")
                Exit Sub
            Else
                If Not grava_licenca_local(drlicenca("nlicenca"), "2225") Then
                    Exit Sub
                Else
                    ' Marks the grid row as finished with today's date so the display reflects the
                    ' cancellation without reloading; these edits are not sent to either service.
                    drlicenca("finalizada") = 1
                    drlicenca("dtfinal") = Today
                    drlicenca = Nothing
                    Rotinas.mensagem("Cancelamento Licença", "Licença cancelada com sucesso!")
                    wl_confirma = True
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Validation writes only to the back-office service, and the administrative service is not
    ''' called. Licenses in use, cancelled, or of store type 2 are rejected, in that order, before
    ''' confirmation.
    ''' </summary>
    Private Sub navValidar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navValidar.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        Dim drlicenca As DataRow
        drlicenca = tbLicencas.Rows(Rotinas.wn_linhadev(GridView1))

        If drlicenca("emuso") = True Then
            Rotinas.mensagem("Atenção!", "Esta licença está em uso. Não pode ser validada.")
            Exit Sub
        ElseIf drlicenca("finalizada") = True Then
            Rotinas.mensagem("Atenção!", "Esta licença está cancelada. Não pode ser validada.")
            Exit Sub
        ElseIf drlicenca("cod_tipo") = 2 Then
            Rotinas.mensagem("Atenção!", "Licenças de loja não podem ser validadas.")
            Exit Sub
        ElseIf Not Rotinas.confirma("Atenção!", "Confirma validação da licença ?") Then
            Exit Sub
        End If

        ' The second argument is passed as a string key to the back-office routine; cancellation
        ' passes "2225" and validation passes "6971".
        If Not grava_licenca_local(drlicenca("nlicenca"), "6971") Then
            Exit Sub
        Else
            ' No column of the grid row changes here, so the display keeps its old values until
            ' Atualizar reloads.
            drlicenca = Nothing
            Rotinas.mensagem("Validação Licença", "Licença validada com sucesso!")
            wl_confirma = True
        End If

    End Sub

    ''' <summary>
    ''' Approval refuses licenses in use or with aprovada other than 0, then writes to the
    ''' administrative service and the back-office in that order. Each helper reads the selected
    ''' grid row again rather than receiving drlicenca.
    ''' </summary>
    Private Sub navAprovar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAprovar.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        Dim drlicenca As DataRow
        drlicenca = tbLicencas.Rows(Rotinas.wn_linhadev(GridView1))

        If drlicenca("emuso") = True Then
            Rotinas.mensagem("Atenção!", "Esta licença está em uso. Não pode ser validada.")
            Exit Sub
        ElseIf drlicenca("aprovada") <> 0 Then
            Rotinas.mensagem("Atenção!", "Esta licença já foi aprovada.")
            Exit Sub
        ElseIf Not Rotinas.confirma("Atenção!", "Confirma aprovação da licença ?") Then
            Exit Sub
        End If

        If Not grava_servidor_aprovacao() Then
            Exit Sub
        End If

        If Not grava_local_aprovacao() Then
            Exit Sub
        End If

        drlicenca = Nothing
        Rotinas.mensagem("Aprovação de Licença", "Licença aprovada com sucesso!")
        wl_confirma = True

    End Sub

    Private Sub navAtualizar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' The administrative license list is reloaded only if the back-office reload succeeded;
        ' tbcontrole and tbstatus_geral are not reloaded.
        If carrega_dataset_licencas() Then carrega_licencas_loja()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid with a title built from the store name and sigla labels and the client
        ' registration number.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1,
                                    "Licenças Loja: " & LabelControl1.Text &
                                    " - Sigla: " & LabelControl2.Text &
                                    " - Registro: " & wn_registrocliente, True)
    End Sub

    ''' <summary>
    ''' Closes the whole store. The row check is made on this form's license grid, but the store row
    ''' is read again from the store-list grid. Inactive stores (ativo 0) are refused; after two
    ''' confirmations the administrative service closes the store, grava_local saves to the
    ''' back-office and marks the store inactive, and the form is disposed.
    ''' </summary>
    Private Sub navFecharLoja_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFecharLoja.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        Dim drloja As DataRow
        drloja = frmLojasLicencas.tbloja.Rows(Rotinas.wn_linhadev(frmLojasLicencas.GridView1))

        If drloja("ativo") = 0 Then
            Rotinas.mensagem("Atenção!", "Loja inativa não pode ser fechada.")
        ElseIf Not Rotinas.confirma("Atenção!", "Todas as licenças pertencentes a loja " & LabelControl1.Text & " serão canceladas e as estações na loja não irão mais funcionar. Tem certeza que deseja FECHAR A LOJA ?") Then
            Exit Sub
        ElseIf Not Rotinas.confirma("Atenção!", "Confirma FECHAMENTO DEFINITIVO DA LOJA ?") Then
            Exit Sub
        Else
            If Not grava_servidor() Then
                Rotinas.erro_comum("Não foi possível fazer o fechamento da loja. Verifique sua conexão com a internet e tente novamente mais tarde.")
                Exit Sub
            Else
                If Not grava_local() Then
                    Exit Sub
                Else
                    Rotinas.mensagem("Fechamento Loja", "Loja fechado com sucesso!")
                    wl_confirma = True
                    Me.Dispose()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns the administrative service's own Boolean for cancelling the given license code;
    ''' exceptions become an error message and False.
    ''' </summary>
    Function grava_licenca_servidor(wn_codigolicenca As Integer) As Boolean
        Try
            Rotinas.exibir_aguardando()

            Dim vSql_velmerex As New webAdmLordaNor.AdmServiceNVSoapClient
            vSql_velmerex.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            Return vSql_velmerex.webvelmerex_cancelar_licenca(wn_codigolicenca)

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        Finally
            Rotinas.fechar_aguardando()
        End Try
    End Function
    ''' <summary>
    ''' The result comes from the first row of the table returned by the back-office: column vf
    ''' signals success, and mensagem holds the error text shown on failure. Exceptions during the
    ''' call are not rethrown; they set wl_gravalocal to False and show a generic connection
    ''' message.
    ''' </summary>
    Function grava_licenca_local(wc_licenca As String, wc_chave As String) As Boolean  'gravar somente a licença cancelada ou validada
        Dim tbayuda As New DataTable, wl_gravalocal As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbayuda = WebServiceLocal.frmGerenciarLicencas_grava_licenca_local(wn_wregcliente, wc_licenca, wc_chave)
            Catch ex As Exception
                wl_gravalocal = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim vSql As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vSql = Rotinas.criar_obj_web(0)
                tbayuda = vSql.frmGerenciarLicencas_grava_licenca_local(wn_wregcliente, wc_licenca, wc_chave)
            Catch ex As Exception
                wl_gravalocal = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wl_gravalocal = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' Only an exception during the call counts as a connection failure; a reply is
            ' expected to carry at least one row.
            If tbayuda.Rows(0)("vf") = False Then
                Rotinas.erro_comum(tbayuda.Rows(0)("mensagem"))
                Return False
            Else
                Return True
            End If
        End If
    End Function
    ''' <summary>
    ''' Closes the store on the administrative service using the client code from tbcontrole and the
    ''' store code, and returns the service's Boolean as is.
    ''' </summary>
    Function grava_servidor() As Boolean
        Try
            Rotinas.exibir_aguardando()

            Dim vSql_velmerex As New webAdmLordaNor.AdmServiceNVSoapClient
            vSql_velmerex.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            Return vSql_velmerex.webvelmerex_fechar_loja(tbcontrole.Rows(0)("codigocliente"), wn_codigoloja)

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        Finally
            Rotinas.fechar_aguardando()
        End Try
    End Function
    Function grava_local() As Boolean
        Dim tbayuda As New DataTable, wl_gravalocal As Boolean = True
        ' The named table is replaced at once by DataTable.Copy of tblicenca, so the service
        ' receives a copy with tblicenca's structure and rows, separate from the bound table.
        Dim tblicenca_grava As New DataTable("licencas")
        tblicenca_grava = tblicenca.Copy

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbayuda = WebServiceLocal.frmGerenciarLicencas_GravaLocal(wn_wregcliente, wn_codigoloja, tblicenca_grava)
            Catch ex As Exception
                wl_gravalocal = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim vSql As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vSql = Rotinas.criar_obj_web(0)
                tbayuda = vSql.frmGerenciarLicencas_GravaLocal(wn_wregcliente, wn_codigoloja, tblicenca_grava)
            Catch ex As Exception
                wl_gravalocal = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If wl_gravalocal = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If tbayuda.Rows(0)("vf") = False Then
                Rotinas.erro_comum(tbayuda.Rows(0)("mensagem"))
                Return False
            Else
                ' On success the store's row in the list form is set to ativo 0 and AcceptChanges
                ' commits it. The list then shows the store as inactive, and a second close
                ' attempt is refused by the ativo check.
                Dim dr As DataRow = frmLojasLicencas.tbloja.Rows(Rotinas.wn_linhadev(frmLojasLicencas.GridView1))
                dr("ativo") = 0
                frmLojasLicencas.tbloja.AcceptChanges()
                dr = Nothing
                Return True

            End If
        End If
    End Function
    ''' <summary>
    ''' Sends the codigo of the currently selected license row to the administrative approval call
    ''' and returns the service's Boolean.
    ''' </summary>
    Function grava_servidor_aprovacao() As Boolean
        Try
            Rotinas.exibir_aguardando()

            Dim vSql_velmerex As New webAdmLordaNor.AdmServiceNVSoapClient
            vSql_velmerex.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            Return vSql_velmerex.webvelmerex_aprovar_licenca(tbLicencas.Rows(Rotinas.wn_linhadev(GridView1))("codigo"))

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        Finally
            Rotinas.fechar_aguardando()
        End Try
    End Function
    ''' <summary>
    ''' Reads nlicenca and cod_tipo from the selected row and sends them with the store code to the
    ''' back-office. The same success, message and connection-failure rules as grava_licenca_local
    ''' apply.
    ''' </summary>
    Function grava_local_aprovacao() As Boolean
        Dim tbayuda As New DataTable, wl_gravalocal As Boolean = True
        Dim wc_nlicenca As String
        Dim wn_cod_tipo As Integer
        Dim drlinha As DataRow
        drlinha = tbLicencas.Rows(Rotinas.wn_linhadev(GridView1))
        wc_nlicenca = drlinha("nlicenca")
        wn_cod_tipo = drlinha("cod_tipo")
        drlinha = Nothing

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbayuda = WebServiceLocal.frmGerenciarLicencas_grava_local_aprovacao(wn_wregcliente, wn_codigoloja, wc_nlicenca, wn_cod_tipo)
            Catch ex As Exception
                wl_gravalocal = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim vSql As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vSql = Rotinas.criar_obj_web(0)
                tbayuda = vSql.frmGerenciarLicencas_grava_local_aprovacao(wn_wregcliente, wn_codigoloja, wc_nlicenca, wn_cod_tipo)
            Catch ex As Exception
                wl_gravalocal = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wl_gravalocal = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If tbayuda.Rows(0)("vf") = False Then
                Rotinas.erro_comum(tbayuda.Rows(0)("mensagem"))
                Return False
            Else
                ' Setting aprovada to 1 in memory means a second approval of this row is refused
                ' by navAprovar's aprovada check without another reload.
                tbLicencas.Rows(Rotinas.wn_linhadev(GridView1))("aprovada") = 1
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Restricted to users whose stUsuario.descricao equals the literal in the check. After two
    ''' confirmations a single administrative call releases every license of the store; no
    ''' back-office write follows, and the form closes on success.
    ''' </summary>
    Private Sub navLiberarTodasLicencas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navLiberarTodasLicencas.LinkClicked

        If stUsuario.descricao <> "VELMEREX" Then
            Rotinas.mensagem("Atenção!", "Opção disponível apenas para suporte da Velmerex.")
            Exit Sub
        ElseIf Not Rotinas.confirma("Atenção!", "Todas as licenças pertencentes a loja " & LabelControl1.Text & " serão liberadas para nova configuração de Servidor de Loja. Deseja LIBERAR ?") Then
            Exit Sub
        ElseIf Not Rotinas.confirma("Atenção!", "Confirma LIBERAÇÃO DAS LICENÇAS ?") Then
            Exit Sub
        Else
            If Not liberar_todas_servidor() Then
                Rotinas.erro_comum("Não foi possível liberar as licenças. Verifique sua conexão com a internet e tente novamente mais tarde.")
                Exit Sub
            Else
                Rotinas.mensagem("Liberação", "Liberação efetuada com sucesso!")
                wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requires a valid selected license row and the same user restriction as the release-all
    ''' action. It sets tipoinclusaolicenca to 2 on shared state before opening frmPacoteLicencas
    ''' modally, then reloads both license tables whatever the dialog's outcome.
    ''' </summary>
    Private Sub navNovaLicença_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navNovaLicença.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        If stUsuario.descricao <> "VELMEREX" Then
            Rotinas.mensagem("Atenção!", "Opção disponível apenas para suporte da Velmerex.")
            Exit Sub

        Else
            stConexaoVelmerex.tipoinclusaolicenca = 2
            frmPacoteLicencas.ShowDialog()
            If carrega_dataset_licencas() Then carrega_licencas_loja()
        End If

    End Sub
    ''' <summary>
    ''' Releases all licenses of the store on the administrative service, identified by the client
    ''' code from tbcontrole and the store code.
    ''' </summary>
    Function liberar_todas_servidor() As Boolean
        Try
            Rotinas.exibir_aguardando()

            Dim vSql_velmerex As New webAdmLordaNor.AdmServiceNVSoapClient
            vSql_velmerex.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            Return vSql_velmerex.webvelmerex_licencas_liberar_todas(tbcontrole.Rows(0)("codigocliente"), wn_codigoloja)

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        Finally
            Rotinas.fechar_aguardando()
        End Try
    End Function
    ''' <summary>
    ''' Closes the form by disposing it, leaving wl_confirma as it is.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
