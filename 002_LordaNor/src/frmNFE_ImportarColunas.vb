''' <summary>
''' Fills one chosen column of the item rows in frmNFE_Nota.DsNFE.nfe_itens from text pasted into
''' TextBox1, one value per line. Each nav link passes a column name to inserir_dataset, and the
''' form disposes itself only when that call returns True. Line index maps directly to row index, so
''' repeated imports for different columns line up on the same rows.
''' </summary>
Public Class frmNFE_ImportarColunas
    Private Sub frmNFE_ImportarColunas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts each opening with an empty paste area.
        TextBox1.Text = ""
    End Sub

    Private Sub navCodigo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCodigo.LinkClicked
        ' On failure the form stays open with the pasted text, so the user can correct it and
        ' retry.
        If inserir_dataset("codigoproduto") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navDescricao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDescricao.LinkClicked
        If inserir_dataset("descricaoproduto") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navNCM_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNCM.LinkClicked
        If inserir_dataset("ncm") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navQuantidade_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navQuantidade.LinkClicked
        If inserir_dataset("qtd") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navPreco_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPreco.LinkClicked
        If inserir_dataset("precobruto") Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Line i writes row i. Blank lines are skipped but still use up their index: lines "A", "",
    ''' "C" set rows 0 and 2 and leave row 1 unchanged. Any exception is reported through erro_comum
    ''' and makes the result False.
    ''' </summary>
    Function inserir_dataset(wc_tipo As String) As Boolean
        Dim linha As Integer
        Dim nlinhas As Integer = 0
        Dim wc_texto As String = ""
        Try
            For linha = 0 To TextBox1.Lines.Count - 1
                If Trim(TextBox1.Lines(linha)) <> "" Then
                    ' Adds empty rows until index linha exists. With 2 rows and linha = 4, rows 2,
                    ' 3 and 4 are added.
                    Do While frmNFE_Nota.DsNFE.nfe_itens.Rows.Count < linha + 1
                        frmNFE_Nota.DsNFE.nfe_itens.Rows.Add()
                    Loop
                    With frmNFE_Nota.DsNFE.nfe_itens.Rows(linha)
                        wc_texto = TextBox1.Lines(linha)
                        Select Case wc_tipo
                            Case "codigoproduto"
                                ' Mid from position 1 keeps at most the first 20 characters.
                                .Item(wc_tipo) = Mid(wc_texto, 1, 20)
                            Case "descricaoproduto"
                                .Item(wc_tipo) = Mid(wc_texto, 1, 100)
                            Case "ncm"
                                .Item(wc_tipo) = Mid(wc_texto, 1, 8)
                            Case "qtd"
                                ' Non-numeric quantities become 0 instead of failing the row.
                                If IsNumeric(wc_texto) Then
                                    .Item(wc_tipo) = wc_texto
                                Else
                                    .Item(wc_tipo) = 0
                                End If
                            Case "precobruto"
                                ' Strips a leading "R$" or "r$", so "R$ 12,50" becomes "12,50"
                                ' before the numeric check.
                                If Mid(wc_texto, 1, 2) = "R$" Or Mid(wc_texto, 1, 2) = "r$" Then
                                    wc_texto = Mid(wc_texto, 3, Len(wc_texto) - 2)
                                    wc_texto = Trim(wc_texto)

                                End If
                                If IsNumeric(wc_texto) Then
                                    .Item(wc_tipo) = wc_texto
                                Else
                                    .Item(wc_tipo) = 0
                                End If
                        End Select
                    End With
                End If
            Next
            inserir_dataset = True
        Catch ex As Exception
            erro_comum(Err.Description)
            inserir_dataset = False
        End Try
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without touching the dataset.
        Me.Dispose()
    End Sub
End Class
