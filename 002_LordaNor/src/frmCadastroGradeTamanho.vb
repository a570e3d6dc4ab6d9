' Lets the user edit the sizes of the grade selected in frmCadastroGrade's grid, then saves them
' and writes a size summary back to that grid. On load it reads the selected row's name and code
' and fills tbGradeaux through the local web service or a SOAP client, depending on wc_tipoacesso,
' then binds it to the grid. Include adds sizes picked in frmTamanhoEscolher, which arrive through
' the shared tbTamanhoAux. Exclude drops the current row. Save builds a range text from the lowest
' and highest "ordem" and sends it with the whole table.
Imports DevExpress.XtraNavBar
Imports LordaNor.webLordaNorRetaguarda

Public Class frmCadastroGradeTamanho
    ''' <summary>
    ''' Code of the grade being edited, taken from the selected row on load and passed to every load
    ''' and save call.
    ''' </summary>
    Dim wn_auxcodigograde As Integer = 0
    ''' <summary>
    ''' Size rows of this grade: the service result replaces it on load, include and exclude edit
    ''' it, and save sends it whole.
    ''' </summary>
    Dim tbGradeaux As New DataTable

    Private Sub frmCadastroGradeTamanho_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the row at the grid's current position; save later writes to whatever row that
        ' grid's position points at.
        With frmCadastroGrade.tbGrade.Rows(wn_linhadev(frmCadastroGrade.GridView1))
            LabelControl1.Text = .Item("nome")
            wn_auxcodigograde = .Item("codigo")
        End With


        If carrega_dataset() Then
        Else
            ' A failed load closes the form; carrega_dataset has already shown the error.
            Me.Dispose()
        End If


    End Sub

    Function carrega_dataset() As Boolean
        Try
            tbGradeaux.Rows.Clear()

            exibir_aguardando()
            ' "D" selects WebServiceLocal; any other value goes through the SOAP client.
            If wc_tipoacesso = "D" Then
                tbGradeaux = WebServiceLocal.dsProduto_gradeaux(wn_wregcliente, wn_auxcodigograde)
            Else
                Dim ws As New ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbGradeaux = ws.dsProduto_gradeaux(wn_wregcliente, wn_auxcodigograde)
            End If
            fechar_aguardando()


            ' A table judged empty by tb_Vazia counts as a load failure.
            If tb_Vazia(tbGradeaux) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GradeauxBindingSource.DataSource = tbGradeaux



            Return True
        Catch ex As Exception
            ' Closes the waiting indicator on the error path too, since the normal close was
            ' skipped.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        If confirma("Salvar", "Pode salvar a grade ?") = False Then Exit Sub

        'conta = 0 --> ""
        'conta = 1 --> "P"
        'conta = 2 --> "P..G"
        'conta = 3 ou+ --> "P..EXG"

        Dim wc_grades As String = ""
        Dim wi As Integer

        ' Example: rows P (ordem 1), G (3), M (2) give "P..G" whatever their row order. One row
        ' gives its description untrimmed, and no rows give an empty text.
        Select Case tbGradeaux.Rows.Count
            Case 0
                wc_grades = ""
            Case 1
                wc_grades = tbGradeaux.Rows(0)("descricao")
            Case Else
                'definir menor valor para letra inicial
                '       maior valor para letra final
                Dim wn_menorvalor As Integer = 100000
                Dim wc_letramenor As String = ""

                Dim wn_maiorvalor As Integer = -100000
                Dim wc_letramaior As String = ""

                For wi = 0 To tbGradeaux.Rows.Count - 1
                    With tbGradeaux.Rows(wi)
                        ' The sentinels ±100000 assume ordem lies inside that range. Strict
                        ' comparisons keep the first row found when ordem values tie.
                        If .Item("ordem") < wn_menorvalor Then
                            wn_menorvalor = .Item("ordem")
                            wc_letramenor = .Item("descricao")
                        End If
                        If .Item("ordem") > wn_maiorvalor Then
                            wn_maiorvalor = .Item("ordem")
                            wc_letramaior = .Item("descricao")
                        End If
                    End With
                Next wi

                wc_grades = Trim(wc_letramenor) & ".." & Trim(wc_letramaior)

        End Select

        ' Becomes False only when the call throws; a returned table is checked afterwards.
        Dim wg_salvar As Boolean = True
        Dim wtberro As New DataTable

        ' Local / remoto
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtberro = WebServiceLocal.frmCadastroGradeTamanho_salvar(wn_wregcliente, wn_auxcodigograde, wc_grades, tbGradeaux)
            Catch ex As Exception
                wg_salvar = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsName As New ServiceNVRetaguardaSoapClient
                wsName = criar_obj_web(0)
                wtberro = wsName.frmCadastroGradeTamanho_salvar(wn_wregcliente, wn_auxcodigograde, wc_grades, tbGradeaux)
            Catch ex As Exception
                wg_salvar = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wg_salvar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The first row's vf flag reports the server's answer. On False its mensagem is shown
            ' and the form stays open for retry.
            If wtberro.Rows(0).Item("vf") = False Then
                erro_comum(wtberro.Rows(0).Item("mensagem"))
                Exit Sub
            End If
            ' The shared wl_confirma flag is set only after a successful save.
            wl_confirma = True
            'Troca a descrição do tamanho no Grid
            frmCadastroGrade.tbGrade.Rows(wn_linhadev(frmCadastroGrade.GridView1)).Item("descricao") = wc_grades
            Me.Dispose()
        End If

    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        ' Cleared so that only sizes chosen in this dialog run count; still empty afterwards means
        ' nothing was picked.
        tbTamanhoAux.Rows.Clear()

        frmTamanhoEscolher.ShowDialog()

        If tbTamanhoAux.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim wi, wj As Integer
        Dim wx_incluir As Boolean

        ' Each chosen code is compared with every existing cod_tamanho, so sizes already in the
        ' grade are skipped. New rows start with qtde 1.
        For wi = 0 To tbTamanhoAux.Rows.Count - 1
            wx_incluir = True
            For wj = 0 To tbGradeaux.Rows.Count - 1
                With tbGradeaux.Rows(wj)
                    If .Item("cod_tamanho") = tbTamanhoAux.Rows(wi).Item("codigo") Then
                        wx_incluir = False
                        Exit For
                    End If
                End With
            Next wj

            If wx_incluir = True Then
                tbGradeaux.Rows.Add()
                tbGradeaux.Rows(tbGradeaux.Rows.Count - 1).Item("cod_tamanho") = tbTamanhoAux.Rows(wi).Item("codigo")
                tbGradeaux.Rows(tbGradeaux.Rows.Count - 1).Item("descricao") = tbTamanhoAux.Rows(wi).Item("descricao")
                tbGradeaux.Rows(tbGradeaux.Rows.Count - 1).Item("ordem") = tbTamanhoAux.Rows(wi).Item("ordem")
                tbGradeaux.Rows(tbGradeaux.Rows.Count - 1).Item("qtde") = 1
            End If
        Next wi

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub

        Try
            ' Delete followed by AcceptChanges removes the row outright, so the table sent on save
            ' holds no rows in deleted state.
            tbGradeaux.Rows(wn_linhadev(GridView1)).Delete()
            tbGradeaux.AcceptChanges()
        Catch ex As Exception
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closing without saving discards the edits; the grade row's description changes only on a
        ' successful save.
        Me.Dispose()

    End Sub
End Class
