''' <summary>
''' Shows the store list and lets the user activate a store or manage its licences. On load it
''' fetches the status and store tables from the server and binds them to the form's binding
''' sources; if that fails the form disposes itself. The nav bar links first check that a grid row
''' is selected. Activation opens only for stores whose "ativo" flag is not set.
''' </summary>
Public Class frmLojasLicencas
    Dim tbstatus_geral As New DataTable
    Public tbloja As New DataTable
    Private Sub frmLojasLicencas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A False result means the error was already shown, so the form closes instead of opening
        ' with empty bindings.
        If carrega_datatset() = False Then Me.Dispose() : Exit Sub
    End Sub
    Public Function carrega_datatset() As Boolean
        tbstatus_geral.Rows.Clear()
        tbloja.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls the local service directly; any other type goes through a SOAP
            ' client built by Rotinas.criar_obj_web.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "status_geral", "codigo")
                tbloja = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "loja", "fantasia")
            Else
                Dim ows As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ows = Rotinas.criar_obj_web(0)
                tbstatus_geral = ows.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "status_geral", "codigo")
                tbloja = ows.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "loja", "fantasia")
            End If

            Rotinas.fechar_aguardando()
            ' Or evaluates both checks, and an empty result in either table aborts the load.
            If Rotinas.tb_Vazia(tbstatus_geral) Or Rotinas.tb_Vazia(tbloja) Then Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            StatusgeralBindingSource.DataSource = tbstatus_geral
            LojaBindingSource.DataSource = tbloja
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so a service exception does not leave it
            ' open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        ' Rotinas.wn_linhadev maps the selected grid row to its index in tbloja.
        Dim wr As DataRow = tbloja.Rows(Rotinas.wn_linhadev(GridView1))
        If wr("ativo") = True Then
            Rotinas.mensagem("Atenção!", "Esta loja já está ativa.")
        Else
            wr = Nothing
            My.Forms.frmAtivarLoja.ShowDialog()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub
        My.Forms.frmGerenciarLicencas.ShowDialog()
    End Sub
End Class
