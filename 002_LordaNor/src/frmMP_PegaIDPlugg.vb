' Collects a status code plus either one ID or a list of IDs, and hands them on through shared
' state. Load resets the fields, shows any stored error ID and sizes the window, and the list
' button enlarges it and switches wl_unico to list mode. Confirm requires a status, then writes
' stMarketPlace or fills frmMP_Pedidos.tbListaPedidosID before disposing the form.
Imports DevExpress.XtraEditors

Public Class frmMP_PegaIDPlugg
    Private wl_unico As Boolean = True


    Private Sub frmMP_PegaIDPlugg_Load(sender As Object, e As EventArgs) Handles MyBase.Load



        ' Zero stands for no status chosen, so confirm refuses until the user picks one.
        optTipoEnvio.EditValue = 0
        ' The list button is shown only to the VELMEREX user.
        If stUsuario.descricao = "VELMEREX" Then
            cmdLista.Visible = True
        Else
            cmdLista.Visible = False
        End If
        txtID.Text = ""
        txtIDerro.Text = "Não existe"
        fraErro.Enabled = False

        stMarketPlace.idplugg_erro = Trim(stMarketPlace.idplugg_erro)
        If Not IsNothing(stMarketPlace.idplugg_erro) Then
            If Not IsDBNull(stMarketPlace.idplugg_erro) Then
                ' An empty error ID keeps the "Não existe" text and leaves the error frame
                ' disabled.
                If stMarketPlace.idplugg_erro = "" Then
                Else
                    txtIDerro.Text = stMarketPlace.idplugg_erro
                    fraErro.Enabled = True
                End If
            Else
            End If
        End If

        Dim wSize As System.Drawing.Point
        wSize.X = 376
        wSize.Y = 320
        Me.Size = wSize
        Me.CenterToParent()
        wl_unico = True
    End Sub


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If optTipoEnvio.EditValue = 0 Then
            Call mensagem("Atenção!", "Informe o Status do Pedido.")
            Exit Sub
        End If
        If wl_unico Then
            txtID.Text = Trim(txtID.Text)
            ' A blank ID leaves the dialog open and writes nothing.
            If txtID.Text = "" Then Exit Sub

            stMarketPlace.idplugg = txtID.Text
            stMarketPlace.codnovostatus = optTipoEnvio.EditValue
            Me.Dispose()
        Else
            ' List mode clears the single ID so only the table carries IDs.
            stMarketPlace.idplugg = ""
            If txtListaID.Lines.Count = 0 Then
                Call mensagem("Atenção!", "Informe a lista e ID´s.")
                Exit Sub
            End If

            stMarketPlace.codnovostatus = optTipoEnvio.EditValue
            preencher_listaID()
            Me.Dispose()
        End If


    End Sub

    Public Function preencher_listaID() As Boolean
        Dim linha As DataRow
        Dim wind As Integer

        For wind = 0 To txtListaID.Lines.Count - 1
            frmMP_Pedidos.tbListaPedidosID.Rows.Add()
            ' Rows(wind) addresses by position, so each text line lands in the row just added only
            ' when the table starts empty.
            linha = frmMP_Pedidos.tbListaPedidosID.Rows(wind)
            linha("idPlugg") = txtListaID.Lines(wind)

        Next
        Return True
    End Function


    Private Sub cmdCancela_Click(sender As Object, e As EventArgs)
        stMarketPlace.idplugg = ""
        Me.Dispose()
    End Sub

    Private Sub cmdLista_Click(sender As Object, e As EventArgs) Handles cmdLista.Click

        Dim wSize As System.Drawing.Point
        wSize.X = 376
        wSize.Y = 750
        Me.Size = wSize
        Me.CenterToParent()
        wl_unico = False
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Copies the stored error ID into the ID box for reuse.
        txtID.Text = txtIDerro.Text
    End Sub
End Class
