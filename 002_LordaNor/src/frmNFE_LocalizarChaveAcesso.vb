' Lets the user look up NF-e access keys for a product and build a separate list of chosen keys.
' On load the store list is fetched and bound. Picking a product in a dialog fetches its keys into
' the upper grid. Keys are then added to, or removed from, the DsNFEConsultas.chavesacesso list,
' which can be printed or copied into tbChaveMemoria. Every fetch calls a local routine when
' wc_tipoacesso is "D", and otherwise calls the web service client returned by criar_obj_web(0).
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports LordaNor.dsPedidoVenda
Imports LordaNor.webLordaNorRetaguarda
Imports LordaNor.webRotinasNVMobile

Public Class frmNFE_LocalizarChaveAcesso

    ''' <summary>
    ''' Both tables are replaced by the table each fetch returns, so Rows.Clear only empties the
    ''' previously held table.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbChaves As New DataTable

    Private Sub frmNFE_LocalizarChaveAcesso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the grid layout saved under the form name by cmdSalvarLayout.
        carregar_layout_grid(GridView1, Me.Name)
        ' A failed load disposes the form while it is still loading, so it never stays open
        ' without a store list.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean

        Dim blRetorno As Boolean

        tbLoja.Rows.Clear()
        ' Clearing the chosen-key list here means each successful or failed load starts with an
        ' empty selection.
        DsNFEConsultas.chavesacesso.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbLoja = carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            Else
                Dim WSR As New ServiceNVRetaguardaSoapClient
                ' The client created by New is discarded and replaced by the configured instance.
                WSR = criar_obj_web(0)
                tbLoja = WSR.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            End If

            fechar_aguardando()

            ' An empty result counts as failure, so the binding is skipped and the function
            ' returns False.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                blRetorno = False
                GoTo Sair
            End If

            LojaBindingSource.DataSource = tbLoja

            blRetorno = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            blRetorno = False
        End Try

Sair:

        carrega_dataset = blRetorno

    End Function

    Private Sub navBuscar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscar.LinkClicked

        ' The flag is reset first, so closing the dialog without confirming leaves it False and no
        ' fetch runs.
        stNFEProduto.confirma = False
        frmNFE_EscolherProdutoChave.ShowDialog()

        If Not stNFEProduto.confirma Then Exit Sub

        carregar_chaves()

    End Sub

    Public Function carregar_chaves() As Boolean

        Dim blRetorno As Boolean

        tbChaves.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' The model, colour and size codes come from the product confirmed in
                ' frmNFE_EscolherProdutoChave.
                tbChaves = nfeConsulta_chaves_acesso(wn_wregcliente, stNFEProduto.codmodelo, stNFEProduto.codmodelocor, stNFEProduto.codtamanho)
            Else
                Dim WSR As New ServiceNVRetaguardaSoapClient
                WSR = criar_obj_web(0)
                tbChaves = WSR.nfeConsulta_chaves_acesso(wn_wregcliente, stNFEProduto.codmodelo, stNFEProduto.codmodelocor, stNFEProduto.codtamanho)
            End If

            fechar_aguardando()

            ' On an empty result the binding source still points at the earlier table, which was
            ' just cleared, so the grid shows nothing.
            If tb_Vazia(tbChaves) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                blRetorno = False
                GoTo Sair
            End If

            RelacaochavesBindingSource.DataSource = tbChaves

            blRetorno = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            blRetorno = False
        End Try

Sair:

        carregar_chaves = blRetorno

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim x, y As Integer
        Dim chaveacesso As String
        Dim blEscreve As Boolean

        If Not linha_valida(GridView1) Then Exit Sub

        ' The table row index is taken from the grid's current row through wn_linhadev.
        chaveacesso = tbChaves.Rows(wn_linhadev(GridView1)).Item("chaveacessonfe")

        If chaveacesso = "" Then
            Exit Sub
        End If

        blEscreve = True

        ' A linear scan rejects duplicates: if the key is already listed, a warning appears and
        ' nothing is added.
        For x = 0 To (DsNFEConsultas.chavesacesso.Rows.Count - 1)

            With DsNFEConsultas.chavesacesso.Rows(x)

                If .Item("chaveacessonfe") = chaveacesso Then

                    mensagem("Atenção!", "Chave de acesso já relacionada.")
                    blEscreve = False

                    Exit For

                End If

            End With

        Next

        If Not blEscreve Then
            Exit Sub
        End If

        ' A blank row is appended, then its key is set on the last index, which is the new row.
        DsNFEConsultas.chavesacesso.Rows.Add()

        y = DsNFEConsultas.chavesacesso.Rows.Count - 1

        DsNFEConsultas.chavesacesso.Rows(y).Item("chaveacessonfe") = chaveacesso

        ' AcceptChanges commits the new row, leaving the table with no pending changes.
        DsNFEConsultas.chavesacesso.AcceptChanges()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If Not linha_valida(GridView3) Then Exit Sub

        If Not confirma("Excluir", "Pode excluir chave de acesso " & DsNFEConsultas.chavesacesso.Rows(wn_linhadev(GridView3)).Item("chaveacessonfe") & " ?") Then Exit Sub

        ' After Delete the row stays in Rows marked Deleted until AcceptChanges removes it, so
        ' Count and index loops stay correct.
        DsNFEConsultas.chavesacesso.Rows(wn_linhadev(GridView3)).Delete()

        DsNFEConsultas.chavesacesso.AcceptChanges()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        If DsNFEConsultas.chavesacesso.Rows.Count = 0 Then Exit Sub

        ImpressaoDev.botao_imprimir(GridControl2, GridView3, "Chave de Acesso NFe", False)

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Dim x As Integer

        If DsNFEConsultas.chavesacesso.Rows.Count = 0 Then Exit Sub

        ' The column is created only on the first copy, so repeated copies reuse the same schema.
        If tbChaveMemoria.Columns.Count = 0 Then
            tbChaveMemoria.Columns.Add("chaveacessonfe", GetType(System.String))
        End If

        tbChaveMemoria.Rows.Clear()

        For x = 0 To (DsNFEConsultas.chavesacesso.Rows.Count - 1)

            With DsNFEConsultas.chavesacesso.Rows(x)

                tbChaveMemoria.Rows.Add()

                ' The memory table is cleared first, so index x matches the row just added there.
                tbChaveMemoria.Rows(x).Item("chaveacessonfe") = .Item("chaveacessonfe")

            End With

        Next

        mensagem("Copia", "Chave de acesso copiadas.")

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Busca Chave de Acesso NFe", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
