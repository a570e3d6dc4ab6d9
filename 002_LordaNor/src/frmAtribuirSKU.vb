' Lets the user edit the SKU codes of the products of the model in stModelo and save only the
' changed ones. On load, carregar_dataset fills tbatribuir_codbarras and binds it to the grid, and
' the load handler keeps a copy in tbInicial. Depending on wc_tipoacesso, the data comes either
' from a direct call or from the SOAP client. Saving compares each row with the row at the same
' index in that copy and sends the changed codigo/sku pairs by the same two routes. It closes the
' form on success, while clearing only blanks the SKUs in the grid.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.Utils

Public Class frmAtribuirSKU

    ''' <summary>
    ''' Baseline for the save, compared by row index, so its row order must match
    ''' tbatribuir_codbarras.
    ''' </summary>
    Dim tbInicial As New DataTable
    Dim tbatribuir_codbarras As New DataTable
    Private Sub frmAtribuirSKU_Load(sender As Object, e As EventArgs) Handles Me.Load

        LabelControl1.Text = stModelo.descr_modelo
        LabelControl3.Text = stModelo.descr_marca

        'busca dados
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Copied after a successful load, so later grid edits leave the baseline untouched.
        tbInicial = tbatribuir_codbarras.Copy

        GridControl1.Focus()
    End Sub
    Public Function carregar_dataset() As Boolean
        tbatribuir_codbarras.Rows.Clear()
        carregar_dataset = False
        Try
            exibir_aguardando()
            ' "D" selects the direct call; any other value goes through the web client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbatribuir_codbarras = dsProduto_atribuir_codbarras(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim ws = New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbatribuir_codbarras = ws.dsProduto_atribuir_codbarras(wn_wregcliente, stModelo.cod_modelo)
            End If
            fechar_aguardando()
            '-------------------------------------------------------------------
            If tb_Vazia(tbatribuir_codbarras) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Function
            End If
            AtribuircodbarrasBindingSource.DataSource = tbatribuir_codbarras

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If confirma("Cancelar", "Deseja sair sem salvar ?") Then Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        tbatribuir_codbarras.AcceptChanges()
        ' Mid is 1-based, so positions 9–11 and 13–15 must be numeric, e.g. "ABCDEFG.123.456"
        ' passes while "ABCDEFG.12X.456" stops the save; empty SKUs are not checked.
        If wn_sistemaecommerce = 1 Then
            For n As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
                Dim row As DataRow = tbatribuir_codbarras.Rows(n)

                If row("sku") <> "" Then
                    If IsNumeric(Mid(row("sku"), 9, 3)) = False Then
                        mensagem("Atenção!", "SKU deve ter padrão (XXXXXXX.999.999....).")
                        Exit Sub
                    End If

                    If IsNumeric(Mid(row("sku"), 13, 3)) = False Then
                        mensagem("Atenção!", "SKU deve ter padrão (XXXXXXX.999.999....).")
                        Exit Sub
                    End If
                End If
            Next
        End If
        '------------------------------------------------------------------

        If confirma("Salvar", "Pode atualizar código SKU ?") = False Then Exit Sub
        Dim vf As Boolean = True
        '------------------------------------------------------------------

        Dim dt As New DataTable
        Dim dt_upd As New DataTable("produtos")
        dt_upd.Columns.Add("codigo", GetType(Integer))
        dt_upd.Columns.Add("sku", GetType(String))
        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            ' Only rows whose SKU differs from the row at the same index in tbInicial go into
            ' dt_upd.
            If tbatribuir_codbarras.Rows(i)("sku") <> tbInicial.Rows(i)("sku") Then
                dt_upd.Rows.Add()
                Dim row_upd As DataRow = dt_upd.Rows(dt_upd.Rows.Count - 1)

                row_upd("codigo") = tbatribuir_codbarras.Rows(i)("codigo")
                row_upd("sku") = tbatribuir_codbarras.Rows(i)("sku")
            End If
        Next
        dt_upd.AcceptChanges()
        ' With nothing changed, the form closes without calling the server.
        If dt_upd.Rows.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = frmAtribuirSKU_Confirma(wn_wregcliente, dt_upd)
            Catch ex As Exception
                ' Any exception only clears vf, so the user sees the generic connection message,
                ' not ex.Message.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws = New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt = ws.frmAtribuirSKU_Confirma(wn_wregcliente, dt_upd)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first result row carries vf and mensagem; on failure the form stays open so the user
        ' can retry.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
            Exit Sub
        End If


        Dispose()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If confirma("Limpar", "Pode limpar códigos SKU ?") = False Then Exit Sub

        ' Changes only the bound table; nothing reaches the server until the save button is used.
        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            Dim row As DataRow = tbatribuir_codbarras.Rows(i)
            row("sku") = ""
        Next

    End Sub
End Class
