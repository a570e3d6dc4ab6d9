' Builds SPED Fiscal inventory text files, one per store. On load, carregar_dataset fetches the
' store summary table, from WebServiceLocal when wc_tipoacesso is "D" and from a SOAP client
' otherwise. The filter link fetches the "modelos" dataset the same way and binds it to the grid.
' The file link then writes one file per store from that dataset, so filtering must run first;
' dsSPED and tbLoja_resumo are shared between these steps.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar
Imports LordaNor.webLordaNorRetaguarda
Public Class frmSPEDFiscal
    Dim tbLoja_resumo As New DataTable
    Dim dsSPED As New DataSet
    Private Sub frmSPEDFiscal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed load disposes the form during Load, so it never stays open without store data.
        If carregar_dataset() = False Then Me.Dispose()
    End Sub
    Public Function carregar_dataset() As Boolean

        ' Rows are cleared first, but a successful call then replaces the whole table with the one
        ' the service returns.
        tbLoja_resumo.Rows.Clear()

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)
            Else
                Dim ws_rotinas_web As New ServiceNVRetaguardaSoapClient
                ws_rotinas_web = criar_obj_web(0)
                tbLoja_resumo = ws_rotinas_web.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)
            End If
            fechar_aguardando()

            ' An empty result counts as failure; returning False here makes the Load handler close
            ' the form.
            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            LojaresumoBindingSource.DataSource = tbLoja_resumo
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, so a service exception does not leave
            ' it on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navFiltrar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        ' Dropping the previous tables means a failed query leaves dsSPED empty, and the file link
        ' then refuses to generate.
        dsSPED.Tables.Clear()

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsSPED = WebServiceLocal.dsFinanceiro_carregar_sped(VariaveisPublicas.wn_wregcliente)
            Else
                Dim ws_rotinas_web As New ServiceNVRetaguardaSoapClient
                ws_rotinas_web = criar_obj_web(0)
                dsSPED = ws_rotinas_web.dsFinanceiro_carregar_sped(VariaveisPublicas.wn_wregcliente)
            End If
            fechar_aguardando()

            If dsSPED.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' The grid shows the same "modelos" table that gerar_arquivo_loja later reads.
            SpedfiscalBindingSource.DataSource = dsSPED.Tables("modelos")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navArquivo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navArquivo.LinkClicked
        ' Both checks require a filter with rows; the second would throw if "modelos" were absent,
        ' so the table count is tested first.
        If dsSPED.Tables.Count = 0 Then
            mensagem("Atenção!", "Faça o filtro antes de gerar o arquivo.")
            Exit Sub
        End If

        If dsSPED.Tables("modelos").Rows.Count = 0 Then
            mensagem("Atenção!", "Faça o filtro antes de gerar o arquivo.")
            Exit Sub
        End If

        FolderBrowserDialog1.SelectedPath = ""
        FolderBrowserDialog1.Description = "Selecione a pasta para gerar o arquivo."
        FolderBrowserDialog1.ShowDialog()
        Dim wc_caminho As String = FolderBrowserDialog1.SelectedPath
        ' A cancelled dialog leaves the path empty, which aborts generation.
        If Trim(wc_caminho) = "" Then Exit Sub


        Dim wc_siglaloja As String = ""
        Dim wc_nomearquivo As String = ""

        If confirma("Gerar Arquivo", "Confirma geração do Arquivo " & wc_nomearquivo & " ?") = False Then Exit Sub

        exibir_aguardando()

        ' Each store row gets its own file, e.g. folder C:\Out and sigla "ABC" give
        ' C:\Out\SPEDFiscal_ABC.txt. A store with no "modelos" rows still gets a file holding only
        ' the H001, H005 and H990 lines.
        For w = 0 To tbLoja_resumo.Rows.Count - 1
            Dim dtLoja As DataRow = tbLoja_resumo.Rows(w)
            wc_siglaloja = find_dataset(tbLoja_resumo, "codigo", "siglaloja", CInt(dtLoja.Item("codigo")))
            wc_nomearquivo = Trim(FolderBrowserDialog1.SelectedPath) & "\SPEDFiscal_" & wc_siglaloja & ".txt"
            gerar_arquivo_loja(CInt(dtLoja.Item("codigo")), wc_nomearquivo)
        Next

        fechar_aguardando()

        mensagem("SPED", "Arquivos Gerados com Sucesso!")

    End Sub
    Public Function gerar_arquivo_loja(wn_codigoloja As Integer, wc_nomearquivo As String) As Boolean
        Dim r As Integer = 0
        Dim wc_ncm As String
        Dim wc_cest As String
        Dim nn_bc_icms_st As Double = 0
        Dim nn_total_codigo As Integer = 0

        ' False opens the file for overwrite, so an earlier file with the same name is replaced.
        Dim oArquivo As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(wc_nomearquivo, False)
        Dim dtSped As DataRow
        ' The first pass writes the 0200 lines and sums total_custo. That sum must be known before
        ' the H005 line, which comes ahead of the H010 lines.
        For r = 0 To dsSPED.Tables("modelos").Rows.Count - 1
            dtSped = dsSPED.Tables("modelos").Rows(r)

            If dtSped.Item("cod_loja") = wn_codigoloja Then
                ' NCM falls back from the product's ncm to ncmpadrao, then to empty. wc_cest takes
                ' its first two characters, e.g. "22021000" gives "22".
                If IsDBNull(dtSped.Item("ncm")) Then
                    If IsDBNull(dtSped.Item("ncmpadrao")) Then
                        wc_ncm = ""
                        wc_cest = ""
                    Else
                        wc_ncm = Trim(dtSped.Item("ncmpadrao").ToString)
                        wc_cest = Mid(wc_ncm, 1, 2)
                    End If
                Else
                    wc_ncm = Trim(dtSped.Item("ncm").ToString)
                    wc_cest = Mid(wc_ncm, 1, 2)
                End If
                oArquivo.WriteLine("|0200|" & Trim(dtSped.Item("codigo").ToString) & "|" & Trim(dtSped.Item("descricao").ToString) & "|||UN|00|" & wc_ncm & "||" & wc_cest & "||18,00|")
                nn_bc_icms_st = nn_bc_icms_st + dtSped.Item("total_custo")
            End If

        Next
        oArquivo.WriteLine("|H001|0|")
        oArquivo.WriteLine("|H005|31122016|" & f_sped(nn_bc_icms_st) & "|01|")

        ' The second pass writes one H010 line per store row, and nn_total_codigo counts them for
        ' H990.
        For r = 0 To dsSPED.Tables("modelos").Rows.Count - 1
            dtSped = dsSPED.Tables("modelos").Rows(r)
            If dtSped.Item("cod_loja") = wn_codigoloja Then
                oArquivo.WriteLine("|H010|" & Trim(dtSped.Item("codigo").ToString) & "|UN|" & dtSped.Item("total_estoque").ToString & "|" & f_sped(CDbl(dtSped.Item("preco_custo"))) & "|" & f_sped(CDbl(dtSped.Item("total_custo"))) & "|0|||101030101||")
                nn_total_codigo = nn_total_codigo + 1
            End If
        Next

        oArquivo.WriteLine("|H990|" & nn_total_codigo.ToString & "|")


        oArquivo.Close()

        Return True

    End Function
    ''' <summary>
    ''' Format follows the current culture's decimal separator. The leading 0 keeps a digit before
    ''' it, so 0 gives "0.00" under an invariant culture and 1234.5 gives "1234.50".
    ''' </summary>
    Public Function f_sped(wn_valor As Double) As String
        Dim wc_valor As String = ""
        wc_valor = Format(wn_valor, "###########0.00").ToString
        Return wc_valor
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
