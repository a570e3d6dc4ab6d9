' Loads one store's NF-e/NFC-e issuer settings from the server into this form and rebuilds the
' issuer INI text from them. On load, the store code is taken from the list form's selected grid
' row. carrega_dataset then reloads every table through either a local service object or a SOAP
' client, rejects the load if any table is empty, binds the lookups and builds display rows with
' retorna_linha_razao and retorna_linha_endereco. Load then copies the first tbEndereco row into
' the controls. retornaINI_preenchido rewrites certificate, password, UF and CSC keys in that INI
' text, using tbEndereco row 0 and the stCertidicadoDigital.alteroucertificado flag that Load
' resets.
Partial Public Class frmNFE_emissornovo
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmNFE_emissornovo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' carrega_dataset filters the store query by wn_codigoloja, so this must be set before it
        ' runs.
        wn_codigoloja = My.Forms.frmNFE_emissorlista.tbLoja.Rows(wn_linhadev(My.Forms.frmNFE_emissorlista.GridView1))("codigo")
        ' With the flag False, retornaINI_preenchido takes the certificate data and password from
        ' the loaded store row rather than from any certificate chosen earlier, until other code
        ' sets it True again.
        stCertidicadoDigital.alteroucertificado = False
        ' On failure carrega_dataset has already shown its error, so the form is disposed and no
        ' control is filled from empty tables.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Only the VELMEREX user gets the issuer panels and the fourth tab (index 3).
        If stUsuario.descricao = "VELMEREX" Then
            Me.fraVelmerex.Enabled = True
            ' The second panel also needs the store's nfceDetalhada flag to be True.
            If tbEndereco.Rows(0)("nfceDetalhada") = True Then
                Me.fraVelmerex2.Enabled = True
            Else
                Me.fraVelmerex2.Enabled = False
            End If
            Me.XtraTabControl1.TabPages(3).PageVisible = True
        Else
            Me.fraVelmerex.Enabled = False
            Me.fraVelmerex2.Enabled = False
            Me.XtraTabControl1.TabPages(3).PageVisible = False
        End If

        ' Only row 0 is read, because the store query is filtered by the single store code.
        With tbEndereco.Rows(0)
            cmbRegime.EditValue = .Item("cod_regime")
            Me.txtFone.Text = .Item("fone")
            Me.spUltimaNota.Value = .Item("ultimanota")
            Me.spSerie.Value = .Item("serie")
            Me.txtIDCSC.Text = .Item("idcsc")
            Me.txtCSC.Text = .Item("csc")
            Me.txtLinkProducao.Text = .Item("linkqrcode")

            'Informaçoes do simples
            Me.txtcfop.Text = .Item("cfop")
            Me.txticms_cst.Text = .Item("icms_cst")
            Me.txticms_aliquota.Value = .Item("icms_aliquota")
            Me.txtpis_cst.Text = .Item("pis_cst")
            Me.txtpis_aliquota.Value = .Item("pis_aliquota")
            Me.txtcofins_cst.Text = .Item("cofins_cst")
            Me.txtcofins_aliquota.Value = .Item("cofins_aliquota")
            Me.txtcfopst.Text = .Item("cfopST")
            Me.txticms_cstST.Text = .Item("icms_cstST")
            Me.txticms_aliquotaST.Value = .Item("icms_aliquotaST")
            Me.txtpis_cstST.Text = .Item("pis_cstST")
            Me.txtpis_aliquotaST.Value = .Item("pis_aliquotaST")
            Me.txtcofins_cstST.Text = .Item("cofins_cstST")
            Me.txtcofins_aliquotaST.Value = .Item("cofins_aliquotaST")
            Me.txtobsSAT.Text = .Item("obsSAT")
            ' A DBNull expiry date is shown as no certificate. Otherwise the date is shown in
            ' short date format ("d").
            If IsDBNull(.Item("validadePFX")) Then
                Me.lblCertificado.ForeColor = System.Drawing.Color.Red
                Me.lblCertificado.Text = "Certificado não Cadastrado"
            Else
                Me.lblCertificado.ForeColor = System.Drawing.Color.Black
                Me.lblCertificado.Text = "Certificado válido até " + Format(.Item("validadePFX"), "d")
            End If

            'tratar base do ini agora
            Me.txtCompleto.Text = .Item("arquivoINI")
        End With

    End Sub

    ''' <summary>
    ''' Returns True only when all seven loaded tables have rows and the display rows are built. Any
    ''' exception closes the wait indicator, shows its message and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbEndereco.Rows.Clear()
        tbRegime.Rows.Clear()
        tbNFCeParametros.Rows.Clear()
        tbcontrole.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses WebServiceLocal, and any other value uses a new SOAP client
            ' from criar_obj_web(0). Both branches make the same calls with the same arguments, so
            ' a change to one must be copied to the other.
            If wc_tipoacesso = "D" Then
                tbEndereco = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
                tbRegime = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_regime", "codigo")
                tbEstado = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "a_estado", "codigo")
                tbNFCeDetalhada = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_emissordetalhado", "estacao", "cod_loja", wn_codigoloja)
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
                tbNFCeParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfce_parametros", "codigo")
                tbcontrole = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
            Else
                Dim sws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                sws = criar_obj_web(0)
                tbEndereco = sws.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
                tbRegime = sws.carrega_cadastro_padrao(wn_wregcliente, "nfe_regime", "codigo")
                tbEstado = sws.carrega_cadastro_padrao(wn_wregcliente, "a_estado", "codigo")
                tbNFCeDetalhada = sws.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_emissordetalhado", "estacao", "cod_loja", wn_codigoloja)
                tbLoja = sws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
                tbNFCeParametros = sws.carrega_cadastro_padrao(wn_wregcliente, "nfce_parametros", "codigo")
                tbcontrole = sws.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
            End If

            fechar_aguardando()
            ' A single empty table fails the whole load.
            If tb_Vazia(tbEndereco) Or tb_Vazia(tbRegime) Or tb_Vazia(tbEstado) Or tb_Vazia(tbNFCeDetalhada) Or tb_Vazia(tbLoja) Or tb_Vazia(tbNFCeParametros) Or tb_Vazia(tbcontrole) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after the emptiness check, so the lookups never point at empty
            ' tables.
            Me.NferegimeBindingSource.DataSource = tbRegime
            Me.NfeemissordetalhadoBindingSource.DataSource = tbNFCeDetalhada
            Me.LojaBindingSource.DataSource = tbLoja


            ' The base INI template replaces txtBase only when it is non-empty. Otherwise txtBase
            ' keeps its current text.
            If tbNFCeParametros.Rows(0)("baseini") <> "" Then
                txtBase.Text = tbNFCeParametros.Rows(0)("baseini")
            End If

            ' One display row is built per tbEndereco row at the same index c, so display row c
            ' matches source row c. AcceptChanges marks the rows unchanged so they don't count as
            ' pending additions.
            DsNFE.endereco_exibe.Rows.Clear()
            For c = 0 To tbEndereco.Rows.Count - 1
                DsNFE.endereco_exibe.Rows.Add()
                With DsNFE.endereco_exibe.Rows(c)
                    .Item("razao") = retorna_linha_razao(c, 2)
                    .Item("endereco") = retorna_linha_endereco(c)
                End With
            Next
            DsNFE.endereco_exibe.AcceptChanges()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' wn_pessoa = 2 appends CNPJ/IE, and any other value appends CPF/RG. With both documents the
    ''' line reads "CNPJ: x  -  IE: y", with only one it shows that one, and with neither only the
    ''' name remains. An empty razaonfe returns "" even when documents exist. Example: razaonfe
    ''' "Loja X", cnpj "123", ie "" gives "Loja X" + CRLF + "CNPJ: 123".
    ''' </summary>
    Public Function retorna_linha_razao(ByVal wn_linha As Integer, ByVal wn_pessoa As Integer) As String
        Dim ws_endereco As String
        ws_endereco = Trim(tbEndereco.Rows(wn_linha)("razaonfe"))
        If ws_endereco <> "" Then
            With tbEndereco.Rows(wn_linha)
                If wn_pessoa = 2 Then
                    If Trim(.Item("cnpj")) <> "" And Trim(.Item("ie")) <> "" Then
                        ws_endereco = ws_endereco + vbCrLf + ("CNPJ: ") & .Item("cnpj") & "  -  IE: " & .Item("ie")
                    Else
                        If Trim(.Item("cnpj")) <> "" Then
                            ws_endereco = ws_endereco + vbCrLf + ("CNPJ: ") & .Item("cnpj")
                        Else
                            If Trim(.Item("ie")) <> "" Then
                                ws_endereco = ws_endereco + vbCrLf + ("IE: ") & .Item("ie")
                            End If
                        End If
                    End If
                Else
                    If Trim(.Item("cpf")) <> "" And Trim(.Item("rg")) <> "" Then
                        ws_endereco = ws_endereco + vbCrLf + ("CPF: ") & .Item("cpf") & "  -  RG: " & .Item("rg")
                    Else
                        If Trim(.Item("cpf")) <> "" Then
                            ws_endereco = ws_endereco + vbCrLf + ("CPF: ") & .Item("cpf")
                        Else
                            If Trim(.Item("rg")) <> "" Then
                                ws_endereco = ws_endereco + vbCrLf + ("RG: ") & .Item("rg")
                            End If
                        End If
                    End If
                End If
            End With
        End If

        Return ws_endereco

    End Function

    ''' <summary>
    ''' Builds three lines (street, district/city/state, CEP and IBGE code) only when logradouro is
    ''' non-empty. Otherwise it returns "".
    ''' </summary>
    Public Function retorna_linha_endereco(ByVal wn_linha As Integer) As String
        Dim ws_endereco As String
        ws_endereco = ""
        With tbEndereco.Rows(wn_linha)
            If Trim(.Item("logradouro")) <> "" Then
                ' The outer Trim removes spaces left at the ends by empty parts, but not doubled
                ' spaces in the middle. Example: "Rua", "A", "10", "" gives "Rua A 10".
                ws_endereco = Trim(Trim(.Item("tipologradouro")) + " " + Trim(.Item("logradouro")) + " " + Trim(.Item("numero")) + " " + Trim(.Item("complemento")))
                ws_endereco = ws_endereco + vbCrLf + Trim(.Item("bairro")) + " " + Trim(.Item("cidade")) + " " + Trim(.Item("estado"))
                ws_endereco = ws_endereco + vbCrLf + "CEP: " + Trim(.Item("cep")) + "  Código IBGE: " & .Item("cidadeibge")
            End If
        End With

        ws_endereco = Trim(ws_endereco)
        Return ws_endereco
    End Function

    ''' <summary>
    ''' Returns the INI text with certain keys rewritten and every other line kept as is, joined by
    ''' CRLF with no trailing newline. As a side effect it may copy the base template into
    ''' txtCompleto.
    ''' </summary>
    Public Function retornaINI_preenchido() As String
        Dim ws_texto As String
        Dim wn_contador As Integer = 0

        ws_texto = ""
        If txtCompleto.Text = "" Then txtCompleto.Text = txtBase.Text

        Dim ws_linha As String

        Dim wb_inserecertificado As Boolean
        wb_inserecertificado = False
        Dim wb_inserecodigo As Boolean
        wb_inserecodigo = False
        Dim wb_inseriuf As Boolean
        wb_inseriuf = False
        Dim wb_inseriIDCSC As Boolean
        wb_inseriIDCSC = False
        Dim wb_inseriCSC As Boolean
        wb_inseriCSC = False

        For wn_contador = 0 To txtCompleto.Lines.Length - 1
            ws_linha = txtCompleto.Lines(wn_contador)

            ' Section flags are set once and never cleared. Once [DFe] appears, matching keys in
            ' any later section are also replaced, while keys before the header are left
            ' untouched. Header matching is exact and case-sensitive.
            If ws_linha = "[DFe]" Then
                wb_inserecertificado = True
                wb_inserecodigo = True
                wb_inseriuf = True
            End If

            If ws_linha = "[NFe]" Then
                wb_inseriIDCSC = True
                wb_inseriCSC = True
            End If

            ' Prefixes must start at the first character and match case exactly. The value is the
            ' newly chosen certificate's data when it was changed in this session, and the trimmed
            ' stored dadosPFX otherwise.
            If Mid(ws_linha, 1, 9) = "DadosPFX=" And wb_inserecertificado = True Then
                If stCertidicadoDigital.alteroucertificado = True Then
                    ws_linha = "DadosPFX=" + stCertidicadoDigital.dados
                Else
                    ws_linha = "DadosPFX=" + Trim(tbEndereco.Rows(0)("dadosPFX"))
                End If
            End If

            ' The password follows the same rule as the certificate data, using the encrypted
            ' password fields.
            If Mid(ws_linha, 1, 6) = "Senha=" And wb_inserecodigo = True Then
                If stCertidicadoDigital.alteroucertificado = True Then
                    ws_linha = "Senha=" + stCertidicadoDigital.senhacrypto
                Else
                    ws_linha = "Senha=" + Trim(tbEndereco.Rows(0)("senhaPFXcrypto"))
                End If
            End If

            ' Replaced with the store's state from row 0.
            If Mid(ws_linha, 1, 3) = "UF=" And wb_inseriuf = True Then
                ws_linha = "UF=" + Trim(tbEndereco.Rows(0)("estado"))
            End If
            ' IdCSC and CSC are read from the text boxes, so unsaved edits go into the INI.
            ' "IdCSC=" lines don't match the "CSC=" test below, because Mid compares from position
            ' 1.
            If Mid(ws_linha, 1, 6) = "IdCSC=" And wb_inseriIDCSC = True Then
                ws_linha = "IdCSC=" + Trim(Me.txtIDCSC.Text)
            End If

            If Mid(ws_linha, 1, 4) = "CSC=" And wb_inseriCSC = True Then
                ws_linha = "CSC=" + Trim(Me.txtCSC.Text)
            End If

            ' The first line is taken as is, and each later line is appended after a CRLF.
            If ws_texto = "" Then
                ws_texto = ws_linha
            Else
                ws_texto = ws_texto + vbCrLf + ws_linha
            End If
        Next

        Return ws_texto

    End Function

End Class
