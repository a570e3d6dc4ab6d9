''' <summary>
''' Edits the root directory option and root letter of the store selected in frmLojas' grid. On load
''' it reads that store's record, either through a local function when wc_tipoacesso is "D" or
''' through the web service client otherwise, and fills the two fields from the first returned row.
''' The save buttons validate the pair with consiste_letra and then call salvar_logo, either with
''' the store's code or with 0 from the all-stores button. The form disposes itself when loading
''' fails, when a save succeeds, or when it is closed.
''' </summary>
Public Class frmLojasLetra
    Private tbLoja As DataTable = New DataTable("loja")
    Private wn_codigoloja As Integer
    '-----------------------------------------------------------------------------------
    ' Evento de carregamento do formulario
    '-----------------------------------------------------------------------------------
    Private Sub frmLojasLetra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Code and name come from the row currently selected in frmLojas.GridView1, so that form
        ' must be open with a row selected before this one loads.
        wn_codigoloja = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("codigo")
        LabelControl6.Text = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("fantasia")
        If Not carrega_datasets() Then
            Me.Dispose()
        Else
            ' Only row 0 is read; the load is filtered by codigo, so one row per store is
            ' expected.
            optDiretorioRaiz.EditValue = tbLoja.Rows(0)("diretorio_raiz")
            txtLetraRaiz.Text = tbLoja.Rows(0)("letra_raiz")
        End If
    End Sub
    '-----------------------------------------------------------------------------------
    ' Carrega os dataSets necessários
    '-----------------------------------------------------------------------------------
    Public Function carrega_datasets() As Boolean
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            'VERIFICA O ACESSO PARA TRAZER OS REGISTROS DA FORMA CORRETA
            If wc_tipoacesso = "D" Then
                tbLoja = carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
            Else
                Dim wsk = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsk = criar_obj_web(0)
                tbLoja = wsk.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
            End If
            fechar_aguardando()
            ' An empty result counts as a load failure, and the caller then disposes the form.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' The wait indicator is closed before the error is shown, so a failed call does not
            ' leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdUmaLoja_Click(sender As Object, e As EventArgs) Handles cmdUmaLoja.Click
        If Not consiste_letra() Then
            Return
        End If
        If salvar_logo(wn_codigoloja) Then
            Me.Dispose()
        End If
    End Sub
    Private Sub cmdTodasLojas_Click(sender As Object, e As EventArgs) Handles cmdTodasLojas.Click
        If Not consiste_letra() Then
            Return
        End If
        If Not confirma("Salvar para Todas", "Deseja salvar configuração para TODAS as lojas?") Then
            Return
        End If
        ' The all-stores path sends 0 as the store code, and only after the user confirms.
        If salvar_logo(0) Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' vf tracks only exceptions from the call. A call that completes but is refused is reported in
    ''' the returned table, whose first row carries a vf flag and a mensagem text.
    ''' </summary>
    Public Function salvar_logo(wn_codigo As Integer) As Boolean
        Dim vf = True
        Dim dt As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = frmLojas_Letra(wn_wregcliente, wn_codigo, optDiretorioRaiz.EditValue, txtLetraRaiz.Text)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsk = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsk = criar_obj_web(0)
                dt = wsk.frmLojas_Letra(wn_wregcliente, wn_codigo, optDiretorioRaiz.EditValue, txtLetraRaiz.Text)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' Even after a successful call, the server can reject the save through this flag, and its
        ' message is shown to the user.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
            Return False
        End If
        Return True
    End Function
    Public Function consiste_letra() As Boolean
        txtLetraRaiz.Text = Trim(txtLetraRaiz.Text)
        ' Options 0, 1 and 9 need an empty letter, and 3, 4 and 5 need one. Any other option
        ' passes unchecked. For example, option 4 with "  " trims to "" and is rejected.
        If optDiretorioRaiz.EditValue = 0 Or optDiretorioRaiz.EditValue = 1 Or optDiretorioRaiz.EditValue = 9 Then
            If txtLetraRaiz.Text <> "" Then
                mensagem("Atenção!", "Descrição inválida para a forma de pagamento.")
                Return False
            End If
        Else
            If optDiretorioRaiz.EditValue = 3 Or optDiretorioRaiz.EditValue = 4 Or optDiretorioRaiz.EditValue = 5 Then
                If txtLetraRaiz.Text = "" Then
                    mensagem("Atenção!", "Informa a Descrição para a forma de pagamento.")
                    Return False
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Closes the form without saving.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
