' Reconciles installment settlements listed in a semicolon-separated "Bordero_" return file
' against receivables held on the server, then writes the matched ones off. Loading the form fills
' dsTabelas with lookup tables, including the store mapping, stores, payment forms, accounts and
' tolerance. Reading a file parses each data line into tbParcelas and resolves the store once,
' from the first data line. Comparing sends pending rows to the server and merges back installment
' codes, expected values and statuses; writing off sends the rows marked ready. The navigation
' links enforce the order read, compare, write off, and each server call goes to a local service
' object when the access mode is "D" and to a SOAP client otherwise.
Imports System.IO
Imports System.Text

Public Class frmCO_BaixaParcelasArquivo
    ''' <summary>
    ''' Store code resolved from the file's first data line and applied to every row of that file;
    ''' zero means not resolved yet, so clearing it forces the next file to resolve its own store.
    ''' </summary>
    Private wn_codigoloja As Integer
    ''' <summary>
    ''' Processing date taken from the file name; it is only shown next to the file path in
    ''' lblArquivo.
    ''' </summary>
    Private wd_dataarquivo As Date

    ''' <summary>
    ''' Lookup tables returned by the server, addressed by the names requested in carregar_dataset,
    ''' such as "co_admloja", "loja" and "co_tolerancia".
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Status lookup bound to the grid; its codes are the values stored in cod_statusauxiliar of
    ''' each parcel row.
    ''' </summary>
    Private tbStatus As New DataTable
    ''' <summary>
    ''' Parcels read from the file, then enriched by the comparison; the write-off sends only the
    ''' rows whose status is 1.
    ''' </summary>
    Public tbParcelas As New dsConciliacao.baixa_parcelasDataTable
    ''' <summary>
    ''' Statement table whose columns are rebuilt in carregar_dataset; it is passed unchanged to the
    ''' server call of the write-off.
    ''' </summary>
    Public tbExtrato As New DataTable("extrato")

    Private Sub frmCO_BaixaParcelasArquivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wn_codigoloja = 0
        lblLoja.Text = ""
        lblArquivo.Text = ""
        navComprarar.Enabled = False
        navBaixar.Enabled = False

        ' Both parcel tables start empty, so rows left over from an earlier use of the form are
        ' not shown or sent again.
        DsConciliacao.baixa_parcelas.Rows.Clear()
        tbParcelas.Rows.Clear()

        ' If the lookup tables cannot be loaded, the form is disposed at once, because parsing
        ' needs "co_admloja" and "co_tolerancia".
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        ' Columns are added only on the first call, but the rows are rebuilt on every call, so
        ' calling this again never duplicates the six statuses.
        If tbStatus.Columns.Count = 0 Then
            tbStatus.Columns.Add("codigo", GetType(Integer))
            tbStatus.Columns.Add("descricao", GetType(String))
        End If

        tbStatus.Rows.Clear()
        ' Codes 0 to 5 follow the order used by the rest of the form: 0 is read from the file, 4
        ' is cancelled in the file, and 1, 2 and 5 come from the server comparison.
        tbStatus.Rows.Add()
        tbStatus.Rows(0)("codigo") = 0
        tbStatus.Rows(0)("descricao") = "PENDENTE"
        tbStatus.Rows.Add()
        tbStatus.Rows(1)("codigo") = 1
        tbStatus.Rows(1)("descricao") = "PRONTO P/ BAIXA"
        tbStatus.Rows.Add()
        tbStatus.Rows(2)("codigo") = 2
        tbStatus.Rows(2)("descricao") = "JÁ BAIXADO"
        tbStatus.Rows.Add()
        tbStatus.Rows(3)("codigo") = 3
        tbStatus.Rows(3)("descricao") = "NÃO ENCONTRADO"
        tbStatus.Rows.Add()
        tbStatus.Rows(4)("codigo") = 4
        tbStatus.Rows(4)("descricao") = "CANCELADO CREDSYSTEM"
        tbStatus.Rows.Add()
        tbStatus.Rows(5)("codigo") = 5
        tbStatus.Rows(5)("descricao") = "CANCELADO LORDANOR"

        ' Clearing the columns first lets a repeated call redefine the statement table without an
        ' error about duplicate column names.
        If tbExtrato.Columns.Count <> 0 Then
            tbExtrato.Columns.Clear()
        End If

        tbExtrato.Columns.Add("cod_pagto", GetType(Integer))
        tbExtrato.Columns.Add("cod_grupo", GetType(Integer))
        tbExtrato.Columns.Add("cod_conta", GetType(Integer))
        tbExtrato.Columns.Add("descricao", GetType(String))
        tbExtrato.Columns.Add("valor", GetType(Decimal))

        'STATUS
        StatusbaixaBindingSource.DataSource = tbStatus

        'carregar outros dados
        '---------------------------------------------------------------
        Dim tb As New dsApoio.TabelasSelectDataTable

        ' Each call queues one table request in tb; the whole batch is sent in a single server
        ' call below.
        inserir_pedido_select(tb, "co_admloja", "co_admloja", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "venda_pagto", "venda_pagto", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "venda_pagtogrupo", "venda_pagtogrupo", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "cp_contacorrente", "cp_contacorrente", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "co_tolerancia", "co_tolerancia", "*", "", 0, "", 0, "codigo", "", "")

        ' Old tables are dropped first, so a failed load cannot leave a stale set behind.
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tb)
            Else
                Dim objWEB As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWEB = criar_obj_web(0)
                dsTabelas = objWEB.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tb)
            End If
            fechar_aguardando()
            ' An empty DataSet from the server is treated as a failure, the same as an exception.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            VendapagtoBindingSource.DataSource = dsTabelas.Tables("venda_pagto")
            CpcontacorrenteBindingSource.DataSource = dsTabelas.Tables("cp_contacorrente")

            '---------------------------------------------------------------
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    Private Sub navLer_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLer.LinkClicked
        If carregar_arquivo() Then
            BaixaparcelasBindingSource.DataSource = tbParcelas
            GridView1.CollapseAllGroups()
        End If
    End Sub

    Public Function carregar_arquivo() As Boolean
        ' Only the file name decides whether a file is accepted; its content is not examined at
        ' this point.
        OpenFileDialog1.Filter = "Arquivos de Retorno|*.*"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        ' An empty FileName here means the dialog was cancelled.
        If OpenFileDialog1.FileName.ToString = "" Then
            Return False
        End If

        '----------------------------------------
        Dim wc_nome As String = Trim(OpenFileDialog1.FileName)
        Dim wc_nomeapresenta As String = Trim(OpenFileDialog1.SafeFileName)
        Dim wl_ret As Boolean = True
        Dim wn_tipoarquivo As Integer = 0

        '-----------------------------------------------------
        ' caregar arquivo, guardar data do processamento do arquivo
        '-----------------------------------------------------
        If IO.File.Exists(wc_nome) Then
            ' Only names starting with "Bordero_" get type 2. Every other name stays 0 and is
            ' rejected, so cases 1, 3 and 4 below are never reached from this method.
            If Mid(wc_nomeapresenta, 1, 8) = "Bordero_" Then wn_tipoarquivo = 2
            If wn_tipoarquivo = 0 Then
                mensagem("Atenção!", "Arquivo não reconhecido.")
                Return False
            Else
                If confirma("Carregar", "Confirma leitura do arquivo ?") = False Then
                    Return False
                End If

                ' Reading a file enables Compare and disables Write-off, so a freshly read file
                ' cannot be written off before it has been compared.
                navComprarar.Enabled = True
                navBaixar.Enabled = False

                ' The grid is unbound while tbParcelas is rebuilt; navLer binds it again when this
                ' method returns True.
                BaixaparcelasBindingSource.DataSource = Nothing

                wn_codigoloja = 0
                lblArquivo.Text = wc_nome
                tbParcelas.Rows.Clear()

                Select Case wn_tipoarquivo
                    Case 1
                    Case 2
                        wd_dataarquivo = retorna_data_arquivo(wc_nomeapresenta)
                        lblArquivo.Text = lblArquivo.Text & " - " & Format(wd_dataarquivo, "d")
                        wl_ret = ler_arquivo_CREDSYSTEM(wc_nome)
                    Case 3
                    Case 4
                End Select

                Return wl_ret
            End If
        Else
            MessageBox.Show("Arquivo não existe")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Falls back to today when the extracted part is not exactly 8 characters. Otherwise it is
    ''' read as year (characters 1-4), month (5-6) and day (7-8), joined as day/month/year and
    ''' converted implicitly to Date, so the conversion follows the current culture's date order.
    ''' </summary>
    Public Function retorna_data_arquivo(wc_texto As String) As Date
        Dim wd_dia As Date = Today
        Dim wc_data As String = conteudo_linha_apostexto(wc_texto, "Bordero_")

        wc_data = conteudo_linha_apostexto(wc_data, "_")
        wc_data = conteudo_linha_antestexto(wc_data, "_", False)
        If Len(wc_data) = 8 Then
            wd_dia = Mid(wc_data, 7, 2) & "/" & Mid(wc_data, 5, 2) & "/" & Mid(wc_data, 1, 4)
        End If
        Return wd_dia
    End Function

    Public Function ler_arquivo_CREDSYSTEM(wc_nomearquivo As String) As Boolean
        Dim wc_linha As String

        exibir_aguardando()

        Dim meuArquivo As StreamReader = Nothing
        Try
            '---------------------------------------------
            'ler arquivo( LOTE )
            '---------------------------------------------
            meuArquivo = New StreamReader(wc_nomearquivo, Encoding.Default)
            Do
                wc_linha = meuArquivo.ReadLine
                Dim wl_linhavalida As Boolean = True

                If IsDBNull(wc_linha) Then
                    wl_linhavalida = False
                End If
                ' In VB a Nothing string compares equal to "". The final ReadLine result at end of
                ' file is therefore skipped here, and the Loop Until test then ends the loop.
                If wc_linha = "" Then
                    wl_linhavalida = False
                End If
                If wl_linhavalida Then
                    ' Lines starting with "LOJA" and lines starting with a semicolon are skipped;
                    ' every other non-empty line must be a parcel record.
                    If Mid(wc_linha, 1, 4) <> "LOJA" And
                       Mid(wc_linha, 1, 1) <> ";" Then

                        '-----------------------------------------------------------
                        'inserir na tabela temporaria( baixa_parcelas )
                        '-----------------------------------------------------------
                        If inserir_linha_CREDSYSTEM(wc_linha) = False Then
                            ' Stops reading when the store cannot be resolved. Rows added before
                            ' that point stay in tbParcelas.
                            Exit Do
                        End If
                    End If

                End If
            Loop Until wc_linha Is Nothing
            meuArquivo.Close()
            fechar_aguardando()

            Return True
        Catch ex As Exception
            If meuArquivo IsNot Nothing Then meuArquivo.Close()
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Field positions are 1-based: 1 store, 2 the "NAO" cancel flag, 5 NSU, 7 sale date, 8 due
    ''' date, 10 installment number, 12 gross amount, 13 fee, 14 net amount. The dates and
    ''' installment number are assigned as text and converted by the typed row columns.
    ''' </summary>
    Public Function inserir_linha_CREDSYSTEM(wc_linha As String) As Boolean
        Dim wc_linhaNSU As String
        Dim wn_numerolote As String

        Dim wc_loja As String = pedaco_da_linha(wc_linha, 1)

        ' The lookup runs only while no store is known, so only the first data line's store code
        ' is matched; later lines are assumed to belong to the same store.
        If wn_codigoloja = 0 Then
            determinar_estabelecimento(wc_loja)
        End If

        If wn_codigoloja = 0 Then
            mensagem("Atenção!", "Não foi encontrado estabelecimento " & wc_loja & ".")
            Return False
        End If

        tbParcelas.Rows.Add()
        With tbParcelas.Rows(tbParcelas.Rows.Count - 1)
            .Item("dtvenda") = pedaco_da_linha(wc_linha, 7)
            .Item("vencimento") = pedaco_da_linha(wc_linha, 8)
            wn_numerolote = pedaco_da_linha(wc_linha, 10)
            ' An installment number of "0" is stored as 1, so a single payment still matches the
            ' server's installment 1 during the comparison.
            .Item("nparcela") = IIf(wn_numerolote = "0", 1, wn_numerolote)

            ' Rows flagged "NAO" get status 4 and negated gross and net amounts, so a cancelled
            ' sale reduces the totals instead of adding to them; the fee keeps its sign.
            If pedaco_da_linha(wc_linha, 2) = "NAO" Then
                .Item("cod_statusauxiliar") = 4 'CANCELADO CREDSYSTEM
                .Item("valorbruto") = retorna_valor_CREDSYSTEM(pedaco_da_linha(wc_linha, 12)) * -1
                .Item("taxa") = retorna_valor_CREDSYSTEM(pedaco_da_linha(wc_linha, 13))
                .Item("valorliquido") = retorna_valor_CREDSYSTEM(pedaco_da_linha(wc_linha, 14)) * -1
            Else
                .Item("cod_statusauxiliar") = 0 'PENDENTE
                .Item("valorbruto") = retorna_valor_CREDSYSTEM(pedaco_da_linha(wc_linha, 12))
                .Item("taxa") = retorna_valor_CREDSYSTEM(pedaco_da_linha(wc_linha, 13))
                .Item("valorliquido") = retorna_valor_CREDSYSTEM(pedaco_da_linha(wc_linha, 14))
            End If

            wc_linhaNSU = pedaco_da_linha(wc_linha, 5)
            ' The NSU is left-padded to 12 digits because the comparison matches it against the
            ' server's NSU as text.
            .Item("NSU") = completa_com_zeros(wc_linhaNSU, 12)

            .Item("valoraguardado") = 0
            .Item("diferenca") = 0
            ' The tolerance comes from the first row of "co_tolerancia", column valor02; an empty
            ' table would raise an error that is caught in ler_arquivo_CREDSYSTEM.
            .Item("tolerancia") = dsTabelas.Tables("co_tolerancia").Rows(0)("valor02")
        End With

        Return True
    End Function

    ''' <summary>
    ''' The text is trimmed and then left-padded with zeros, so "123" with a quantity of 12 becomes
    ''' nine zeros followed by 123. Text that is already as long or longer is returned trimmed and
    ''' unchanged.
    ''' </summary>
    Public Function completa_com_zeros(wc_texto As String, wn_qtd As Integer) As String
        Dim wc_return As String = Trim(wc_texto)
        Dim wn_total As Integer = Len(wc_return)
        Dim wn_x As Integer

        If wn_total < wn_qtd Then
            For wn_x = 1 To wn_qtd - wn_total
                wc_return = "0" & wc_return
            Next
        End If
        Return wc_return
    End Function

    Public Function pedaco_da_linha(wc_linha As String, wn_pedaco As Integer) As String
        ' Wrapping the line in separators makes field n begin at the n-th semicolon. For "A;B;C"
        ' and n = 2 the wrapped text is ";A;B;C;", and the tail from the second semicolon,
        ' ";B;C;", is passed to the delimiter helper.
        wc_linha = ";" & wc_linha & ";"

        Dim wc_return As String = ""
        Dim I As Integer
        Dim wn_total As Integer = Len(wc_linha)
        Dim wn_contapontoEV As Integer = 0
        Dim wc_texto As String = ""

        For I = 1 To wn_total
            If Mid(wc_linha, I, 1) = ";" Then
                wn_contapontoEV = wn_contapontoEV + 1
                If wn_contapontoEV = wn_pedaco Then
                    wc_texto = Mid(wc_linha, I, wn_total - I + 1)
                    Exit For
                End If
            End If
        Next
        ' When n is beyond the number of separators no tail is found, and an empty string is
        ' returned.
        If wc_texto <> "" Then
            wc_return = conteudo_linha_entretexto(wc_texto, ";", ";")
        End If
        Return wc_return
    End Function

    Public Function retorna_valor_CREDSYSTEM(wc_valor As String) As Single
        Dim wn_valor As Single = 0
        ' Keeps only digits and the comma, so thousand separators and currency signs are dropped
        ' before the comma is treated as the decimal mark.
        Dim wc_texto As String = conteudo_linha_caracteres_validos_string(wc_valor, "0123456789,")

        If verificar_texto_existe_string(wc_valor, ",") Then
            Dim wc_inteiro As String = Trim(conteudo_linha_antestexto(wc_texto, ",", False))
            Dim wc_decimal As String = Trim(conteudo_linha_apostexto(wc_texto, ","))
            ' A single decimal digit means tenths: "1.234,5" is filtered to "1234,5", the decimals
            ' "5" become "50", and the result is 1234 + 0.50 = 1234.5.
            If Len(wc_decimal) = 1 Then wc_decimal = wc_decimal & "0"
            If wc_decimal = "00" Then
                wn_valor = Math.Round(Val(wc_inteiro), 2)
            Else
                wn_valor = Math.Round(Val(wc_inteiro), 2)
                wn_valor = wn_valor + Math.Round(Val(wc_decimal) / 100, 2)
            End If
        Else
            wn_valor = Math.Round(Val(wc_valor), 2)
        End If

        Return Math.Round(wn_valor, 2)
    End Function

    ''' <summary>
    ''' Codes are compared with Val, so leading zeros do not matter ("000123" matches 123), and the
    ''' first matching row wins. It always returns True; callers test wn_codigoloja to see whether a
    ''' store was found.
    ''' </summary>
    Public Function determinar_estabelecimento(wc_codigo As String) As Boolean
        Dim wn_x As Integer
        For wn_x = 0 To dsTabelas.Tables("co_admloja").Rows.Count - 1
            With dsTabelas.Tables("co_admloja").Rows(wn_x)
                If Val(.Item("estabelecimento")) = Val(wc_codigo) Then
                    wn_codigoloja = .Item("cod_loja")
                    Exit For
                End If
            End With
        Next

        If wn_codigoloja <> 0 Then
            lblLoja.Text = find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", wn_codigoloja)
        End If

        Return True
    End Function

    Private Sub navComprarar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navComprarar.LinkClicked
        Dim wn_x, wn_p As Integer

        ' Only rows still pending (status 0) are sent, so cancelled rows and rows already
        ' classified by an earlier comparison stay out of the request.
        If tbParcelas.Rows.Count = 0 Then
            Exit Sub
        End If
        If confirma("Comparar", "Confirma comparação entre as parcelas do arquivo e do LordaNor ?") = False Then
            Exit Sub
        End If
        Dim tbEnviar As New DataTable("envio")
        'coluna
        tbEnviar.Columns.Add("data", GetType(Date))
        tbEnviar.Columns.Add("nsu", GetType(String))
        tbEnviar.Columns.Add("nparcela", GetType(Integer))
        tbEnviar.Columns.Add("cod_loja", GetType(Integer))

        '---------------------------------------------
        'pesquisa parcelas para enviar a comparação
        '---------------------------------------------
        For wn_x = 0 To tbParcelas.Rows.Count - 1
            With tbParcelas.Rows(wn_x)
                If .Item("cod_statusauxiliar") = 0 Then
                    tbEnviar.Rows.Add()
                    tbEnviar.Rows(tbEnviar.Rows.Count - 1)("data") = .Item("dtvenda")
                    tbEnviar.Rows(tbEnviar.Rows.Count - 1)("nsu") = .Item("nsu")
                    tbEnviar.Rows(tbEnviar.Rows.Count - 1)("nparcela") = .Item("nparcela")
                    tbEnviar.Rows(tbEnviar.Rows.Count - 1)("cod_loja") = wn_codigoloja
                End If
            End With
        Next
        If tbEnviar.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem parcelas para comparação.")
            Exit Sub
        End If

        '-------------------------------------------------------
        'sever
        '-------------------------------------------------------
        Dim tbRetorno As New DataTable

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbRetorno = WebServiceLocal.frmConciliacaoBaixaAutomaticaComparar(VariaveisPublicas.wn_wregcliente, tbEnviar)
            Else
                Dim objWEB As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWEB = criar_obj_web(10)
                tbRetorno = objWEB.frmConciliacaoBaixaAutomaticaComparar(VariaveisPublicas.wn_wregcliente, tbEnviar)
            End If
            ' A reply with no columns is treated as a failed query; in that case no parcel row is
            ' changed.
            If tbRetorno.Columns.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            '---------------------------------------------
            ' ATUALIZAR DADOS DA TBPARCELAS LOCAL
            '---------------------------------------------
            For wn_x = 0 To tbRetorno.Rows.Count - 1
                ' Each reply row is matched against every local row by installment number and
                ' padded NSU; rows cancelled in the file (status 4) are never overwritten.
                For wn_p = 0 To tbParcelas.Rows.Count - 1
                    With tbParcelas.Rows(wn_p)
                        If .Item("cod_statusauxiliar") <> 4 And
                           .Item("nparcela") = tbRetorno.Rows(wn_x)("nparcela") And
                           .Item("NSU") = tbRetorno.Rows(wn_x)("NSU") Then
                            .Item("codigoparcela") = tbRetorno.Rows(wn_x)("codigoparcela")
                            .Item("cod_conta") = tbRetorno.Rows(wn_x)("cod_conta")
                            .Item("valoraguardado") = tbRetorno.Rows(wn_x)("valorliquido")
                            .Item("cod_pagto") = tbRetorno.Rows(wn_x)("codigoforma")

                            ' The difference is expected minus the file's net amount: if the
                            ' server expects 100.00 and the file pays 97.50, the difference is
                            ' 2.50.
                            .Item("diferenca") = .Item("valoraguardado") - .Item("valorliquido")

                            '-----------------------------------------------------------
                            'verificar status e converter para o do GRID
                            '-----------------------------------------------------------
                            Select Case tbRetorno.Rows(wn_x)("cod_status")
                                Case 1
                                    .Item("cod_statusauxiliar") = 1 'PRONTO PARA BAIXA
                                Case 2
                                    .Item("cod_statusauxiliar") = 2 'JÁ BAIXADO
                                Case 3
                                    .Item("cod_statusauxiliar") = 5 'CANCELADO NV
                            End Select
                        End If
                    End With
                Next
            Next
            fechar_aguardando()
            ' After a successful comparison only Write-off is enabled, so the same file cannot be
            ' compared twice.
            navComprarar.Enabled = False
            navBaixar.Enabled = True
            GridView1.CollapseAllGroups()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navBaixar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBaixar.LinkClicked
        Dim wn_x As Integer
        Dim wn_total As Decimal = 0

        If tbParcelas.Rows.Count = 0 Then
            Exit Sub
        End If

        '-------------------------------------------------------
        'array das parcelas a receber
        '-------------------------------------------------------
        Dim tbEnviar As New DataTable("envio")

        tbEnviar.Columns.Add("codigo", GetType(Integer))
        tbEnviar.Rows.Clear()


        ' Only rows ready for write-off (status 1) are sent, by their server installment code, and
        ' their net amounts are summed for the confirmation message.
        For wn_x = 0 To tbParcelas.Rows.Count - 1
            If tbParcelas.Rows(wn_x)("cod_statusauxiliar") = 1 Then
                tbEnviar.Rows.Add()
                tbEnviar.Rows(tbEnviar.Rows.Count - 1)("codigo") = tbParcelas.Rows(wn_x)("codigoparcela")
                wn_total = wn_total + tbParcelas.Rows(wn_x)("valorliquido")
            End If
        Next
        If tbEnviar.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem laçamentos para baixa. ")
            Exit Sub
        End If

        ' The confirm flag is reset before the dialog opens; the dialog is expected to set it,
        ' along with the write-off date that is sent below.
        stConcilia.tipobaixaestornoconfirma = False
        stConcilia.tipobaixaestorno = 1
        stConcilia.nomeform = Me.Name
        stConcilia.databaixa = Today
        frmConsultaConciliacaoBaixar.ShowDialog()

        If stConcilia.tipobaixaestornoconfirma = False Then
            Exit Sub
        End If
        If confirma("Baixa", "Confirma baixa dos lançamentos selecionados ? - Valor Total: " & Format(wn_total, "n2") & ".") = False Then
            Exit Sub
        End If

        '-------------------------------------------------------
        ' baixar no servidor
        '-------------------------------------------------------
        Dim wl_vt As Boolean = True
        Dim tbRetorno As New DataTable

        ' Both branches turn any exception into the same connection message through wl_vt. Finally
        ' closes the waiting indicator even when the call fails.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmConciliacaoBaixaEstornaParcelaNovo(VariaveisPublicas.wn_wregcliente, tbEnviar, 2, stConcilia.tipobaixaestornodata, tbExtrato, stUsuario.codigo)
            Catch ex As Exception
                wl_vt = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim objWEB As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWEB = criar_obj_web(0)
                tbRetorno = objWEB.frmConciliacaoBaixaEstornaParcelaNovo(VariaveisPublicas.wn_wregcliente, tbEnviar, 2, stConcilia.tipobaixaestornodata, tbExtrato, stUsuario.codigo)
            Catch ex As Exception
                wl_vt = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If wl_vt = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server reports success in column vf of its first row, with the error text in
        ' mensagem.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
        Else
            mensagem("Atenção!", "Baixa concluida com sucesso.")
            ' After a successful write-off the parcels are cleared and both actions are disabled,
            ' so another file must be read before anything else can be done.
            tbParcelas.Rows.Clear()
            navComprarar.Enabled = False
            navBaixar.Enabled = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and discards the parcels that were loaded.
        Me.Dispose()
    End Sub
End Class
