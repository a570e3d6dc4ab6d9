' Handles an order's shipping-label PDF, a test order sync and an order status lookup, using the
' form's OpenFileDialog1, the dsTabelas parameter table and VariaveisPublicas. The label upload
' has the user pick a PDF, copies it into a local temp folder under a name fixed by the order
' code, and sends it by FTP with the credentials in the first mp_parametros row. Saving the label
' link and reading the status both build descriptor tables and send them either to
' WebServiceLocal, when the access type is "D", or to the SOAP client from criar_obj_web(0). The
' test sync records each unacknowledged order it receives and then reloads the order list.
Imports System.IO

Partial Public Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when upload_arquivos_FTP succeeds; a blank FTP host, a cancelled dialog, a
    ''' non-PDF file, or a failed copy or upload all return False after a message.
    ''' </summary>
    Public Function upload_pdf_etiqueta(ByVal wn_codigopedido As Integer) As Boolean
        Dim wc_codigoaleatorio As String
        Dim wc_diretorioftppublic_html As String
        Dim wc_diretoriowwwpublic_html As String
        Dim wc_ftpSevidor As String
        Dim wc_ftpUsuario As String
        Dim wc_ftpSenha As String

        ' The remote folder is "nv" plus the client registration offset by 1234567, so
        ' registration 100 gives "nv1234667".
        wc_codigoaleatorio = ("nv") & CStr(VariaveisPublicas.wn_registrocliente + 1234567)
        wc_ftpSevidor = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_host")
        wc_diretorioftppublic_html = "/public_html/" & wc_codigoaleatorio & "/"
        wc_ftpUsuario = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_usuario")
        wc_ftpSenha = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_senha")
        wc_diretoriowwwpublic_html = "https://" & wc_ftpSevidor & "/" & wc_codigoaleatorio & "/"

        Dim wc_enviousubstituto As Boolean
        wc_enviousubstituto = True

        ' Only the host is tested for blank; the user and password are passed on as read.
        If wc_ftpSevidor = "" Then
            mensagem("Atenção!", "Necessário fazer a configuração de FTP nos parametros do Marketplace.")
            Return False
        Else
            Dim caminhoInicial As String = "C:"
            OpenFileDialog1.InitialDirectory = caminhoInicial
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True
            ' On cancel the dialog leaves FileName as this pattern, so the later comparison with
            ' "*.PDF" treats it as no selection.
            OpenFileDialog1.FileName = "*.PDF"
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName.ToString = "" Then
                Return False
            End If

            Dim wc_Arquivo As String
            Dim wc_arquivotemp As String
            Dim wc_diretoriotemp As String
            Dim extensao As String
            Dim wc_nomearquivounico As String

            Try

                ' Saves the result of conteudo_linha_antestexto, applied to the full path and the
                ' bare file name, in stMarketPlace.ultimocaminhofoto.
                stMarketPlace.ultimocaminhofoto = conteudo_linha_antestexto(OpenFileDialog1.FileName, OpenFileDialog1.SafeFileName, False)
                wc_Arquivo = OpenFileDialog1.FileName
                If wc_Arquivo = "*.PDF" Then Return False

                ' Turns ".pdf" into "PDF": trim, drop the leading dot, uppercase. With no
                ' extension, Mid gets a length of -1 and throws, and the Catch below reports it.
                extensao = Path.GetExtension(OpenFileDialog1.FileName)
                extensao = Trim(extensao)
                extensao = Mid(extensao, 2, Len(extensao) - 1)
                extensao = UCase(extensao)

                If extensao <> "PDF" Then
                    mensagem("Atenção!", "Tipo de Arquivo inválido. Selecione um arquivo PDF.")
                    Return False
                End If

                ' Built from "MPLABEL", strzeron of the order code at width 10 and the extension,
                ' then uppercased. Each order has one fixed name, so a repeat upload overwrites
                ' the same temp file.
                wc_arquivotemp = UCase("MPLABEL" & strzeron(wn_codigopedido, 10) & "." & extensao)
                ' Relative to the process's current directory; if the tempdigital folder is
                ' missing, the copy fails and returns False.
                wc_diretoriotemp = CurDir() & "\tempdigital\" & wc_arquivotemp
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try

            Try
                Dim fi As New FileInfo(wc_Arquivo)
                fi.CopyTo(wc_diretoriotemp, True)
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try

            wc_nomearquivounico = "ftp://" & wc_ftpSevidor & wc_diretorioftppublic_html & "label/" & wc_arquivotemp
            If upload_arquivos_FTP(wc_nomearquivounico, wc_diretoriotemp, wc_ftpUsuario, wc_ftpSenha) = False Then
                erro_comum("Não foi possível anexar o arquivo.")
                Return False
            Else
                Return True
            End If
        End If

    End Function

    ''' <summary>
    ''' Updates the linketiqueta column of the mp_pedido row whose codigo is the order code, and
    ''' returns True only when the server's first result row has vf True.
    ''' </summary>
    Public Function informar_link_pdf_etiqueta(ByVal wn_codigopedido As Integer, ByVal wc_link As String) As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "mp_pedido", "codigo", wn_codigopedido)
        tabelas_IUD_inserircampo(tbCampos, "mp_pedido", "linketiqueta", "String", 0, Today, wc_link, 0.0F, True)

        Dim wb_webOk As Boolean = True
        Dim ds As New DataTable
        ' Both branches send the same descriptor tables; only the endpoint differs. The waiting
        ' indicator is closed in Finally, even on failure.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ds = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wb_webOk = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim _NVWEBRET As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The new client is replaced by the one criar_obj_web(0) returns, so that is the
                ' one called.
                _NVWEBRET = criar_obj_web(0)
                ds = _NVWEBRET.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wb_webOk = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' An exception in either branch only clears this flag, so every connection or call failure
        ' shows the same message.
        If wb_webOk = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' When the server refuses the update, its own mensagem text is shown.
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True


    End Function

    ''' <summary>
    ''' Asks for confirmation, fetches approved test orders and records each one not yet
    ''' acknowledged.
    ''' </summary>
    Private Sub cmdSincronizarTeste_Click(sender As Object, e As EventArgs) Handles cmdSincronizarTeste.Click
        If confirma("Sincronização", "Confirma sincronização de pedidos com a Plataforma de Markeplace ?") = False Then Exit Sub

        Dim wc_parametros As String
        wc_parametros = "status=approved"


        Dim Retornorotina As DataSet = New DataSet()
        ' The optTestePedido value is passed to the reader with the "status=approved" filter and
        ' tbCanalAux.
        Retornorotina = receber_pedidos_pluggto_testes_arquivo_texto(wc_parametros, tbCanalAux, Me.optTestePedido.EditValue)


        ' With no tables returned the handler stops before the order list is reloaded.
        If Retornorotina.Tables.Count = 0 Then
            Exit Sub
        End If

        ' Empty tables with the columns that carregar_tabela_paifilho fills and
        ' gravar_pedido_lordanor records. The same two tables are reused for every order in the
        ' loop.
        Dim tbPai As New DataTable("pai")
        tbPai.Columns.Add("idplugg", GetType(String))
        tbPai.Columns.Add("original_id", GetType(String))
        tbPai.Columns.Add("dtcompra", GetType(Date))
        tbPai.Columns.Add("cod_canal", GetType(Integer))
        tbPai.Columns.Add("conta_canal", GetType(String))
        tbPai.Columns.Add("cod_status", GetType(Integer))
        tbPai.Columns.Add("vlsubtotal", GetType(Single))
        tbPai.Columns.Add("vlfrete", GetType(Single))
        tbPai.Columns.Add("vldesconto", GetType(Single))
        tbPai.Columns.Add("vloutras", GetType(Single))
        tbPai.Columns.Add("vltotal", GetType(Single))
        tbPai.Columns.Add("fcpf", GetType(String))
        tbPai.Columns.Add("fnome", GetType(String))
        tbPai.Columns.Add("fendereco", GetType(String))
        tbPai.Columns.Add("fnumero", GetType(String))
        tbPai.Columns.Add("fcomplemento", GetType(String))
        tbPai.Columns.Add("fbairro", GetType(String))
        tbPai.Columns.Add("fcidade", GetType(String))
        tbPai.Columns.Add("festado", GetType(String))
        tbPai.Columns.Add("fcep", GetType(String))
        tbPai.Columns.Add("fddd", GetType(String))
        tbPai.Columns.Add("ffone", GetType(String))
        tbPai.Columns.Add("enome", GetType(String))
        tbPai.Columns.Add("eendereco", GetType(String))
        tbPai.Columns.Add("enumero", GetType(String))
        tbPai.Columns.Add("ecomplemento", GetType(String))
        tbPai.Columns.Add("ebairro", GetType(String))
        tbPai.Columns.Add("ecidade", GetType(String))
        tbPai.Columns.Add("eestado", GetType(String))
        tbPai.Columns.Add("ecep", GetType(String))
        tbPai.Columns.Add("eddd", GetType(String))
        tbPai.Columns.Add("efone", GetType(String))
        tbPai.Columns.Add("cnpj", GetType(String))
        tbPai.Columns.Add("ie", GetType(String))
        tbPai.Columns.Add("descrtipoentrega", GetType(String))
        tbPai.Columns.Add("cod_contafull", GetType(Integer))
        tbPai.Columns.Add("vlapurarcomissao", GetType(Single))
        tbPai.Columns.Add("vlapurarfrete", GetType(Single))
        tbPai.Columns.Add("vlapurartaxaitem", GetType(Single))
        tbPai.Columns.Add("tipofatura", GetType(String))
        Dim tbFilho As New DataTable("filho")
        tbFilho.Columns.Add("sku", GetType(String))
        tbFilho.Columns.Add("descricao", GetType(String))
        tbFilho.Columns.Add("qtd", GetType(Integer))
        tbFilho.Columns.Add("preco", GetType(Single))


        Dim wl As Integer
        For wl = 0 To Retornorotina.Tables("pai").Rows.Count - 1
            Dim tbTabela As DataRow = Retornorotina.Tables("pai").Rows(wl)
            ' Rows whose ack is True are skipped. An order is recorded only when loading it into
            ' the tables succeeds.
            If tbTabela.Item("ack") = False Then
                If carregar_tabela_paifilho(wl, Retornorotina, tbPai, tbFilho, True, 1) = True Then
                    gravar_pedido_lordanor(tbPai, tbFilho, True)
                End If
            End If
        Next

        ' Reloads the grid once, after all orders are processed.
        carregar_pedidos(1, 0, 0, "")
    End Sub

    ''' <summary>
    ''' Returns the order's cod_status, or -1 when no single row is found or the call throws.
    ''' </summary>
    Public Function status_atual_pedido(ByVal wn_codpedido As Integer) As Integer
        status_atual_pedido = -1

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrdem As New DataTable("order")
        Dim tbAgrupar As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrdem, tbAgrupar)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido", "cod_status")
        ' Filters on codigo equal to the order code as an Int.
        tabelas_SELECT_inserirwhere(tbWhere, "mp_pedido", "codigo", "Int", wn_codpedido, Today, "", 0.0F, False, "=")

        Dim dt As New DataTable
        Try
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dt = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrdem, tbAgrupar)
            Else
                Dim _NVWEBRET As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                _NVWEBRET = criar_obj_web(0)
                dt = _NVWEBRET.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrdem, tbAgrupar)
            End If
            ' Zero or several matching rows leave the result at -1. Any exception is swallowed
            ' with the same result.
            If dt.Rows.Count = 1 Then
                status_atual_pedido = dt.Rows(0).Item("cod_status")
            End If
        Catch ex As Exception

        End Try

    End Function



End Class
