''' <summary>
''' Edits the obscontaspagar text held in the shared stRepositorioXML. Load copies it into the memo,
''' confirm writes the trimmed text back and sets the confirmation flag, and cancel closes without
''' touching either.
''' </summary>
Public Class frmCompraXML_ObsContasPagar
    Private Sub frmCompraXML_ObsContasPagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MemoEdit1.Text = stRepositorioXML.obscontaspagar
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stRepositorioXML.obscontaspagar = Trim(MemoEdit1.Text)
        ' Only this path sets the flag true, so a cancel leaves it as it was.
        stRepositorioXML.confirmaobscontaspagar = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
