' Loads the startup settings for the main form and adapts its ribbon to that data, to the
' logged-in user and to the client registration. carregar_dataset fetches the control, parameter,
' digital, marketplace and marketplace-stock tables, either through WebServiceLocal or through a
' SOAP client from criar_obj_web(0) depending on wc_tipoacesso. It then binds them to the form and
' fills the shared stMarketPlace, stDigital and stFormulario structures. padroes_de_tela derives
' the form size from the screen's working area. visual_login with "IN" first fills the
' Personalizado page through carregar_personalizado, itens_personalizado and item_ribbon_tag, then
' shows or hides client-specific ribbon items by wn_registrocliente.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Net.NetworkInformation
Imports System.Threading
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors

Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm


#Region "  === Funções Locais1 ==="

    ''' <summary>
    ''' Returns True only when the five tables arrive non-empty and every setting is applied. Each
    ''' later step reads Rows(0), so each table is treated as a single settings row. Any exception
    ''' closes the splash, shows its message and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tbDigital As New DataTable
        Dim tbMarketPlace As New DataTable
        Dim tbEstoque_mp_ini As New DataTable

        ' Selects this machine's row in computadores when it is flagged to handle marketplace
        ' stock. Single quotes in the machine name are doubled so the name stays inside the SQL
        ' literal.
        Dim wc_query_me = "select codigo from computadores where (mensagemestoquemp=1 and nome='" & Replace(stUsuario.maquina, "'", "''") & "')"
        ' Used when mp_parametros has no computador_estoque column, with 0 passed as the integer
        ' argument of carrega_cadastro_query_int.
        Dim wc_qyery_ens = "select codigo from computadores where codigo=@pvalor"

        ' These form-level tables are cleared here and then replaced by the tables the service
        ' returns.
        tbControle.Rows.Clear()
        tbParametros.Rows.Clear()
        tbDigital.Rows.Clear()

        Try
            Dim wl_encontrou As Boolean
            ' "D" routes every load through WebServiceLocal, and any other value goes through the
            ' retaguarda SOAP client. Both branches make the same calls in the same order, so a
            ' change to one must be repeated in the other.
            If wc_tipoacesso = "D" Then
                tbControle = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "parametros", "codigo")
                tbDigital = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "digital_parametros", "codigo")
                tbMarketPlace = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                If tbMarketPlace.Columns.Contains("computador_estoque") Then
                    ' Rows(0) is read before the emptiness check further down. An mp_parametros
                    ' table that has this column but no rows therefore raises here, and the Catch
                    ' turns that into False.
                    If IsDBNull(tbMarketPlace.Rows(0).Item("computador_estoque")) Then
                        ' A null computador_estoque sends 0 as the integer argument; otherwise the
                        ' column's value is converted with CInt and sent.
                        tbEstoque_mp_ini = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, wc_query_me, 0)
                    Else
                        tbEstoque_mp_ini = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, wc_query_me, CInt(tbMarketPlace.Rows(0).Item("computador_estoque")))
                    End If
                Else
                    tbEstoque_mp_ini = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, wc_qyery_ens, 0)
                End If
            Else
                Dim webservicepadrao = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client returned by criar_obj_web(0) is the one that performs all the calls
                ' in this branch.
                webservicepadrao = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbControle = webservicepadrao.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
                tbParametros = webservicepadrao.carrega_cadastro_padrao(wn_wregcliente, "parametros", "codigo")
                tbDigital = webservicepadrao.carrega_cadastro_padrao(wn_wregcliente, "digital_parametros", "codigo")
                tbMarketPlace = webservicepadrao.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                If tbMarketPlace.Columns.Contains("computador_estoque") Then
                    If IsDBNull(tbMarketPlace.Rows(0).Item("computador_estoque")) Then
                        tbEstoque_mp_ini = webservicepadrao.carrega_cadastro_query_int(wn_wregcliente, wc_query_me, 0)
                    Else
                        tbEstoque_mp_ini = webservicepadrao.carrega_cadastro_query_int(wn_wregcliente, wc_query_me, CInt(tbMarketPlace.Rows(0).Item("computador_estoque")))
                    End If
                Else
                    tbEstoque_mp_ini = webservicepadrao.carrega_cadastro_query_int(wn_wregcliente, wc_qyery_ens, 0)
                End If
            End If

            ' Or evaluates every tb_Vazia call, and any single empty table aborts. This path
            ' closes the waiting screen, whereas the Catch closes the splash.
            If tb_Vazia(tbControle) Or tb_Vazia(tbParametros) Or tb_Vazia(tbDigital) Or tb_Vazia(tbMarketPlace) Or tb_Vazia(tbEstoque_mp_ini) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbParametros.Rows(0).Item("marketplace") = True Then
                If tb_Vazia(tbMarketPlace) Then
                    fechar_aguardando()
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If
            End If

            ' mp_avancado and estoqueautomatico are optional columns; when a column is absent, its
            ' flag is set to False.
            If tbMarketPlace.Columns.Contains("mp_avancado") Then
                stMarketPlace.marketplaceavancado = CBool(tbMarketPlace.Rows(0).Item("mp_avancado"))
            Else
                stMarketPlace.marketplaceavancado = False
            End If

            If tbMarketPlace.Columns.Contains("estoqueautomatico") Then
                stMarketPlace.estoqueautomatico = CBool(tbMarketPlace.Rows(0).Item("estoqueautomatico"))
            Else
                stMarketPlace.estoqueautomatico = False
            End If

            ' The advanced group is enabled only when mp_avancado is true and bloqueioavancado is
            ' either false or absent. For example, with mp_avancado=1 and no bloqueioavancado
            ' column the group is enabled, but with bloqueioavancado=1 it stays disabled.
            grupoAvancado.Enabled = False
            If stMarketPlace.marketplaceavancado Then
                If tbMarketPlace.Columns.Contains("bloqueioavancado") Then
                    If tbMarketPlace.Rows(0).Item("bloqueioavancado") = False Then
                        grupoAvancado.Enabled = True
                    End If
                Else
                    grupoAvancado.Enabled = True
                End If
            End If

            ' The binding sources feed the form's bound controls from the freshly loaded tables.
            controleBindingSource.DataSource = tbControle
            ParametrosBindingSource.DataSource = tbParametros
            stFormulario.TipoExportarGrid = tbParametros.Rows(0).Item("tipoexportargrid")

            ' The three digital flags are taken from the first row of digital_parametros and
            ' converted with CBool.
            stDigital.fotosonline = CBool(tbDigital.Rows(0).Item("flagfotos"))
            stDigital.pagaronline = CBool(tbDigital.Rows(0).Item("flagpagar"))
            stDigital.funcionariosonline = CBool(tbDigital.Rows(0).Item("flagfuncionarios"))

            ' wl_encontrou records whether at least one of the eight attribute captions holds a
            ' user-defined name.
            wl_encontrou = False

            ' The marketplace section runs only when parametros.marketplace is true. Otherwise the
            ' attribute captions, their visibility, the stored credentials and the stock timer are
            ' left as they were.
            If tbParametros.Rows(0).Item("marketplace") = True Then
                With tbMarketPlace.Rows(0)
                    ribatrib01.Caption = CStr(.Item("nomeatrib01"))
                    ribatrib02.Caption = CStr(.Item("nomeatrib02"))
                    ribatrib03.Caption = CStr(.Item("nomeatrib03"))
                    ribatrib04.Caption = CStr(.Item("nomeatrib04"))
                    ribatrib05.Caption = CStr(.Item("nomeatrib05"))
                    ribatrib06.Caption = CStr(.Item("nomeatrib06"))
                    ribatrib07.Caption = CStr(.Item("nomeatrib07"))
                    ribatrib08.Caption = CStr(.Item("nomeatrib08"))

                    ' A caption counts as undefined when its first eight characters are "Atributo"
                    ' or it equals "Não Definido". For example, "Atributo 3" is hidden, while
                    ' "Cor" is shown and sets wl_encontrou.
                    If Mid(ribatrib01.Caption, 1, 8) = "Atributo" Or ribatrib01.Caption = "Não Definido" Then
                        ribatrib01.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib01.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib02.Caption, 1, 8) = "Atributo" Or ribatrib02.Caption = "Não Definido" Then
                        ribatrib02.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib02.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib03.Caption, 1, 8) = "Atributo" Or ribatrib03.Caption = "Não Definido" Then
                        ribatrib03.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib03.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib04.Caption, 1, 8) = "Atributo" Or ribatrib04.Caption = "Não Definido" Then
                        ribatrib04.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib04.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib05.Caption, 1, 8) = "Atributo" Or ribatrib05.Caption = "Não Definido" Then
                        ribatrib05.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib05.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib06.Caption, 1, 8) = "Atributo" Or ribatrib06.Caption = "Não Definido" Then
                        ribatrib06.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib06.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib07.Caption, 1, 8) = "Atributo" Or ribatrib07.Caption = "Não Definido" Then
                        ribatrib07.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib07.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    If Mid(ribatrib08.Caption, 1, 8) = "Atributo" Or ribatrib08.Caption = "Não Definido" Then
                        ribatrib08.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribatrib08.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    ' The Atributos item is hidden only when all eight attribute items were
                    ' hidden.
                    If wl_encontrou = False Then
                        ribAtributos.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Else
                        ribAtributos.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        wl_encontrou = True
                    End If

                    ' The API credentials are copied into stMarketPlace for use by the marketplace
                    ' code.
                    stMarketPlace.clienteid = CStr(.Item("pt_clientid"))
                    stMarketPlace.clientsecret = CStr(.Item("pt_clientsecret"))
                    stMarketPlace.apiuser = CStr(.Item("pt_apiuser"))
                    stMarketPlace.apisecret = CStr(.Item("pt_apisecret"))

                    ' The stock timer starts and verificacao_comunicacao runs only when advanced
                    ' mode and automatic stock are both on and the stock query returned at least
                    ' one row.
                    If stMarketPlace.marketplaceavancado And stMarketPlace.estoqueautomatico Then
                        If tbEstoque_mp_ini.Rows.Count <> 0 Then
                            timerEstoqueMP.Enabled = True
                            Call verificacao_comunicacao()
                        End If
                    End If

                End With
            End If

            Return True
        Catch ex As Exception
            fechar_splash()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns True without performing any check.
    ''' </summary>
    Function valida_licenca() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Width is 1000 below 1050, the working width minus 50 from 1050 to 1499, and 1500 above that.
    ''' For example, 1366 gives 1316. Height follows the same pattern with 780/910: 768 gives 700,
    ''' 900 gives 850, and 1040 gives 900. Always returns True.
    ''' </summary>
    Function padroes_de_tela() As Boolean
        Dim work = SystemInformation.WorkingArea.Width
        Dim whight = SystemInformation.WorkingArea.Height

        If work < 1050 Then
            wn_widthform = 1000
        Else
            If work >= 1050 And work < 1500 Then
                wn_widthform = work - 50
            Else
                wn_widthform = 1500
            End If
        End If

        If whight < 780 Then
            wn_heightform = 700
        Else
            If whight >= 780 And whight < 910 Then
                wn_heightform = whight - 50
            Else
                wn_heightform = 900
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only "IN" changes anything: it loads the personal menu and sets per-user and per-client
    ''' visibility. "OUT" and any other value leave the ribbon untouched, and the function always
    ''' returns True.
    ''' </summary>
    Function visual_login(wc_tipo As String) As Boolean
        Select Case wc_tipo
            Case "IN"
                carregar_personalizado()

                ' The VELMEREX entries appear only for a user whose description equals "VELMEREX".
                If stUsuario.descricao = "VELMEREX" Then
                    ribVELMEREX.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    ribNappCadastrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Else
                    ribVELMEREX.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    ribNappCadastrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If

                ' Each Select shows its item only for the registration codes it lists and hides it
                ' for every other code. Several items share codes, so adding a client may mean
                ' editing more than one block.
                Select Case wn_registrocliente
                    Case 1234567, 2043580, 5000890, 5001609
                        ribDraveVex01.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Case Else
                        ribDraveVex01.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End Select
                Select Case wn_registrocliente
                    Case 1234567, 2048620, 5000890, 5001609
                        ribPaulistanas01.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Case Else
                        ribPaulistanas01.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End Select
                Select Case wn_registrocliente
                    Case 1234567, 2054000, 5000890, 5001609
                        ribVendasGrupoZenmetec.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Case Else
                        ribVendasGrupoZenmetec.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End Select
                ' These two items are toggled through Visible rather than Visibility.
                Select Case wn_registrocliente
                    Case 1234567, 2041960, 5001609
                        ribfolhaPagamento.Visible = True
                        ribfolhaPagamentoApoio.Visible = True
                    Case Else
                        ribfolhaPagamento.Visible = False
                        ribfolhaPagamentoApoio.Visible = False
                End Select
                Select Case wn_registrocliente
                    Case 2052490
                        ribEstoqueDrasalin.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Case Else
                        ribEstoqueDrasalin.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End Select
                Select Case wn_registrocliente
                    Case 2077051
                        ribPlanilhaVersao.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Case Else
                        ribPlanilhaVersao.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End Select
                Select Case wn_registrocliente
                    Case 2054000
                        cmdMassaDadosZenmetec.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Case Else
                        cmdMassaDadosZenmetec.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End Select
            Case "OUT"
            Case Else

        End Select

        Return True
    End Function

    ''' <summary>
    ''' Puts on the Personalizado page, in the menu's order, the ribbon items of the personal menu
    ''' that the login loaded (dsAcesso "acesso_personalizado"; cod_acessoprincipal is the item's
    ''' Tag). The page has 15 places, ribP01 to ribP15; each copies its item's caption and Tag, so
    ''' the user's rights disable it as they disable the item.
    ''' </summary>
    Function carregar_personalizado() As Boolean
        ' wn_item counts the places already filled, and it is also the index of the next free
        ' place in ribP.
        Dim ribP() As DevExpress.XtraBars.BarButtonItem = itens_personalizado()
        Dim wn_item As Integer = 0
        ' The existing links are cleared first so that running this again does not add the same
        ' places twice.
        RibbonPageGroup42.ItemLinks.Clear()
        For Each dr As DataRow In dsAcesso.Tables("acesso_personalizado").Rows
            ' Once all 15 places are used, the remaining menu rows are ignored.
            If wn_item > ribP.Length - 1 Then Exit For
            Dim item As DevExpress.XtraBars.BarItem = item_ribbon_tag(dr.Item("cod_acessoprincipal"))
            ' A code with no matching ribbon item is skipped without using up a place, so the
            ' filled places stay contiguous. For example, rows A, X (no match) and B give ribP01=A
            ' and ribP02=B.
            If item IsNot Nothing Then
                ribP(wn_item).Caption = item.Caption
                ribP(wn_item).Tag = item.Tag
                RibbonPageGroup42.ItemLinks.Add(ribP(wn_item))
                wn_item += 1
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns the 15 places in fixed order. carregar_personalizado fills them in this order, and
    ''' item_ribbon_tag uses the same set to exclude them.
    ''' </summary>
    Function itens_personalizado() As DevExpress.XtraBars.BarButtonItem()
        Return {ribP01, ribP02, ribP03, ribP04, ribP05, ribP06, ribP07, ribP08, ribP09, ribP10, ribP11, ribP12, ribP13, ribP14, ribP15}
    End Function

    ' The ribbon item (not one of the Personalizado page's) whose Tag is the given access code.
    Function item_ribbon_tag(ByVal wo_tag As Object) As DevExpress.XtraBars.BarItem
        Dim ribP() As DevExpress.XtraBars.BarButtonItem = itens_personalizado()
        For Each item As DevExpress.XtraBars.BarItem In ribGeral.Items
            ' The places are excluded because, after an earlier load, they carry copied Tags and
            ' would otherwise match themselves. Tags are compared as strings, so a numeric 12
            ' matches "12", and the first match in ribGeral.Items order wins.
            If Array.IndexOf(ribP, item) < 0 AndAlso CStr(item.Tag) = CStr(wo_tag) Then Return item
        Next
        Return Nothing
    End Function

#End Region


End Class
