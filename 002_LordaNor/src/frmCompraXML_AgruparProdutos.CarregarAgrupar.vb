' Lets the user merge the product lines of one loaded NF-e XML (identified by
' stRepositorioXML.codigo) that share a product code, description or EAN, then send the merged
' list back to the server. On load, carregar_dataset fetches the original lines into tbRepositorio
' and an empty-keyed set into tbRepositorioAgrupado. Each grouping button runs agrupar_xml, which
' stores the distinct keys in tbAux, and then gravar_agrupado, which walks those keys against
' tbRepositorio to build the grouped rows. BarButtonItem3 submits tbRepositorioAgrupado. Every
' server call goes to WebServiceLocal when wc_tipoacesso is "D" and to the SOAP client otherwise.
Imports System.Xml
Imports System.Xml.XPath
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.Export
Imports DevExpress.Data.Linq.Helpers


Partial Public Class frmCompraXML_AgruparProdutos
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmCompraXML_AgruparProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Layout is set before data loads, so the splitter is placed even if loading then fails.
        padroes_de_tela()

        ' If loading fails, the form is disposed and Load stops, so a grid with no data is never
        ' shown.
        If carregar_dataset() = False Then dispose() : Exit Sub

    End Sub

    Public Function padroes_de_tela() As Boolean

        Dim wn_tamanho As Integer

        wn_tamanho = SystemInformation.WorkingArea.Width

        ' The splitter is placed at half the working-area width, and Fix truncates: a width of
        ' 1365 gives 682.5, which becomes 682.
        wn_tamanho = CInt(Fix(wn_tamanho * 0.5))

        SplitContainerControl1.SplitterPosition = wn_tamanho

        Return True

    End Function

    Public Function carregar_dataset() As Boolean
        ' The grouped table is cleared before the reload, so no rows from earlier work remain.
        tbRepositorioAgrupado.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbRepositorio = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "repositorio_nfe_prod", "codigo", "cod_cabec", stRepositorioXML.codigo)
                ' The query uses cod_cabec 0 instead of the current header, so this table gets the
                ' same column layout as tbRepositorio without the XML's lines.
                tbRepositorioAgrupado = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "repositorio_nfe_prod", "codigo", "cod_cabec", 0)
            Else
                Dim cnnServico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built with New is replaced at once by the instance returned from
                ' criar_obj_web(0).
                cnnServico = Rotinas.criar_obj_web(0)
                tbRepositorio = cnnServico.carrega_cadastro_padrao_int(wn_wregcliente, "repositorio_nfe_prod", "codigo", "cod_cabec", stRepositorioXML.codigo)
                tbRepositorioAgrupado = cnnServico.carrega_cadastro_padrao_int(wn_wregcliente, "repositorio_nfe_prod", "codigo", "cod_cabec", 0)

            End If

            Rotinas.fechar_aguardando()

            ' Only the original lines are checked for emptiness; an empty grouped table is
            ' expected here.
            If Rotinas.tb_Vazia(tbRepositorio) Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            RepositorionfeprodBindingSource.DataSource = tbRepositorio
            RepositorionfeprodBindingSource1.DataSource = tbRepositorioAgrupado

            Return True

        Catch ex As Exception

            ' The waiting indicator is closed on the exception path as well, so it never stays
            ' open behind the error message.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try

    End Function


    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        ' Nothing is submitted until a grouping has filled tbRepositorioAgrupado.
        If tbRepositorioAgrupado.Rows.Count = 0 Then Exit Sub

        If Rotinas.confirma("Salvar", "Deseja salvar o XML com produtos iguais agrupados ?") = False Then Exit Sub

        Dim vf As Boolean = True
        Dim tbretorno As New DataTable
        Rotinas.exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbretorno = WebServiceLocal.frmNFE_CapturarXML_AgruparProdutos(wn_wregcliente, stRepositorioXML.codigo, tbRepositorioAgrupado)
            Catch ex As Exception
                ' Any exception from either service path is reduced to vf = False and one generic
                ' connection message.
                vf = False
            End Try
        Else
            Try
                Dim cnnServico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cnnServico = Rotinas.criar_obj_web(0)
                tbretorno = cnnServico.frmNFE_CapturarXML_AgruparProdutos(wn_wregcliente, stRepositorioXML.codigo, tbRepositorioAgrupado)
            Catch ex As Exception
                vf = False
            End Try
        End If

        Rotinas.fechar_aguardando()

        If vf = False Then Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

        ' The service replies with a table whose first row holds a boolean "vf" and a "mensagem";
        ' the form closes only when vf is true.
        If tbretorno.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbretorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    Private Sub cmdIncluirXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluirXML.ItemClick

        ' Grouping must succeed first, because gravar_agrupado reads the keys that agrupar_xml
        ' left in tbAux; the argument 1 selects cProd in both calls.
        If agrupar_xml(1) = False Then Exit Sub
        If gravar_agrupado(1) = False Then Exit Sub

    End Sub

    Private Sub cmdFornecedor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFornecedor.ItemClick

        If agrupar_xml(2) = False Then Exit Sub
        If gravar_agrupado(2) = False Then Exit Sub

    End Sub

    Private Sub cmdVerDetalhes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerDetalhes.ItemClick

        If agrupar_xml(3) = False Then Exit Sub
        If gravar_agrupado(3) = False Then Exit Sub

    End Sub

    ''' <summary>
    ''' Builds a query description as six DataTables (tables, fields, joins, where, order, group),
    ''' which select_tabelas_padrao_unica runs as one grouped SELECT; the result has one row per
    ''' distinct key value.
    ''' </summary>
    Public Function agrupar_xml(wn_tipo As Integer) As Boolean

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "repositorio_nfe_prod", "repositorio_nfe_prod", 0)


        ' The selected field and the GROUP BY use the same column, so each tbAux row is one
        ' distinct key. For example, cProd values 10, 20 and 10 yield two rows.
        Select Case wn_tipo

            Case 1
                tabelas_SELECT_inserircampos(tbcampos, "repositorio_nfe_prod", "cProd")
                tabelas_SELECT_inserirgroup(tbgroup, "repositorio_nfe_prod", "cProd")


            Case 2
                tabelas_SELECT_inserircampos(tbcampos, "repositorio_nfe_prod", "xProd")
                tabelas_SELECT_inserirgroup(tbgroup, "repositorio_nfe_prod", "xProd")

            Case 3
                tabelas_SELECT_inserircampos(tbcampos, "repositorio_nfe_prod", "cEAN")
                tabelas_SELECT_inserirgroup(tbgroup, "repositorio_nfe_prod", "cEAN")
        End Select

        ' Restricts the grouping to the lines of the currently loaded XML header.
        tabelas_SELECT_inserirwhere(tbwhere, "repositorio_nfe_prod", "cod_cabec", "Int", stRepositorioXML.codigo, Today, "", 0, False, "=")


        ' Both tables are cleared so that a new grouping replaces a previous one instead of adding
        ' to it.
        tbAux.Rows.Clear()
        tbRepositorioAgrupado.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbAux = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim cnnServico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cnnServico = Rotinas.criar_obj_web(0)
                tbAux = cnnServico.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)

            End If

            Rotinas.fechar_aguardando()

            ' An empty result is reported as an access failure, because the XML's own lines were
            ' already confirmed non-empty at load.
            If Rotinas.tb_Vazia(tbAux) Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' For each distinct key in tbAux, this gathers the index of the first matching original line,
    ''' the quantity total and the average cost for that key, then hands them to
    ''' copiar_linha_repositorio. With keys 10, 20, 10, it makes two calls, for line indices 0 and
    ''' 1.
    ''' </summary>
    Public Function gravar_agrupado(wn_tipo As Integer) As Boolean

        For lin = 0 To tbAux.Rows.Count - 1
            Dim dtRow As DataRow = tbAux.Rows(lin)
            Dim wn_linha As Integer
            ' The quantity total is held as an Integer, so any fractional result from
            ' retorna_quantidadetotal is converted to a whole number.
            Dim wn_qtd_soma As Integer
            Dim wn_customedio As Single

            Select Case wn_tipo
                Case 1
                    wn_linha = retorna_linha(dtRow("cProd"), wn_tipo)
                    wn_qtd_soma = retorna_quantidadetotal(dtRow("cProd"), wn_tipo)
                    wn_customedio = retorna_customedio(dtRow("cProd"), wn_tipo)
                Case 2
                    wn_linha = retorna_linha(dtRow("xProd"), wn_tipo)
                    wn_qtd_soma = retorna_quantidadetotal(dtRow("xProd"), wn_tipo)
                    wn_customedio = retorna_customedio(dtRow("xProd"), wn_tipo)
                Case 3
                    wn_linha = retorna_linha(dtRow("cEAN"), wn_tipo)
                    wn_qtd_soma = retorna_quantidadetotal(dtRow("cEAN"), wn_tipo)
                    wn_customedio = retorna_customedio(dtRow("cEAN"), wn_tipo)
            End Select

            copiar_linha_repositorio(wn_linha, wn_qtd_soma, wn_customedio)

            dtRow = Nothing
        Next

        Return True

    End Function

    ''' <summary>
    ''' Linear scan that returns the index of the first row in tbRepositorio whose chosen column
    ''' equals wc_var, or -1 if none match. For cProd values A, B, A, searching for A returns 0.
    ''' </summary>
    Public Function retorna_linha(wc_var As String, wn_tipo As Integer) As Integer

        retorna_linha = -1
        For lin = 0 To tbRepositorio.Rows.Count - 1
            Select Case wn_tipo
                Case 1
                    If tbRepositorio.Rows(lin)("cProd") = wc_var Then retorna_linha = lin : Exit For
                Case 2
                    If tbRepositorio.Rows(lin)("xProd") = wc_var Then retorna_linha = lin : Exit For
                Case 3
                    If tbRepositorio.Rows(lin)("cEAN") = wc_var Then retorna_linha = lin : Exit For
            End Select
        Next

    End Function


End Class
