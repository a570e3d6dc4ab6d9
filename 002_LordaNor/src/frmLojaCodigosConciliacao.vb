' Lets the user edit this store's establishment code for each card administrator and send the
' edited list back to the server. On load, carrega_datasets fetches the administrator table and
' the store's existing codes, either through WebServiceLocal when wc_tipoacesso is "D" or through
' a SOAP client. preencher_campos then copies the codes into the administrator rows, and the
' result is bound to the form. The save button posts tbADM as a whole and reads a status row from
' the reply.
Imports DevExpress.XtraEditors
Imports LordaNor.webLordaNorRetaguarda

Public Class frmLojaCodigosConciliacao

    Dim tbADM As New DataTable("adm")
    Dim tbCODIGO As New DataTable

    Private Sub frmLojaCodigosConciliacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl6.Text = stLoja.fantasia
        ' A failed load disposes the form, so it closes before the user can use it.
        If Not (carrega_datasets()) Then
            Dispose()
        End If
    End Sub

    Public Function carrega_datasets() As Boolean
        tbADM.Rows.Clear()
        tbCODIGO.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The query adds an empty estabelecimento column so that each administrator row
                ' has a place to hold its code.
                tbADM = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "co_adm", "codigo,descricao,cast('' as varchar) as estabelecimento", "codigo", "")
                tbCODIGO = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "co_admloja", "*", "codigo", "", "cod_loja", stLoja.codigo)
            Else
                Dim ws As New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbADM = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "co_adm", "codigo,descricao,cast('' as varchar) as estabelecimento", "codigo", "")
                tbCODIGO = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "co_admloja", "*", "codigo", "", "cod_loja", stLoja.codigo)
            End If
            Call fechar_aguardando()
            ' An empty table on either side stops the load, and this includes a store that has no
            ' co_admloja rows.
            If tb_Vazia(tbADM) Or tb_Vazia(tbCODIGO) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            preencher_campos()

            ' The table is bound only after the merge, so the bound controls show the filled
            ' codes.
            CoadmconfiguraBindingSource.DataSource = tbADM

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function preencher_campos() As Boolean

        ' Only the first row with codigo 0 is removed. Exit For is required because deleting the
        ' row shortens the collection that the loop's upper bound was computed from.
        For i = 0 To tbADM.Rows.Count - 1
            If tbADM.Rows(i).Item("codigo") = 0 Then
                tbADM.Rows(i).Delete()
                tbADM.AcceptChanges()
                Exit For
            End If
        Next

        For i = 0 To tbADM.Rows.Count - 1
            Dim dr As DataRow = tbADM.Rows(i)
            ' Every code row is checked against each administrator row, so if several rows match,
            ' the last match wins.
            For k = 0 To tbCODIGO.Rows.Count - 1
                If dr.Item("codigo") = tbCODIGO.Rows(k).Item("cod_adm") Then
                    dr.Item("estabelecimento") = tbCODIGO.Rows(k).Item("estabelecimento")
                End If
            Next
        Next

        ' Accepting the changes here makes the merged codes start out as unmodified rows.
        tbADM.AcceptChanges()

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' EndEdit commits any pending edit into tbADM before the table is sent.
        CoadmconfiguraBindingSource.EndEdit()

        If Not (confirma("Salvar", "Deseja salvar as configurações ?")) Then Exit Sub

        Dim vf As Boolean = True
        Dim tbTK As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbTK = WebServiceLocal.frmConciliacao_CodigosEstabelecimentos(wn_wregcliente, stLoja.codigo, tbADM)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws = New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTK = ws.frmConciliacao_CodigosEstabelecimentos(wn_wregcliente, stLoja.codigo, tbADM)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not (vf) Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row holds a vf flag and a mensagem, and the form closes only when vf
        ' is true.
        If tbTK.Rows(0).Item("vf") = False Then
            erro_comum(tbTK.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closing without saving discards any edits made to tbADM.
        If Not (confirma("Sair", "Pode sair sem salvar ?")) Then Exit Sub
        Dispose()
    End Sub
End Class
