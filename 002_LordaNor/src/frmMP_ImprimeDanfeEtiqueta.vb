' Loads a DataSet of label rows for the order form named in stMarketPlace.nomeform, composes
' printable text columns on each row, binds the rows to the form and previews them in a report.
' The dataset field is shared by every method. On load, carrega_datasets fills it; the logo is
' read only if that succeeds. preencher_linhas_auxiliares then fills each danfe_etiqueta row and
' calls preencher_linhas_produto for that row's items. The print link passes the same dataset and
' the loaded logo image to the report.
Imports DevExpress.XtraReports.UI
Imports System.IO

Public Class frmMP_ImprimeDanfeEtiqueta

    ''' <summary>
    ''' Replaced by the loaded DataSet. The code reads the tables danfe_etiqueta, nfe_itens,
    ''' mp_parametros and logotipo from it.
    ''' </summary>
    Dim dsTabelas As New DataSet


    Private Sub frmMP_ImprimeDanfeEtiqueta_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' On failure carrega_datasets has already shown the error, so the form is only disposed
        ' and no logo is read.
        If carrega_datasets() = False Then
            dispose
        Else
            carregar_logo()
        End If

    End Sub

    ''' <summary>
    ''' Decodes the logo bytes from the first logotipo row as a bitmap. Any failure clears the
    ''' picture box, such as a missing table, no rows, a null value or bytes that are not an image.
    ''' It returns True in every case.
    ''' </summary>
    Public Function carregar_logo() As Boolean

        Try
            Dim bytes As Byte() = dsTabelas.Tables("logotipo").Rows(0)("logo")
            Dim stream2 As New MemoryStream(bytes)
            Dim bmp2 As New Bitmap(stream2)
            pctLogo710x355.Image = bmp2

        Catch ex As Exception
            pctLogo710x355.Image = Nothing
            pctLogo710x355.Refresh()
        End Try

        Return True

    End Function

    Public Function carrega_datasets() As Boolean

        Try

            exibir_aguardando()

            ' "D" calls frmMP_CarregarDanfeEtiqueta directly. Any other value goes through the web
            ' service client with the same three arguments.
            If wc_tipoacesso = "D" Then

                ' If nomeform matches none of the three cases, dsTabelas keeps its earlier value.
                ' At first load that is an empty DataSet, so the table count check below reports
                ' failure.
                Select Case stMarketPlace.nomeform


                    Case "frmMP_Pedidos"
                        dsTabelas = frmMP_CarregarDanfeEtiqueta(wn_wregcliente, stMarketPlace.codigolojavirtual, frmMP_Pedidos.tbDanfeEtq)

                    Case "frmMP_PedidosLoja"
                        dsTabelas = frmMP_CarregarDanfeEtiqueta(wn_wregcliente, stMarketPlace.codigolojavirtual, frmMP_PedidosLoja.tbDanfeEtq)

                    Case "frmMP_AutoEmissaoNFELote"
                        dsTabelas = frmMP_CarregarDanfeEtiqueta(wn_wregcliente, stMarketPlace.codigolojavirtual, frmMP_AutoEmissaoNFELote.tbDanfeEtq)


                End Select

            Else

                Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ' The instance created on the line above is replaced by the one returned by
                ' criar_obj_web(0).
                x = criar_obj_web(0)


                Select Case stMarketPlace.nomeform


                    Case "frmMP_Pedidos"
                        dsTabelas = x.frmMP_CarregarDanfeEtiqueta(wn_wregcliente, stMarketPlace.codigolojavirtual, frmMP_Pedidos.tbDanfeEtq)

                    Case "frmMP_PedidosLoja"
                        dsTabelas = x.frmMP_CarregarDanfeEtiqueta(wn_wregcliente, stMarketPlace.codigolojavirtual, frmMP_PedidosLoja.tbDanfeEtq)

                    Case "frmMP_AutoEmissaoNFELote"
                        dsTabelas = x.frmMP_CarregarDanfeEtiqueta(wn_wregcliente, stMarketPlace.codigolojavirtual, frmMP_AutoEmissaoNFELote.tbDanfeEtq)

                End Select


            End If

            fechar_aguardando()

            ' A DataSet with no tables counts as a server failure. False makes the Load handler
            ' dispose the form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The composed columns are filled before binding, so the bound rows already carry the
            ' final text.
            preencher_linhas_auxiliares()

            DanfeetiquetaBindingSource.DataSource = dsTabelas.Tables("danfe_etiqueta")

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, in case the exception came after
            ' exibir_aguardando.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Public Function preencher_linhas_auxiliares() As Boolean

        Dim wn As Integer
        Dim ws As String

        For wn = 0 To dsTabelas.Tables("danfe_etiqueta").Rows.Count - 1

            With dsTabelas.Tables("danfe_etiqueta").Rows(wn)

                ' linha1 to linha3 describe the issuer. linhacliente1 to linhacliente3 below
                ' describe the recipient, from the d_ columns.
                .Item("linha1") = "CNPJ: " & .Item("cnpj") & " - IE: " & .Item("ie")

                ws = .Item("tipologradouro") & " " & .Item("logradouro") & ", " & .Item("numero")

                ' The complement is appended only when it is non-blank after trimming, for example
                ' "Rua X, 10 - Sala 2".
                If Trim(.Item("complemento")) <> "" Then
                    ws = ws & " - " & Trim(.Item("complemento"))
                End If


                .Item("linha2") = ws

                ws = Trim(.Item("cidade")) & " - " & Trim(.Item("estado"))

                .Item("linha3") = ws


                ' A d_codpessoa of 1 selects CPF, and any other value selects CNPJ.
                If .Item("d_codpessoa") = 1 Then
                    .Item("linhacliente1") = "CPF: " & .Item("d_cpf")
                Else
                    .Item("linhacliente1") = "CNPJ: " & .Item("d_cnpj")
                End If

                ws = Trim(.Item("d_logradouro")) & ", " & .Item("d_numero")
                .Item("linhacliente2") = ws

                ws = Trim(.Item("d_cidade")) & " - " & Trim(.Item("d_estado"))
                .Item("linhacliente3") = ws

                ' Only the first mp_parametros row is read, and it applies to every label. "S"
                ' writes the total with two decimals, grouped by the current culture. Any other
                ' value leaves linhavalor empty.
                If dsTabelas.Tables("mp_parametros").Rows(0)("exibirvalordanfe") = "S" Then
                    .Item("linhavalor") = "Valor Total da Nota Fiscal: R$ " & Format(.Item("tot_nota"), "n2")
                Else
                    .Item("linhavalor") = ""
                End If

                preencher_linhas_produto(wn)

            End With

        Next

        Return True

    End Function
    ''' <summary>
    ''' Runs only when imprimiritensdanfeetq is True; otherwise the product columns of row wnl are
    ''' left as they are. It scans every nfe_itens row and takes those whose cod_cabec equals the
    ''' label's codigo.
    ''' </summary>
    Public Function preencher_linhas_produto(wnl As Integer) As Boolean
        Dim wn As Integer
        Dim wnp As Integer
        Dim wnresto As Integer
        Dim ws As String

        wnp = 0

        ws = ""

        With dsTabelas.Tables("danfe_etiqueta").Rows(wnl)

            If stMarketPlace.imprimiritensdanfeetq = True Then

                For wn = 0 To dsTabelas.Tables("nfe_itens").Rows.Count - 1


                    If dsTabelas.Tables("nfe_itens").Rows(wn)("cod_cabec") = .Item("codigo") Then

                        ' The item's own code is used when non-blank; otherwise the product code
                        ' is used.
                        If Trim(dsTabelas.Tables("nfe_itens").Rows(wn)("codproprio")) <> "" Then
                            ws = dsTabelas.Tables("nfe_itens").Rows(wn)("codproprio")
                        Else
                            ws = dsTabelas.Tables("nfe_itens").Rows(wn)("codigoproduto")
                        End If


                        ' wnp counts every matching item, but only the first five are written to
                        ' linhaproduto1 to linhaproduto5.
                        wnp += 1

                        Select Case wnp

                            Case 1
                                .Item("linhaproduto1") = dsTabelas.Tables("nfe_itens").Rows(wn)("qtd") & " x " & ws & " - " & dsTabelas.Tables("nfe_itens").Rows(wn)("descricaoproduto")

                            Case 2
                                .Item("linhaproduto2") = dsTabelas.Tables("nfe_itens").Rows(wn)("qtd") & " x " & ws & " - " & dsTabelas.Tables("nfe_itens").Rows(wn)("descricaoproduto")

                            Case 3
                                .Item("linhaproduto3") = dsTabelas.Tables("nfe_itens").Rows(wn)("qtd") & " x " & ws & " - " & dsTabelas.Tables("nfe_itens").Rows(wn)("descricaoproduto")

                            Case 4
                                .Item("linhaproduto4") = dsTabelas.Tables("nfe_itens").Rows(wn)("qtd") & " x " & ws & " - " & dsTabelas.Tables("nfe_itens").Rows(wn)("descricaoproduto")

                            Case 5
                                .Item("linhaproduto5") = dsTabelas.Tables("nfe_itens").Rows(wn)("qtd") & " x " & ws & " - " & dsTabelas.Tables("nfe_itens").Rows(wn)("descricaoproduto")

                        End Select

                    End If

                Next

                ' The singular header appears only for exactly one item, so zero items also gives
                ' "Itens".
                If wnp = 1 Then
                    .Item("linhaprodutocabec") = "Item"
                Else
                    .Item("linhaprodutocabec") = "Itens"
                End If

                ' Items past the fifth are summarised. With 8 matches, wnresto is 3 and the text
                ' is "+3 Itens". With 6 it is "+1 Item", and with 5 or fewer the column is empty.
                If wnp > 5 Then

                    wnresto = wnp - 5

                    If wnresto = 1 Then
                        .Item("linhaprodutofinal") = "+1 Item"
                    Else
                        .Item("linhaprodutofinal") = "+" & wnresto & " Itens"
                    End If

                Else
                    .Item("linhaprodutofinal") = ""
                End If

            End If

        End With

        Return True

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked


        ' The report gets the whole DataSet. The logo comes from the picture box, so if the logo
        ' failed to load the report shows no image.
        Dim rpt As New rptDanfeEtiqueta1

        rpt.DataSource = dsTabelas
        rpt.ShowPrintMarginsWarning = False
        rpt.pctLogo.Image = pctLogo710x355.Image
        rpt.ShowPreview()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        dispose

    End Sub


End Class
