''' <summary>
''' Loads the rows of the "cb_wa" table, sorted by "descricao", and binds them to the grid. It uses
''' a local call or a remote web service client depending on wc_tipoacesso. Choosing a valid row
''' copies its apikey and fonekey into stSMS and closes the form. Leaving clears both fields
''' instead.
''' </summary>
Public Class frmCB_SelecionarRemeteWA
    Dim tbwa As New DataTable

    Private Sub frmCB_SelecionarRemeteWA_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A False result means an error message was already shown, so the form disposes itself
        ' before it appears.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        tbwa.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then   'Acesso Direto
                tbwa = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cb_wa", "descricao")
            Else                           'Acesso Remoto
                Dim Ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Ws = Rotinas.criar_obj_web(0)
                tbwa = Ws.carrega_cadastro_padrao(wn_wregcliente, "cb_wa", "descricao")
            End If
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbwa) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CbwaBindingSource.DataSource = tbwa
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception does not leave it open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Rotinas.linha_valida(GridView2) = False Then Exit Sub

        ' Both values are read from the tbwa row whose index wn_linhadev returns for GridView2.
        stSMS.apikey = tbwa.Rows(Rotinas.wn_linhadev(GridView2))("apikey")
        stSMS.phonenumber = tbwa.Rows(Rotinas.wn_linhadev(GridView2))("fonekey")
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Clearing both fields leaves no values in stSMS from an earlier selection.
        stSMS.apikey = ""
        stSMS.phonenumber = ""
        Me.Dispose()
    End Sub
End Class
