' Lets the user pick a new order status from a grid filled with the mp_statuspedido table. On load
' the table is fetched and bound, and if that fails the form disposes itself. Picking a row by
' link or double click stores its code in stMarketPlace and sets confirmapedido, while cancelling
' closes without touching either.
Imports DevExpress.XtraNavBar
Imports System.Windows.Forms
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMP_EscolherNovoStatusPedido
    Dim tbStatus As New DataTable

    Private Sub frmMP_EscolherNovoStatusPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbStatus.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" reads through the local service, and any other value goes through a
            ' web service client.
            If wc_tipoacesso = "D" Then
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_statuspedido", "codigo")
            Else
                Dim ws As New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "mp_statuspedido", "codigo")
            End If
            fechar_aguardando()

            ' An empty result is reported and returns False, which makes the load handler dispose
            ' the form.
            If tb_Vazia(tbStatus) Or tb_Vazia(tbStatus) Or tb_Vazia(tbStatus) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                MpstatuspedidoBindingSource.DataSource = tbStatus
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If escolher_status(wn_linhadev(GridView1)) Then
            Me.Dispose()
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If escolher_status(wn_linhadev(GridView1)) Then
            Me.Dispose()
        End If
    End Sub

    Public Function escolher_status(wn_linha As Integer) As Boolean
        ' The number from wn_linhadev is used directly as a row index into tbStatus, and both
        ' callers check the grid row with linha_valida first.
        stMarketPlace.codnovostatus = CInt(tbStatus.Rows(wn_linha)("codigo"))
        stMarketPlace.confirmapedido = True

        Return True
    End Function

    Private Sub navCancelar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Closes without writing codnovostatus or confirmapedido.
        Me.Dispose()
    End Sub
End Class
