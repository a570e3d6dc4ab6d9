''' <summary>
''' Edits a single description, with title, text, length and mode taken from stFormulario on load.
''' Confirm trims the text, saves it through incluir_registro when wc_operacao is "I" or
''' alterar_registro otherwise, and sets wl_confirma only when a save succeeds; a failed save keeps
''' the form open.
''' </summary>
Public Class frmCadastroPadraoManutencao


  Private Sub frmCadastroPadraoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' Marketplace mode keeps the typed case; otherwise the input is forced to upper case.
    If stFormulario.padraomarketplace Then
      txtDescricao.Properties.CharacterCasing = CharacterCasing.Normal
    Else
      txtDescricao.Properties.CharacterCasing = CharacterCasing.Upper
    End If
    Me.Text = stFormulario.titulo
    txtDescricao.Text = stFormulario.descricao
    txtDescricao.Properties.MaxLength = stFormulario.tamanho
  End Sub
  Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
    Dim wc_texto As String
    wc_texto = Trim(Me.txtDescricao.Text)
    If stFormulario.padraomarketplace Then
      wc_texto = texto_padrao_mp(wc_texto)
    End If
    If wc_operacao = "I" Then
      If incluir_registro(wc_texto, stFormulario.tabela_sql, stFormulario.campodescricao, stFormulario.temordem, stFormulario.atualizaloja) Then
        wl_confirma = True
        Me.Dispose()
      End If
    Else
      ' An unchanged text closes the form without saving and leaves wl_confirma untouched.
      If Trim(wc_texto) <> Trim(stFormulario.descricao) Then

        If alterar_registro(wc_texto, stFormulario.tabela_sql, stFormulario.campocodigo, stFormulario.campodescricao, stFormulario.codigo) Then
          wl_confirma = True
          Me.Dispose()
        End If
      Else
        Me.Dispose()
      End If
    End If
  End Sub
  Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
    Me.Dispose()
  End Sub
End Class
