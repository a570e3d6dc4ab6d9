' Lists emitted fiscal document headers of one store for a date range, optionally limited to one
' link type, and writes their XML to a folder the user picks. Loading fills the store, type and
' status lookups from the server, either through WebServiceLocal or through a SOAP client
' depending on wc_tipoacesso. The search button describes its query as six DataTables, sends them
' to the server and stores the result in tbSAT, which the grid is bound to. The export commands
' pass a folder to agrupar_e_gravar, which reads tbSAT rows by the grid's row index, so a search
' must have filled that table first.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Xml.Serialization
Imports System.IO

Partial Public Class frmNFeEmitidas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs once when the form opens: restores the saved grid layout, sets the filters to the
    ''' current month with the type filter off, and shows the XML swap command only to the VELMEREX
    ''' user before loading the lookups.
    ''' </summary>
    Private Sub frmNFeEmitidas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'padrão lordanor
        carregar_layout_grid(GridView1, Me.Name)

        ' Any value other than 1 keeps cmbTipo disabled, and the search then leaves wn_tipo at 0,
        ' so no type filter is applied.
        optTipo.EditValue = 2
        cmbTipo.Enabled = False

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        tbSAT.Rows.Clear()

        cmdTrocaXML_Velmerex.Visibility = BarItemVisibility.Never
        ' Only the VELMEREX user sees the XML swap command.
        If stUsuario.descricao = "VELMEREX" Then
            cmdTrocaXML_Velmerex.Visibility = BarItemVisibility.Always
        End If

        ' If any lookup table fails to load, the form disposes itself and closes instead of
        ' showing empty lookups.
        If Not carregar_dataset() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Hands the current range to the date picker through the shared stPegaData structure and
    ''' copies it back only when the picker sets confirma.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick

        'padrão lordanor
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' Reset before the picker opens, so closing it without confirming leaves both dates
        ' untouched.
        stPegaData.confirma = False

        ' Disposing the default instance first makes the next reference create a fresh picker
        ' form, which then starts from the values just placed in stPegaData.
        Call frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If

    End Sub

    'padrão lordanor
    Public Function carregar_dataset() As Boolean

        ' Returns True only when the store, link type and status tables all arrive non-empty. On
        ' both the failure path and the exception path, the wait form is closed before the error
        ' message is shown.
        tbLoja_resumo.Rows.Clear()
        tbTipo.Rows.Clear()
        tbStatus.Rows.Clear()

        Try

            'buscar dados fora do modulo vb para nao chamar 3 vezes o Waitform
            Call exibir_aguardando()

            'buscar dados do servidor
            If wc_tipoacesso = "D" Then
                ' Direct access (wc_tipoacesso "D") calls WebServiceLocal. Any other value sends
                ' the same three requests through the SOAP client returned by criar_obj_web.
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_cabecxmltipo", "codigo")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")
            Else
                Dim ws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTipo = ws.carrega_cadastro_padrao(wn_wregcliente, "nfe_cabecxmltipo", "codigo")
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")
            End If

            'fechar waitform fora do modulo vb (necessario)
            Call fechar_aguardando()

            ' Or evaluates all three checks, and a single empty table is enough to fail the whole
            ' load.
            If tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbTipo) Or tb_Vazia(tbStatus) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja_resumo
            ' Row 0 exists here because of the emptiness check above. The first store becomes the
            ' default emitter filter, and the first type becomes the default for cmbTipo.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")

            NfecabecxmltipoBindingSource.DataSource = tbTipo
            cmbTipo.EditValue = tbTipo.Rows(0).Item("codigo")

            NfestatusBindingSource.DataSource = tbStatus

            Return True

        Catch ex As System.Exception
            'fechar waitform fora do modulo vb (necessario)
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Enables the type combo only for option 1. The search reads optTipo itself, so the combo's
    ''' value is ignored whenever it is disabled.
    ''' </summary>
    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged

        If optTipo.EditValue = 1 Then
            cmbTipo.Enabled = True
        Else
            cmbTipo.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Builds the search as six descriptor tables filled by the tabelas_SELECT_* helpers, sends
    ''' them to select_tabelas_padrao_unica and binds the returned table to the grid.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim wn_lojadestino As Integer
        Dim wdt_inicio As Date
        Dim wdt_final As Date
        Dim wn_tipo As Integer

        wn_lojadestino = LookUpEdit2.EditValue
        wdt_inicio = dtInicio.DateTime
        wdt_final = dtFinal.DateTime
        wn_tipo = 0

        ' wn_tipo stays 0 for "all types", and the check further down then adds no type condition.
        If optTipo.EditValue = 1 Then wn_tipo = cmbTipo.EditValue

        'pegar apenas a data sem as horas devido a "between" que vai deixar o dia inicial e final de fora
        wdt_inicio = data_sem_hora(wdt_inicio)
        wdt_final = data_sem_hora(wdt_final)

        'instanciar tabelas para o select
        Dim iTabelas As New DataTable("tabelas")
        Dim iCampos As New DataTable("campos")
        Dim iJoin As New DataTable("join")
        Dim iWhere As New DataTable("where")
        Dim iOrder As New DataTable("order")
        Dim iGroup As New DataTable("group")

        'criar as 6 tabelas para select
        Call tabelas_SELECT_criar(iTabelas, iCampos, iJoin, iWhere, iOrder, iGroup)

        'preparar IDs
        Call tabelas_SELECT_inserirtabela(iTabelas, "nfe_cabec", "nfe_cabec", 0)
        ' Besides every header column, each row carries the link's stored XML, type, URL and date,
        ' with the date aliased as datalink.
        Call tabelas_SELECT_inserircampos(iCampos, "nfe_cabec", "nfe_cabec.*")
        Call tabelas_SELECT_inserircampos(iCampos, "nfe_cabec", "nfe_cabecxml.xmlsat")
        Call tabelas_SELECT_inserircampos(iCampos, "nfe_cabec", "nfe_cabeclinks.cod_tipo")
        Call tabelas_SELECT_inserircampos(iCampos, "nfe_cabec", "nfe_cabeclinks.link")
        Call tabelas_SELECT_inserircampos(iCampos, "nfe_cabec", "nfe_cabeclinks.data as datalink")

        ' The inner join keeps only headers that have at least one link and yields one row per
        ' link. The left join keeps links without a stored XML, leaving xmlsat null, and
        ' agrupar_e_gravar then downloads that XML from the link.
        Call tabelas_SELECT_inserirjoin(iJoin, "nfe_cabec", "inner join nfe_cabeclinks on nfe_cabec.codigo=nfe_cabeclinks.cod_cabec")
        Call tabelas_SELECT_inserirjoin(iJoin, "nfe_cabec", "left join nfe_cabecxml on nfe_cabeclinks.codigo=nfe_cabecxml.cod_link")

        'filtros do usuario
        Call tabelas_SELECT_inserirwhere(iWhere, "nfe_cabec", "nfe_cabec.cod_emissor", "Int", wn_lojadestino, Today, "", 0, False, "=")

        If wn_tipo <> 0 Then
            Call tabelas_SELECT_inserirwhere(iWhere, "nfe_cabec", "nfe_cabeclinks.cod_tipo", "Int", wn_tipo, Today, "", 0, False, "=")
        End If

        Call tabelas_SELECT_inserirwhere(iWhere, "nfe_cabec", "nfe_cabeclinks.data", "Date", 0, wdt_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(iWhere, "nfe_cabec", "nfe_cabeclinks.data", "Date", 0, wdt_final, "", 0, False, "<=")

        Call tabelas_SELECT_inserirorder(iOrder, "nfe_cabec", "nfe_cabec.serie")
        Call tabelas_SELECT_inserirorder(iOrder, "nfe_cabec", "nfe_cabec.nota")

        ' Clearing the old table also empties the grid still bound to it, so a failed search
        ' leaves no stale rows on screen.
        tbSAT.Rows.Clear()

        Try

            'buscar dados fora do modulo vb para nao chamar 3 vezes o Waitform
            Call exibir_aguardando()

            'buscar dados do servidor
            If wc_tipoacesso = "D" Then
                ' The call replaces tbSAT with a new table, which is why the binding source is
                ' pointed at it again below.
                tbSAT = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, iTabelas, iCampos, iWhere, iJoin, iOrder, iGroup)
            Else
                Dim ws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbSAT = ws.select_tabelas_padrao_unica(wn_wregcliente, iTabelas, iCampos, iWhere, iJoin, iOrder, iGroup)
            End If

            'fechar waitform fora do modulo vb (necessario)
            Call fechar_aguardando()

            ' An empty result is reported as a load error, and the grid stays bound to the cleared
            ' table.
            If tb_Vazia(tbSAT) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            NFeEmitidasBindingSource.DataSource = tbSAT

        Catch ex As System.Exception
            'fechar waitform fora do modulo vb (necessario)
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the XML of either the focused grid row (wl_todos False) or every row of tbSAT into
    ''' wc_destino and returns how many files were written. Any exception stops the loop, shows the
    ''' error and returns 0, even if some files were already written.
    ''' </summary>
    Public Function agrupar_e_gravar(wc_destino As String, wl_todos As Boolean) As Integer

        Dim wn_total_grav As Integer = 0
        Dim linha As DataRow
        Dim i As Integer
        Dim wc_xml As String
        Dim wc_arquivo_caminhoenome As String
        Dim wc_conteudo As String
        Dim St As StreamWriter
        Dim wc_nome_arquivo_link As String

        Dim wn_linha_ini As Integer = 0
        ' With an empty tbSAT this is -1, so the loop does not run and 0 is returned.
        Dim wn_linha_fim As Integer = tbSAT.Rows.Count - 1

        'limitar a uma linha min e max
        If wl_todos = False Then
            ' Both bounds take the same index, so the loop runs exactly once, for the focused row.
            wn_linha_ini = wn_linhadev(GridView1)
            wn_linha_fim = wn_linhadev(GridView1)
        End If

        Call exibir_aguardando()

        For i = wn_linha_ini To wn_linha_fim

            linha = tbSAT.Rows(i)

            Try

                ' A stored XML is preferred and trimmed. The document is fetched from the link
                ' through NFeRotinas.LerXmlDaInternet only when the left join left xmlsat null.
                If IsDBNull(linha.Item("xmlsat")) Then
                    wc_xml = NFeRotinas.LerXmlDaInternet(linha.Item("link"))
                Else
                    wc_xml = Trim(linha.Item("xmlsat"))
                End If

                ' The file takes the last segment of the link, so a link ending in "/nfe/123.xml"
                ' is saved as "123.xml". Two rows whose links end in the same name write the same
                ' file; the later one overwrites the earlier, and both are counted.
                wc_nome_arquivo_link = ExtrairNomeArquivo(linha.Item("link"))

                'consistências para XML
                If Not wc_xml = "" Then

                    wc_conteudo = wc_xml

                    'nome do arquivo
                    wc_arquivo_caminhoenome = wc_destino & wc_nome_arquivo_link

                    ' wc_destino must end in a separator, which both export commands append. The
                    ' StreamWriter overwrites an existing file of the same name.
                    St = New StreamWriter(wc_arquivo_caminhoenome)
                    St.Write(wc_conteudo)
                    St.Close()

                    wn_total_grav = wn_total_grav + 1

                End If

            Catch ex As System.Exception
                'fechar waitform fora do modulo vb (necessario)
                Call fechar_aguardando()
                Call erro_comum(ex.Message)
                wn_total_grav = 0
                Return 0
            End Try

            linha = Nothing

        Next

        'saida
        Call fechar_aguardando()
        Return wn_total_grav

    End Function

    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        Call botao_imprimir(GridControl1, GridView1, "Cupons SAT Emitidos", True)
    End Sub

    ''' <summary>
    ''' Exports only the focused row, after a valid-row check, a folder choice and a confirmation.
    ''' The success message appears only when a file was written.
    ''' </summary>
    Private Sub cmdSelecionado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSelecionado.ItemClick

        Dim wc_lojaorigem As String
        Dim wc_destino As String
        Dim wn_total As Integer

        'linha valida
        If linha_valida(GridView1) = False Then Exit Sub

        wc_lojaorigem = ""
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Gravação"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True

        wn_total = 0
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            wc_destino = FolderBrowserDialog1.SelectedPath & "\"
            If confirma("Gerar", "Pode gerar o arquivo XML ?") = True Then
                wn_total = agrupar_e_gravar(wc_destino, False)
                If Not wn_total = 0 Then
                    mensagem("Atenção!", "Arquivo gerado com sucesso.")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the single export but over all rows. The row-count check stops here, before any
    ''' dialog, when the last search returned nothing.
    ''' </summary>
    Private Sub cmdTodos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTodos.ItemClick

        Dim wc_lojaorigem As String
        Dim wc_destino As String
        Dim wn_total As Integer

        'linha valida
        If linha_valida(GridView1) = False Then Exit Sub

        If tbSAT.Rows.Count = 0 Then Exit Sub

        wc_lojaorigem = ""
        FolderBrowserDialog1.Description = "Selecione uma Pasta para Gravação"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowNewFolderButton = True

        wn_total = 0
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            wc_destino = FolderBrowserDialog1.SelectedPath & "\"
            If confirma("Gerar", "Pode gerar os arquivos XML ?") = True Then
                wn_total = agrupar_e_gravar(wc_destino, True)
                If Not wn_total = 0 Then
                    mensagem("Atenção!", "Total de arquivos gerados: " & wn_total & ".")
                End If
            End If
        End If

    End Sub

    Private Sub cmdVerXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerXML.ItemClick

        Dim wc_link As String

        'linha valida
        If linha_valida(GridView1) = False Then Exit Sub

        ' The link is read from tbSAT at the index wn_linhadev returns for the grid, then handed
        ' to Process.Start.
        wc_link = tbSAT.Rows(wn_linhadev(GridView1)).Item("link")

        Process.Start(wc_link)

    End Sub

    Private Sub cmdSalvaL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaL.ItemClick
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmExcluirL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmExcluirL.ItemClick
        Call excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the whole file read as UTF-8, or an empty string after a warning when the file is
    ''' missing or cannot be read. Callers therefore cannot tell an empty file from a failure by the
    ''' result alone.
    ''' </summary>
    Function LerArquivoXML(caminhoArquivo As String) As String

        Dim conteudoArquivo As String = ""

        Try
            ' Verifica se o arquivo existe antes de tentar ler
            If Not File.Exists(caminhoArquivo) Then
                mensagem("Atenção!", "Arquivo não encontrado.")
            Else
                ' Lê todo o conteúdo do arquivo XML
                conteudoArquivo = File.ReadAllText(caminhoArquivo, System.Text.Encoding.UTF8)

            End If

        Catch ex As Exception
            mensagem("Atenção!", "Erro ao ler arquivo.")
            conteudoArquivo = ""
        End Try

        Return conteudoArquivo

    End Function

    ''' <summary>
    ''' Returns an empty string for null or blank input. Otherwise backslashes become slashes, so
    ''' Path.GetFileName cuts at the last separator of either kind; for example, "C:\xml\nota.xml"
    ''' gives "nota.xml".
    ''' </summary>
    Function ExtrairNomeArquivo(url As String) As String

        If String.IsNullOrWhiteSpace(url) Then
            Return String.Empty
        End If

        ' Ajuste para garantir que URLs com caminhos Windows sejam interpretados corretamente
        Dim cleanUrl = url.Replace("\", "/")

        ' Obtém o nome do arquivo usando o método do .NET
        Return Path.GetFileName(cleanUrl)
    End Function

End Class
