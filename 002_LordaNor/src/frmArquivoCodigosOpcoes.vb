''' <summary>
''' Offers two option choices, defaulting to 0 and 1; confirming copies them into frmArquivoCodigos
''' and sets wl_confirma True, cancelling sets it False, and both close the form.
''' </summary>
Public Class frmArquivoCodigosOpcoes
    Private Sub frmArquivoCodigosOpcoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optCodigos.EditValue = 0
        optCampos.EditValue = 1
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        frmArquivoCodigos.wn_codigos = optCodigos.EditValue
        frmArquivoCodigos.wn_campos = optCampos.EditValue
        wl_confirma = True
        ' The values are copied before Dispose, which closes and releases the form and its option
        ' controls.
        Dispose()
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Dispose()
    End Sub
End Class
