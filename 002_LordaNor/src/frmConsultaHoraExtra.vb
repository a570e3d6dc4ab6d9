' Looks up overtime for one store and month. On load it fills the year and month pickers and the
' store list. The search button fetches that month's overtime entries and the store's fixed
' employees, either through direct calls or through the web service depending on wc_tipoacesso.
' One grid row is built per employee, carregar_agrupado sums each employee's minutes into two
' totals, and minutos_hextra turns each total into hours rounded up to the next half hour.
' tbHrExtra is public and keeps the raw entries of the last search.
Imports LordaNor.webLordaNorRetaguarda

Public Class frmConsultaHoraExtra
    Dim tbLoja As New DataTable
    Dim tbFuncionariosFixos As New DataTable
    Public tbHrExtra As New DataTable

    Private Sub frmConsultaHoraExtra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbAno.Properties.Items.Clear()

        ' i runs from -1 to 6, so the list starts with next year, then the current year and the
        ' six years before it.
        For i = -1 To 6
            cmbAno.Properties.Items.Add(strzeron(Today.AddYears(i * -1).Year, 4))
        Next

        cmbMes.EditValue = strzeron(Today.Month, 2)
        cmbAno.EditValue = strzeron(Today.Year, 4)

        ' A failed store load closes the form, since no search can run without a store.
        If Not carrega_dataset() Then
            Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls the data functions directly; any other value goes through the
            ' SOAP client returned by criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else

                Dim OBJ As New ServiceNVRetaguardaSoapClient
                OBJ = criar_obj_web(0)
                tbLoja = OBJ.dsCadastros_loja_resumo_todas(wn_wregcliente)

            End If


            fechar_aguardando()
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja

            ' A user tied to a store is locked to it; otherwise the first store returned is
            ' preselected and can be changed.
            If stUsuario.cod_loja <> 0 Then
                LookUpEdit1.EditValue = stUsuario.cod_loja
                LookUpEdit1.Enabled = False
            Else
                LookUpEdit1.EditValue = tbLoja(0)("codigo")
                LookUpEdit1.Enabled = True
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' All three tables are cleared before fetching, so a failed search never leaves the
        ' previous results on screen.
        tbHrExtra.Rows.Clear()
        tbFuncionariosFixos.Rows.Clear()
        DsFolha.consulta_horaextra.Rows.Clear()
        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbHrExtra = frmFolhaConsultaHoraExtra(wn_wregcliente, cmbMes.EditValue, cmbAno.EditValue, LookUpEdit1.EditValue)
                tbFuncionariosFixos = frmFuncLoja(wn_wregcliente, LookUpEdit1.EditValue, True)
            Else
                Dim OBJ As New ServiceNVRetaguardaSoapClient
                OBJ = criar_obj_web(0)
                tbHrExtra = OBJ.frmFolhaConsultaHoraExtra(wn_wregcliente, cmbMes.EditValue, cmbAno.EditValue, LookUpEdit1.EditValue)
                tbFuncionariosFixos = OBJ.frmFuncLoja(wn_wregcliente, LookUpEdit1.EditValue, True)
            End If
            fechar_aguardando()
            ' If either result is empty the search aborts, so a month with no overtime entries
            ' shows an error instead of a grid of zeros.
            If tb_Vazia(tbHrExtra) Or tb_Vazia(tbFuncionariosFixos) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' The result table was cleared above, so the row added at index i belongs to employee
            ' i; totals start at zero for employees without entries.
            For i = 0 To tbFuncionariosFixos.Rows.Count - 1
                DsFolha.consulta_horaextra.Rows.Add()
                With DsFolha.consulta_horaextra.Rows(i)
                    .Item("codfunc") = tbFuncionariosFixos(i)("codigo")
                    .Item("nome") = tbFuncionariosFixos(i)("nome")
                    .Item("totsegsab") = 0
                    .Item("totdomfer") = 0
                End With
            Next

            carregar_agrupado()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Function carregar_agrupado() As Boolean
        For i = 0 To DsFolha.consulta_horaextra.Rows.Count - 1
            With DsFolha.consulta_horaextra.Rows(i)
                Dim wn_totdomfer As New Single
                Dim wn_totquinfds As New Single
                wn_totdomfer = 0
                wn_totquinfds = 0
                ' Every entry is scanned for each employee, matching on codfunc.
                For i2 = 0 To tbHrExtra.Rows.Count - 1
                    If .Item("codfunc") = tbHrExtra(i2)("codfunc") Then
                        ' Entries with coefficient 1.6 go into totsegsab; every other coefficient
                        ' goes into totdomfer.
                        If tbHrExtra(i2)("coef") = 1.6 Then
                            wn_totquinfds += tbHrExtra(i2)("minutos")
                        Else
                            wn_totdomfer += tbHrExtra(i2)("minutos")
                        End If
                    End If
                Next
                .Item("totsegsab") = minutos_hextra(wn_totquinfds)
                .Item("totdomfer") = minutos_hextra(wn_totdomfer)

            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Converts minutes to hours, keeping whole or half hours and rounding any remainder up. The
    ''' fraction is in hundredths of an hour: 70 minutes gives 1.1667, fraction 17 after Integer
    ''' conversion, raised to 50, result 1.5; 100 minutes gives 1.6667, fraction 67, over 50, result
    ''' 2.0.
    ''' </summary>
    Function minutos_hextra(ByVal wn_tot As Integer) As Single
        Dim wn_hra As Single
        Dim wn_min_int As Integer
        Dim wn_min_fra, wn_min As Integer
        wn_hra = wn_tot / 60
        If wn_tot = 0 Then
            Return 0
        End If
        wn_min_int = Fix(wn_hra)
        wn_min = (wn_hra - wn_min_int) * 100
        wn_min_fra = wn_min
        If wn_min_fra <> 0 Then
            If wn_min_fra <= 50 Then
                wn_min_fra = 50
            Else
                wn_min_fra = 0
                wn_min_int += 1
            End If
        End If
        Return wn_min_int + (wn_min_fra / 100)
    End Function

    Private Sub navDetalhar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Both totals at zero means the employee had no entries, so the detail dialog is not
        ' opened.
        If DsFolha.consulta_horaextra.Rows(wn_linhadev(GridView1))("totsegsab") = 0 And DsFolha.consulta_horaextra.Rows(wn_linhadev(GridView1))("totdomfer") = 0 Then
            mensagem("Atenção!", "Funcinário não tem horas extras lançadas.")
            Exit Sub
        End If

        frmConsultaHoraExtraDetalhe.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title carries the store name and the searched month and year.
        botao_imprimir(GridControl1, GridView1, "Consulta Hora Extra " & "Loja: " & LookUpEdit1.Text & " - " & cmbMes.EditValue & "/" & cmbAno.EditValue, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing only disposes the form; the search results are not kept.
        Me.Dispose()
    End Sub
End Class
