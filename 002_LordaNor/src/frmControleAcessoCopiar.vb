''' <summary>
''' Copia para o usuário marcado em frmControleAcesso os acessos de outro usuário escolhido na
''' lista; os acessos anteriores do destino são substituídos.
''' </summary>
Public Class frmControleAcessoCopiar

    ''' <summary>
    ''' This is a copy of frmControleAcesso.tbusuario without the destination user, and grid row
    ''' indices refer to this table.
    ''' </summary>
    Public tbOrigem As New DataTable
    Dim wn_codigodestino As Integer
    Dim wc_destino As String

    Private Sub frmControleAcessoCopiar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The destination is the row focused in frmControleAcesso's grid, so that form must have a
        ' valid row selected when this one loads.
        With frmControleAcesso.tbusuario.Rows(wn_linhadev(frmControleAcesso.GridView1))
            wn_codigodestino = .Item("codigo")
            wc_destino = .Item("descricao").ToString
        End With
        LabelControl1.Text = wc_destino

        ' A lista de origem é a mesma de frmControleAcesso, sem o próprio destino.
        tbOrigem = frmControleAcesso.tbusuario.Copy
        ' Select returns an array, so deleting inside the loop does not disturb the enumeration.
        ' AcceptChanges then drops the deleted row, which keeps the Rows indices in step with the
        ' grid.
        For Each dr As DataRow In tbOrigem.Select("codigo=" & wn_codigodestino)
            dr.Delete()
        Next
        tbOrigem.AcceptChanges()
        GridControl1.DataSource = tbOrigem
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub

        ' The focused grid row's index into tbOrigem gives the source user.
        Dim wn_codigoorigem As Integer = tbOrigem.Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim wc_origem As String = tbOrigem.Rows(wn_linhadev(GridView1)).Item("descricao").ToString

        If Not confirma("Copiar Acesso", "Confirma cópia dos acessos de " & wc_origem & " para " & wc_destino & " ?") Then Exit Sub

        Dim wl_conectado As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The server does the copy itself, and any exception becomes the generic
                ' connection message.
                tbRetorno = WebServiceLocal.frmControleAcessoCopiar_salvar(wn_wregcliente, wn_codigoorigem, wn_codigodestino)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmControleAcessoCopiar_salvar(wn_wregcliente, wn_codigoorigem, wn_codigodestino)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Only a reply with vf True closes the form. On an error the form stays open, so another
        ' source can be chosen.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Atenção!", "Acessos copiados com sucesso.")
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' A double-click goes through the same row check and confirmation as the button.
        cmdConfirma.PerformClick()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
