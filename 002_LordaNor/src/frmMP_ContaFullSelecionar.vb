' Shows the rows of the mp_contafull table so the user can pick one, with mp_canal and
' mp_contacanal loaded alongside. On Load, carrega_dataset fills the three DataTables through
' either local calls or the retaguarda web service and binds them to the form's binding sources.
' If loading fails, the form is disposed. Selecting a row stores its codigo and a true
' confirmacontafull flag in stMarketPlace, while leaving stores false, so callers check the flag
' before using the code.
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames

Public Class frmMP_ContaFullSelecionar
    Dim tbCanal As New DataTable
    Dim tbContaCanal As New DataTable
    Dim tbContaFull As New DataTable
    Private Sub frmMP_ContaFullSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed load disposes the form while it is still loading.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    Function carrega_dataset() As Boolean

        '24/06/23
        tbCanal.Rows.Clear()
        tbContaFull.Rows.Clear()

        Try

            exibir_aguardando()

            ' Both branches load the same three tables with the same arguments, and only the
            ' source of the data differs.
            If wc_tipoacesso = "D" Then

                tbCanal = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaCanal = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_contacanal", "*", "codigo", "")

                tbContaFull = carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "descricao")
            Else

                Dim wsClienteRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsClienteRetaguarda = criar_obj_web(0)

                tbCanal = wsClienteRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaCanal = wsClienteRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_contacanal", "*", "codigo", "")

                tbContaFull = wsClienteRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "descricao")
            End If

            ' The wait indicator is closed before the emptiness check so it is gone before
            ' erro_comum shows its message. The Catch block closes it too.
            fechar_aguardando()
            If tb_Vazia(tbCanal) Or tb_Vazia(tbContaCanal) Or tb_Vazia(tbContaFull) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpcanalBindingSource.DataSource = tbCanal
            MpcontacanalBindingSource.DataSource = tbContaCanal
            MpcontafullBindingSource.DataSource = tbContaFull

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The index from wn_linhadev is applied directly to tbContaFull.Rows.
        stMarketPlace.codcontafull = tbContaFull.Rows(wn_linhadev(GridView1))("codigo")
        stMarketPlace.confirmacontafull = True
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        stMarketPlace.confirmacontafull = False
        Me.Dispose()
    End Sub
End Class
