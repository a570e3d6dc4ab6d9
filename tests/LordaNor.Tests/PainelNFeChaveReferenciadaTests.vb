' On a new database, a note whose referenced key was typed in the grid's new row (a row that leaves the ECF fields
' NULL) is issued from the panel.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Issues an NF-e that references a typed access key and checks it is authorized. The store and
''' CFOP rows and the stNFE fields prepare frmNFE_Nota. The key goes into the grid's editing row
''' before the note is saved, then frmNFE_Painel loads that note and emits it. A timer from
''' responder answers every dialog each command opens, collecting message texts for failure output.
''' Dispose closes any panel left open.
''' </summary>
Public Class PainelNFeChaveReferenciadaTests
    Inherits TesteRibbon
    Implements IDisposable

    ''' <summary>
    ''' Used both by the CFOP insert and by stNFE.codcfop. The insert runs only when the code is
    ''' absent, so reruns on the same database reuse the row.
    ''' </summary>
    Private Const wn_cfop As Integer = 95103
    Private ReadOnly wc_mensagens As New List(Of String)

    Public Sub New()
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/invoicy/homologacao")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy, because closing a form removes it from OpenForms during the loop.
        For Each frm In Application.OpenForms.OfType(Of frmNFE_Painel)().ToList()
            frm.Close()
        Next
    End Sub

    ' Answers Sim and Ok, and presses Emitir in the issue screen, which the user then leaves.
    Private Function responder() As Timer
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside the modal loops
        ' that PerformClick starts.
        Dim tm As New Timer With {.Interval = 100}
        Dim vistas As New List(Of Form)
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf f Is frmMensagem Then
                                        ' The body is read from the public variable before Ok
                                        ' closes the dialog.
                                        wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(f, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    ' Emitir is pressed once per form, and only after no
                                    ' frmAguardando wait window is open, so the form's load has
                                    ' finished. vistas stops later ticks from clicking the same
                                    ' form again.
                                    If TypeOf f Is frmNFE_Emitir AndAlso f.Visible AndAlso Not vistas.Contains(f) AndAlso Not Application.OpenForms.OfType(Of frmAguardando).Any() Then
                                        vistas.Add(f)
                                        ' The click is posted rather than run, so this tick
                                        ' returns and the timer can answer the dialogs that Emitir
                                        ' opens.
                                        f.BeginInvoke(New Action(Sub()
                                                                     CType(f, frmNFE_Emitir).cmdEmitir.PerformClick()
                                                                     If Not f.IsDisposed Then f.Dispose()
                                                                 End Sub))
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    <Fact>
    Public Sub Nota_com_chave_referenciada_digitada_e_emitida()
        ' The issuer and the sale CFOP as their screens save them.
        consulta("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj, cidadeibge, estado, ibgeuf, tipologradouro, logradouro, numero, complemento, bairro, cidade, cep, fone, email, chaveacesso, codigoempresa, homologacao) " &
            "values ('LOJA REF', 'LOJA REF LTDA', 1, 700, 3, '111222333444', '11.222.333/0001-81', 3550308, 'SP', 35, 'RUA', 'DAS FLORES', '10', '', 'CENTRO', 'SAO PAULO', '01001-000', '1133334444', '', '', 0, 1)")
        If consulta("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then
            consulta("insert into nfe_cfop (codigo, descricao, natureza, devolucao, entrada, finnfe, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, optbasenormalipi, optbasenormalpis, optbasenormalcofins, ibptnormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
                "values (" & wn_cfop & ", 'VENDA REF', 'VENDA DE MERCADORIA', 0, 0, 1, 12, '00', '20', 0, '53', 1, '01', 3, '01', 1, 1, 3, 1, 1, 0, '', '', '', '')")
        End If
        consulta("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")
        VariaveisPublicas.stNFE = New VariaveisPublicas.StructureNFE
        VariaveisPublicas.stNFE.procedencia = "N"
        VariaveisPublicas.stNFE.operacao = "I"
        ' The store inserted above is the newest row, so max(codigo) gives its code.
        VariaveisPublicas.stNFE.codemissor = consulta("select max(codigo) from loja").Rows(0)(0)
        VariaveisPublicas.stNFE.codcfop = wn_cfop
        ' End Using disposes the timer and the form. The timer starts first so dialogs raised
        ' during Show are answered.
        Using tm = responder(), frm As New frmNFE_Nota
            frm.Show()
            frm.optPessoa.EditValue = 1
            frm.txtRazao.Text = "CLIENTE REF"
            frm.txtCPF.Text = "529.982.247-25"
            frm.txtCEP.Text = "01001-000"
            frm.txtLogradouro.Text = "PRACA DA SE"
            frm.txtNumero.Text = "1"
            frm.txtBairro.Text = "SE"
            frm.txtCidade.Text = "SAO PAULO"
            frm.SpinEdit1.EditValue = 3550308
            Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
            rw("codigoproduto") = "991"
            rw("descricaoproduto") = "PRODUTO 991"
            rw("ncm") = "61091000"
            rw("unidadeproduto") = "UN"
            rw("qtd") = 1
            rw("precobruto") = 30D
            rw("desconto") = 0D
            frm.DsNFE.nfe_itens.Rows.Add(rw)
            frm.cmbEstado.EditValue = "SP"
            ' The key typed in the referenced notes' new row, and nothing else of that row.
            frm.XtraTabControl2.SelectedTabPage = frm.XtraTabPage4
            ' The grid's DataGridView without a DataSource is the new-row editor. First throws if
            ' there is none.
            Dim linha As DataGridView = frm.GridControl2.Controls.OfType(Of DataGridView)().First(Function(d) d.DataSource Is Nothing)
            linha.Focus()
            linha.CurrentCell = linha.Rows(0).Cells(0)
            linha.BeginEdit(True)
            ' Only this cell is typed, so the row's ECF fields stay NULL.
            linha.EditingControl.Text = "35260511222333000181550010000003011000003015"
            frm.BarButtonItem1.PerformClick()
        End Using
        ' Read after the save; the assertion below needs stNFE.confirma to be true.
        Dim wn_nota As Integer = VariaveisPublicas.stNFE.codnota
        Assert.True(VariaveisPublicas.stNFE.confirma, String.Join(" | ", wc_mensagens))
        ' The default instance is used because Dispose closes it after the test.
        Dim painel As frmNFE_Painel = LordaNor.My.MyProject.Forms.frmNFE_Painel
        Using tm = responder()
            painel.Show()
            Assert.True(painel.carrega_notacodigo(wn_nota))
            painel.GridView1.FocusedRowHandle = 0
            painel.cmdEmitirSEFAZ.PerformClick()
        End Using
        Assert.DoesNotContain("Erro na montagem do XML de envio.", wc_mensagens)
        ' Code 100 means the emitted note was authorized.
        Assert.Equal("100", consulta("select codigosefaz from nfe_cabec where codigo=" & wn_nota).Rows(0)(0).ToString())
    End Sub

End Class
