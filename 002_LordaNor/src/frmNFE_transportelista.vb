' Lists NFe carriers in a grid and lets the user pick, add, edit or delete one. The global flag
' stNFE.selecionar decides on load which mode is used: as a picker, only Select is shown;
' otherwise the add, add-PF, edit and delete links are shown. Data is loaded into tbTransporte
' either through WebServiceLocal or through a SOAP client, depending on wc_tipoacesso. Selecting
' writes the chosen row into stNFEDestino and closes the form. Include and edit set stNFE.operacao
' and stNFE.pessoa, then open frmNFE_transporte as a dialog. Delete asks the server to remove the
' record and drops the local row only when the server reports success.
Imports System.ServiceModel.Configuration
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Public Class frmNFE_transportelista

    ''' <summary>
    ''' Carrier table behind the grid; row indexes from wn_linhadev(GridView1) are used directly
    ''' against its Rows.
    ''' </summary>
    Public tbTransporte As New DataTable

    Private Sub frmNFE_transportelista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        navIncluir.Visible = Not stNFE.selecionar
        navIncluirPF.Visible = Not stNFE.selecionar
        navAlterar.Visible = Not stNFE.selecionar
        navExcluir.Visible = Not stNFE.selecionar
        navSelecionar.Visible = stNFE.selecionar

        ' A failed or empty load disposes the form during Load, so it never stays open without
        ' data.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    Function carrega_datasets() As Boolean

        ' The assignments below replace the table object, so the binding source is re-pointed at
        ' it afterwards.
        tbTransporte.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal; any other value uses the client returned by
            ' criar_obj_web(0), replacing the instance created just before.
            If wc_tipoacesso = "D" Then
                tbTransporte = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_transportadora", "razaonfe")
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tbTransporte = wws.carrega_cadastro_padrao(wn_wregcliente, "nfe_transportadora", "razaonfe")
            End If

            fechar_aguardando()
            ' An empty result is treated as a load failure, the same as an exception.
            If tb_Vazia(tbTransporte) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            NfetransportadoraBindingSource.DataSource = tbTransporte
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        stNFEDestino.confirma = True

        ' Reads the table row at the index wn_linhadev returns for the grid's current line.
        Dim wr As DataRow = tbTransporte.Rows(wn_linhadev(GridView1))
        stNFEDestino.codigo = wr("codigo")
        stNFEDestino.razao = wr("razaonfe")
        wr = Nothing
        Me.Dispose()
    End Sub
    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        stNFE.operacao = "I"
        ' Plain include uses pessoa 2, include PF uses 1, and edit takes codpessoa from the
        ' selected row.
        stNFE.pessoa = 2
        frmNFE_transporte.ShowDialog()
    End Sub
    Private Sub navIncluirPF_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluirPF.LinkClicked
        stNFE.operacao = "I"
        stNFE.pessoa = 1
        frmNFE_transporte.ShowDialog()
    End Sub
    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub

        stNFE.operacao = "A"
        stNFE.pessoa = tbTransporte.Rows(wn_linhadev(GridView1))("codpessoa")
        frmNFE_transporte.ShowDialog()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(Me.GridView1) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir transportadora ?") Then Exit Sub

        Dim wn_cod As Integer = tbTransporte.Rows(wn_linhadev(GridView1))("codigo")

        Dim tbt As New DataTable("tabelas")
        Dim tbc As New DataTable("campos")
        ' Builds the request pair "tabelas"/"campos"; only one delete entry keyed by codigo is
        ' added.
        tabelas_IUD_criar(tbt, tbc)

        tabelas_IUD_inserirtabela(tbt, "delete", "nfe_transportadora", "codigo", wn_cod)

        ' Becomes False only when the service call throws; the user then gets a connection message
        ' and nothing is removed locally.
        Dim wb_retorno As Boolean = True
        Dim tbR As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbR = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbt, tbc, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tbR = wws.atualizar_tabelas_padrao(wn_wregcliente, tbt, tbc, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the success flag vf and a mensagem shown on refusal.
        If tbR.Rows(0)("vf") = False Then
            erro_comum(tbR.Rows(0)("mensagem"))
            Exit Sub
        End If

        tbTransporte.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges makes the deleted row leave the table, so the grid updates without a
        ' reload.
        tbTransporte.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
