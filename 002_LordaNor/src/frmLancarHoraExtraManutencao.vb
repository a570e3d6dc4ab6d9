''' <summary>
''' Edits the four overtime times of the employee selected in frmLancarHoraExtra's grid: entry,
''' lunch out, lunch return and exit. Load copies that row's times into the form, along with the
''' employee's limit and the minutes already posted. Confirm takes one of two paths. If the times
''' are blank, it deletes the entry. Otherwise consiste_campos validates the times and sets
''' wn_minutos, and then inserir_excluir_hora_extra calls the web service and writes the times back
''' into the grid's DataTable row. The parent form's tables and selected row are state shared by
''' every method, so the selection must not change while this form is open.
''' </summary>
Public Class frmLancarHoraExtraManutencao
    ''' <summary>
    ''' wn_minutos is set only by consiste_campos and then sent to the service. wn_minutoslimite and
    ''' wn_minutoslancados are both in minutes and are compared against wn_minutos.
    ''' </summary>
    Dim wn_minutos, wn_minutoslimite, wn_minutoslancados As Integer

    Private Sub frmLancarHoraExtraManutencao_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txt1.Text = ""
        txt2.Text = ""
        txt3.Text = ""
        txt4.Text = ""

        ' The row index comes from the parent grid's current selection, and the save path looks up
        ' the same row again.
        With frmLancarHoraExtra.tbHoraExtra.Rows(wn_linhadev(frmLancarHoraExtra.GridView1))
            lblFuncionario.Text = .Item("nome")
            If Not IsDBNull(.Item("hrm1")) Then txt1.Text = .Item("hrm1").ToString
            If Not IsDBNull(.Item("hrm2")) Then txt2.Text = .Item("hrm2").ToString
            If Not IsDBNull(.Item("hrt1")) Then txt3.Text = .Item("hrt1").ToString
            If Not IsDBNull(.Item("hrt2")) Then txt4.Text = .Item("hrt2").ToString
            ' The limit is stored in hours and converted here, for example 2 becomes 120 minutes.
            wn_minutoslimite = .Item("limitehoraextra") * 60
            ' Minutes the employee already has posted, or 0 if no row matches.
            wn_minutoslancados = retorna_minutos_lancados(.Item("codigo"))
        End With

        chkAlmoco.Checked = False
        fraAlmoco1.Visible = True
        fraAlmoco2.Visible = True
        ' A save in no-lunch mode stores txt1 in fields 2 and 3. So three equal first times, such
        ' as 08:00, 08:00, 08:00, 17:00, turn the no-lunch option back on when the form is
        ' reopened.
        If txt1.Text <> "" And txt2.Text <> "" And txt3.Text <> "" Then
            If txt1.Text = txt2.Text And txt1.Text = txt3.Text Then
                chkAlmoco.Checked = True
                fraAlmoco1.Visible = False
                fraAlmoco2.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scans tbHorasLancadas and returns the "total" of the first row whose codfunc matches. It
    ''' returns 0 when nothing matches.
    ''' </summary>
    Function retorna_minutos_lancados(wn_codfunc As Integer) As Integer
        retorna_minutos_lancados = 0
        Dim i As Integer
        With frmLancarHoraExtra
            For i = 0 To .tbHorasLancadas.Rows.Count - 1
                With .tbHorasLancadas.Rows(i)
                    If .Item("codfunc") = wn_codfunc Then
                        retorna_minutos_lancados = .Item("total")
                        Exit For
                    End If
                End With
            Next
        End With
    End Function

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        ' Trimming makes fields that hold only spaces count as empty in the blank checks below.
        txt1.Text = Trim(txt1.Text)
        txt2.Text = Trim(txt2.Text)
        txt3.Text = Trim(txt3.Text)
        txt4.Text = Trim(txt4.Text)
        Dim wl_excluir As Boolean = False
        ' In no-lunch mode only the first and last fields matter. The hidden middle fields are
        ' cleared so the delete request sends them blank.
        If chkAlmoco.Checked Then
            If txt1.Text = "" And txt4.Text = "" Then
                wl_excluir = True
                txt2.Text = ""
                txt3.Text = ""
            End If
        Else
            If txt1.Text = "" And txt2.Text = "" And txt3.Text = "" And txt4.Text = "" Then wl_excluir = True
        End If

        If wl_excluir Then
            ' The delete path skips validation, so wn_minutos keeps whatever value it last held.
            ' The form closes only if the service call succeeded.
            If inserir_excluir_hora_extra(True) Then Me.Dispose()
            Exit Sub
        End If

        If Not consiste_campos() Then Exit Sub

        If inserir_excluir_hora_extra(False) Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' True means delete. The function returns False on any exception or on a server refusal, and
    ''' the grid row is then left unchanged.
    ''' </summary>
    Function inserir_excluir_hora_extra(wl_excluir As Boolean) As Boolean
        inserir_excluir_hora_extra = True

        Dim dataTable_ As New DataTable

        Dim wn_codfunc As Integer = frmLancarHoraExtra.tbHoraExtra.Rows(wn_linhadev(frmLancarHoraExtra.GridView1))("codigo")
        Dim wd_data As Date = frmLancarHoraExtra.dtInicio.DateTime
        Dim wn_coefdia As Single = frmLancarHoraExtra.wn_coefdia

        ' Access type "D" calls WebServiceLocal directly. Any other type goes through the SOAP
        ' client returned by criar_obj_web(0).
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dataTable_ = WebServiceLocal.frmFuncHoraExtraManutencao( _
                   VariaveisPublicas.wn_wregcliente, _
                   wn_codfunc, _
                   wd_data, _
                   txt1.Text, txt2.Text, txt3.Text, txt4.Text, _
                   wn_minutos, _
                   wn_coefdia, _
                   wl_excluir)
            Catch ex As Exception
                ' Any exception, not only a network failure, leads to the "could not connect"
                ' message below.
                inserir_excluir_hora_extra = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico_Web = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico_Web = criar_obj_web(0)

                dataTable_ = servico_Web.frmFuncHoraExtraManutencao( _
                                VariaveisPublicas.wn_wregcliente, _
                                wn_codfunc, _
                                wd_data, _
                                txt1.Text, txt2.Text, txt3.Text, txt4.Text, _
                                wn_minutos, _
                                wn_coefdia, _
                                wl_excluir)
            Catch ex As Exception
                inserir_excluir_hora_extra = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If inserir_excluir_hora_extra = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Function
        End If

        ' The server reports its result in the first row: vf False means the request was refused,
        ' and its mensagem is shown.
        If dataTable_.Rows(0).Item("vf") = False Then
            erro_comum(dataTable_.Rows(0).Item("mensagem"))
            inserir_excluir_hora_extra = False
            Exit Function
        End If

        ' Blank fields are stored as DBNull, so the IsDBNull checks in Load show them as empty the
        ' next time the form opens.
        With frmLancarHoraExtra.tbHoraExtra.Rows(wn_linhadev(frmLancarHoraExtra.GridView1))
            lblFuncionario.Text = .Item("nome")
            If txt1.Text = "" Then .Item("hrm1") = DBNull.Value Else .Item("hrm1") = txt1.Text
            If txt2.Text = "" Then .Item("hrm2") = DBNull.Value Else .Item("hrm2") = txt2.Text
            If txt3.Text = "" Then .Item("hrt1") = DBNull.Value Else .Item("hrt1") = txt3.Text
            If txt4.Text = "" Then .Item("hrt2") = DBNull.Value Else .Item("hrt2") = txt4.Text
        End With
        ' Marks the edited row as unchanged, so the parent table does not treat it as a pending
        ' edit.
        frmLancarHoraExtra.tbHoraExtra.Rows(wn_linhadev(frmLancarHoraExtra.GridView1)).AcceptChanges()

    End Function

    Function consiste_campos() As Boolean
        ' Copying entry into both lunch fields makes the lunch interval zero length, so the totals
        ' below count only entry to exit.
        If chkAlmoco.Checked Then
            txt2.Text = txt1.Text
            txt3.Text = txt1.Text
        End If

        ' These four checks enforce all or nothing. Because the all-blank case was already sent to
        ' delete, every field is filled once they pass.
        If txt1.Text <> "" And (txt2.Text = "" Or txt3.Text = "" Or txt4.Text = "") Then
            mensagem("Atenção!", "Preencher todos os horários.")
            Return False
        End If
        If txt2.Text <> "" And (txt1.Text = "" Or txt3.Text = "" Or txt4.Text = "") Then
            mensagem("Atenção!", "Preencher todos os horários.")
            Return False
        End If
        If txt3.Text <> "" And (txt1.Text = "" Or txt2.Text = "" Or txt4.Text = "") Then
            mensagem("Atenção!", "Preencher todos os horários.")
            Return False
        End If
        If txt4.Text <> "" And (txt1.Text = "" Or txt2.Text = "" Or txt3.Text = "") Then
            mensagem("Atenção!", "Preencher todos os horários.")
            Return False
        End If

        ' The text must parse as a time, for example 08:00.
        Dim hora_entrada As TimeSpan = TimeSpan.Parse(txt1.Text)
        Dim hora_saida As TimeSpan = TimeSpan.Parse(txt2.Text)
        Dim hora_retorno As TimeSpan = TimeSpan.Parse(txt3.Text)
        Dim hora_encerramento As TimeSpan = TimeSpan.Parse(txt4.Text)

        ' In no-lunch mode the middle times equal entry, so only entry against exit needs
        ' checking.
        If chkAlmoco.Checked Then
            If hora_entrada >= hora_encerramento Then
                mensagem("Atenção!", "Horário de Entrada não pode ser maior que o de Saída.")
                Return False
            End If
        Else
            If hora_entrada >= hora_saida Then
                mensagem("Atenção!", "Horário de Entrada/Saída Almoço inválida.")
                Return False
            End If
            If hora_saida >= hora_retorno Then
                mensagem("Atenção!", "Horário de Saída Almoço/Retorno Almoço inválida.")
                Return False
            End If
            If hora_retorno >= hora_encerramento Then
                mensagem("Atenção!", "Horário de Retorno Almoço/Saída inválida.")
                Return False
            End If
        End If

        Dim diff As TimeSpan

        wn_minutos = 0
        Dim TotalMinutes As Integer = 0

        ' Only Hours and Minutes are used, so seconds are dropped. Example: 08:00–12:00 gives 240
        ' and 13:00–18:00 gives 300, a total of 540.
        diff = hora_saida.Subtract(hora_entrada)
        TotalMinutes = diff.Hours * 60 + diff.Minutes

        diff = hora_encerramento.Subtract(hora_retorno)
        TotalMinutes += diff.Hours * 60 + diff.Minutes

        wn_minutos = TotalMinutes


        ' On a Sunday or holiday there is no 440-minute deduction and no limit check, so every
        ' worked minute is sent.
        If frmLancarHoraExtra.wl_domingoferiado = False Then ' dia NÃO é Domingo nem Feriado

            If VariaveisPublicas.stUsuario.cod_loja <> 0 Then ' usuário é diferente do Matriz, então não pode lançar H Manutenção

                ' 440 minutes are deducted as the normal day. Example: 540 worked leaves 100
                ' overtime. With 30 already posted and a 120 limit, 130 exceeds the limit and the
                ' entry is rejected.
                If Not wn_minutos > 440 Then
                    mensagem("Atenção!", "Não existe hora extra para os horários informados.")
                    Return False
                Else
                    wn_minutos = wn_minutos - 440
                    If wn_minutos + wn_minutoslancados > wn_minutoslimite Then
                        mensagem("Atenção!", "Limite de horas extras para o funcionário ultrapassa o liberado. Entre em contato com a Retaguarda.")
                        Return False
                    End If
                End If
            Else ' MATRIZ
                ' The head office can override both checks. If the total is not over 440,
                ' wn_minutos keeps the full worked total, and the limit check below uses that
                ' total.
                If Not wn_minutos > 440 Then
                    If Not confirma("Atenção", "Quantidade de horas lançadas não excede o quantidade de horas que deveriam ser trabalhadas. Deseja lançar mesmo assim ?") Then Return False
                Else
                    wn_minutos = wn_minutos - 440
                End If

                If wn_minutos + wn_minutoslancados > wn_minutoslimite Then
                    If Not confirma("Atenção!", "Limite de horas extras para o funcionário ultrapassa o liberado. Deseja lançar mesmo assim ?") Then Return False
                End If
            End If
        End If
        consiste_campos = True
    End Function

    ''' <summary>
    ''' Clears only the text. The no-lunch option and the visible fields stay as they are.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        txt1.Text = ""
        txt2.Text = ""
        txt3.Text = ""
        txt4.Text = ""
    End Sub

    ''' <summary>
    ''' Hides the lunch fields while no-lunch mode is on.
    ''' </summary>
    Private Sub chkAlmoco_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAlmoco.CheckedChanged
        If chkAlmoco.Checked Then
            fraAlmoco1.Visible = False
            fraAlmoco2.Visible = False
        Else
            fraAlmoco1.Visible = True
            fraAlmoco2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes without sending anything, and the grid row is left as it was.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
