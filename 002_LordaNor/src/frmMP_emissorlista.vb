''' <summary>
''' Lists stores flagged for NF-e issuing in a grid and lets the user pick one as the issuer. On
''' load it limits the list to the user's own store unless stNFE.mostratodosemissores is set. It
''' then builds a SELECT description in helper tables and runs it through a local service or a SOAP
''' client. Picking a row stores its code in stNFE.codemissor and closes the form, while exit sets
''' stNFE.confirma to False.
''' </summary>
Public Class frmMP_emissorlista

    Dim tbLoja As New DataTable
    ''' <summary>
    ''' Zero means no store filter; Load sets it before carrega_dataset reads it.
    ''' </summary>
    Dim codloja As Integer = 0

    Private Sub frmMP_emissorlista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        codloja = 0
        'verifica acesso
        If stNFE.mostratodosemissores = False Then
            ' A user whose cod_loja is 0 still sees all issuing stores.
            If stUsuario.cod_loja <> 0 Then
                codloja = stUsuario.cod_loja
            End If
        End If
        ' A failed load closes the form before the user can pick anything.
        If carrega_dataset() = False Then Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tborder, tbgroup)
        'insere tabelas
        tabelas_SELECT_inserirtabela(tbTabelas, "loja", "loja", 0)
        'insere campos
        tabelas_SELECT_inserircampos(tbCampos, "loja", "codigo")
        tabelas_SELECT_inserircampos(tbCampos, "loja", "fantasia")
        tabelas_SELECT_inserircampos(tbCampos, "loja", "razao")
        'insere where
        tabelas_SELECT_inserirwhere(tbWhere, "loja", "emitenfemp", "Bit", 0, Today, "", 0, True, "=")
        ' With codloja 3, only store 3 is returned.
        If codloja <> 0 Then tabelas_SELECT_inserirwhere(tbWhere, "loja", "codigo", "Int", codloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tborder, "loja", "fantasia")
        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal; any other value uses the SOAP client from
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tborder, tbgroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tborder, tbgroup)
            End If
            fechar_aguardando()
            ' An empty result counts as failure, so Load disposes the form.
            If tb_Vazia(tbLoja) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja
            Return True
        Catch ex As Exception
            ' Closes the waiting indicator on the error path too.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If selecionar_emissor_loja() = True Then Dispose()
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_emissor_loja() = True Then Dispose()
    End Sub

    Public Function selecionar_emissor_loja() As Boolean
        ' Without a valid grid row, returns False so the form stays open.
        If linha_valida(GridView1) = False Then Return False
        stNFE.codemissor = tbLoja.Rows(wn_linhadev(GridView1))("codigo")
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        stNFE.confirma = False
        Dispose()
    End Sub
End Class
