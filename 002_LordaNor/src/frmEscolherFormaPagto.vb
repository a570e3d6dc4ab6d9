''' <summary>
''' Dialog that picks a payment form from venda_pagto and collects an amount, instalment count and
''' NSU, handing them back through stEscolherForma. Load fetches the forms, either in-process or
''' through the SOAP client depending on wc_tipoacesso, and prefills the amount with valorsaldo. If
''' the forms cannot be loaded, the dialog is disposed. Confirm writes every field and then sets
''' confirma to True, while cancel leaves stEscolherForma untouched.
''' </summary>
Public Class frmEscolherFormaPagto

    Dim tbForma As New DataTable

    Private Sub frmEscolherFormaPagto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        calValor.Value = stEscolherForma.valorsaldo
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbForma = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "venda_pagto", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbForma = ws.carrega_cadastro_padrao(wn_wregcliente, "venda_pagto", "descricao")
            End If
            fechar_aguardando()
            ' Only a table with no columns counts as a failed load. A table with columns but no
            ' rows is bound, and the grid shows empty.
            If tbForma.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbForma
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            calValor.Focus()
            Exit Sub
        End If
        With tbForma.Rows(wn_linhadev(GridView1))
            stEscolherForma.cod_forma = .Item("codigo")
            stEscolherForma.IDforma = .Item("IDpagto")
            ' The group code is copied only when the returned table has that column. Otherwise
            ' cod_grupo keeps whatever value it held before.
            If tbForma.Columns.Contains("cod_grupo") Then stEscolherForma.cod_grupo = .Item("cod_grupo")
        End With
        stEscolherForma.valor = calValor.Value
        stEscolherForma.parcelas = spinParcelas.Value
        stEscolherForma.NSU = Trim(txtNSU.Text)
        ' confirma is set only after all the values above have been written.
        stEscolherForma.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
