''' <summary>
''' Form that creates a combo from a description, quantity, value and type, then a grid of lists
''' whose values must add up to the combo value. The first button validates the header, locks it and
''' fills DsBancas.pr_combolista with generated lists for the user to edit. The second button
''' commits grid edits, checks the lists with consiste_combo, copies them into a plain DataTable and
''' sends everything to frmPR_CriarCombo, either through WebServiceLocal or a SOAP client, depending
''' on wc_tipoacesso. On success it sets wl_confirma and closes.
''' </summary>
Public Class frmPR_ComboCriar

    ''' <summary>
    ''' Resets the form to header entry: top frame editable, list grid hidden, fields cleared and
    ''' type 1 selected.
    ''' </summary>
    Private Sub frmPR_ComboCriar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        fraTopo.Enabled = True
        fraTopo.Visible = True
        fraListaConfirma.Visible = False

        txtDescricao.Text = ""
        calQtd.Value = 0
        calValor.Value = 0
        optTipo.EditValue = 1

        fraValor.Text = "Valor Total"

        fraListaConfirma.Visible = False

    End Sub

    ''' <summary>
    ''' Type 1 treats the value as the combo's total; any other type treats it as the value per
    ''' item.
    ''' </summary>
    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged

        If optTipo.EditValue = 1 Then
            fraValor.Text = "Valor Total"
        Else
            fraValor.Text = "Valor por Item"
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do combo.")
            Exit Sub
        End If

        If calQtd.Value <= 0 Then
            mensagem("Atenção!", "Quantidade inválida.")
            Exit Sub
        End If

        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            Exit Sub
        End If

        ' A type 1 combo with quantity 1 would yield a single list, so at least 2 are required.
        If optTipo.EditValue = 1 And calQtd.Value = 1 Then
            mensagem("Atenção!", "Para este tipo de Combo a quantidade mínima deve ser 2.")
            Exit Sub
        End If

        ' Locking the header keeps calValor fixed, since consiste_combo later compares the list
        ' values against it.
        fraTopo.Enabled = False
        fraListaConfirma.Visible = True

        ' Clearing first stops a repeated click from appending to lists already generated.
        DsBancas.pr_combolista.Rows.Clear()

        If optTipo.EditValue = 1 Then
            ' Type 1 creates one list per unit of quantity, each valued 0; for example, quantity 3
            ' gives three lists the user must fill in. Other types get one list already holding
            ' the full value.
            For ii As Integer = 1 To calQtd.Value
                criar_lista(ii, 0)
            Next
        Else
            criar_lista(1, calValor.Value)
        End If

    End Sub

    ''' <summary>
    ''' Adds a row at the end of pr_combolista and fills it through the index Count - 1, naming it
    ''' "LISTA " plus strzeron of the code.
    ''' </summary>
    Public Function criar_lista(wn_codigo As Integer, wn_valorlista As Single) As Boolean

        DsBancas.pr_combolista.Rows.Add()

        With DsBancas.pr_combolista.Rows(DsBancas.pr_combolista.Rows.Count - 1)

            .Item("descricao") = "LISTA " & strzeron(wn_codigo, 2)
            .Item("valorlista") = wn_valorlista

        End With

        Return True
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Commits pending grid and binding edits so the last typed cell is counted by the
        ' validation.
        PrcombolistaBindingSource.EndEdit()
        GridView1.PostEditor()

        Dim vf As Boolean
        vf = consiste_combo()
        If vf = False Then
            Exit Sub
        End If

        vf = confirma("Salvar", "Pode salvar novo Combo ?")
        If vf = False Then
            Exit Sub
        End If

        Dim mensagemerro As String
        Dim tb As New DataTable("modelos")

        Dim II As Integer

        tb.Columns.Add("descricao", GetType(String))
        tb.Columns.Add("valorlista", GetType(Single))

        For II = 0 To DsBancas.pr_combolista.Rows.Count - 1

            With DsBancas.pr_combolista.Rows(II)

                tb.Rows.Add()

                ' tb starts empty and gains one row per pass, so index II matches the source row.
                tb.Rows(II)("descricao") = .Item("descricao")
                tb.Rows(II)("valorlista") = .Item("valorlista")

            End With

        Next

        tb.AcceptChanges()

        Dim vf1 As Boolean = True
        Dim prx As New DataTable

        ' Both branches call frmPR_CriarCombo with the same arguments; any exception only clears
        ' vf1.
        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()
                prx = WebServiceLocal.frmPR_CriarCombo(wn_wregcliente, txtDescricao.Text, stUsuario.codigo, optTipo.EditValue, calQtd.Value, calValor.Value, tb)

            Catch ex As Exception
                vf1 = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()
                Dim webp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webp = criar_obj_web(0)

                prx = webp.frmPR_CriarCombo(wn_wregcliente, txtDescricao.Text, stUsuario.codigo, optTipo.EditValue, calQtd.Value, calValor.Value, tb)

            Catch ex As Exception
                vf1 = False
            Finally
                fechar_aguardando()
            End Try

        End If


        If vf1 = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            GoTo erro_ini

        End If

        ' The reply's first row carries a vf flag and, on failure, a message in mensagem.
        If prx.Rows(0)("vf") = False Then

            mensagemerro = prx.Rows(0)("mensagem")
            erro_comum(mensagemerro)
            GoTo erro_ini

        Else

            wl_confirma = True
            Me.Dispose()

        End If


' Both failure paths end here with the form still open, so the user can correct the lists and
' retry.
erro_ini:

    End Sub

    Public Function consiste_combo() As Boolean

        Dim II As Integer
        Dim wn_valortotal As Decimal = 0
        Dim wl_sair As Boolean = False

        For II = 0 To Me.DsBancas.pr_combolista.Rows.Count - 1

            With DsBancas.pr_combolista.Rows(II)
                ' Sums every list value; for example, lists of 10, 10 and 10 give 30, which must
                ' equal calValor exactly.
                wn_valortotal = wn_valortotal + CDec(.Item("valorlista"))

                .Item("descricao") = Trim(.Item("descricao"))

                If .Item("descricao") = "" Then
                    wl_sair = True
                    Exit For
                End If

            End With

        Next

        If wl_sair Then
            mensagem("Atenção!", "Informe a descrição de cada lista.")
            Return False
        End If

        If wn_valortotal <> calValor.Value Then
            mensagem("Atenção!", "Valor total de cada lista deve ser igual ao valor total do Combo.")
            Return False
        End If


        Return True
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()

    End Sub

End Class
