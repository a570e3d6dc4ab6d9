''' <summary>
''' Lists grade records in a grid and lets the user add, edit or delete them, or open the sizes
''' dialog. Records come from carrega_cadastro_padrao, through WebServiceLocal when wc_tipoacesso is
''' "D" and through a SOAP client otherwise, and land in tbGrade, which feeds GradeBindingSource.
''' Add and edit hand control to the maintenance dialog through the shared wc_operacao and
''' wl_confirma values. Deletion sends a batch of delete commands and updates the local table only
''' when the server's reply reports success.
''' </summary>
Public Class frmCadastroGrade
    Public tbGrade As New DataTable

    Private Sub frmCadastroGrade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form, so it never stays open with an empty grid.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    Function carrega_dataset() As Boolean
        ' The old rows are cleared first, so the grid is left empty if the fetch that follows
        ' fails.
        tbGrade.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbGrade = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grade", "descricao")
            Else
                Dim WSPadrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the one returned by criar_obj_web(0).
                WSPadrao = criar_obj_web(0)
                tbGrade = WSPadrao.carrega_cadastro_padrao(wn_wregcliente, "grade", "descricao")
            End If

            fechar_aguardando()
            If tb_Vazia(tbGrade) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Rebinding is needed on every load because tbGrade now refers to a new table object.
            GradeBindingSource.DataSource = tbGrade

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wl_confirma is reset, so the list reloads only if the dialog sets it to confirm.
        wc_operacao = "I" : wl_confirma = False
        frmCadastroGradeManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub
        wc_operacao = "A"
        frmCadastroGradeManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub
        ' At least one grade record must always remain.
        If Me.tbGrade.Rows.Count = 1 Then
            mensagem("Atenção!", "Este é o último registro do cadastro e não pode ser excluído. Cadastre um outro antes de excluir este.")
            Exit Sub
        End If

        ' wn_linhadev maps the grid's focused row to its index in tbGrade.
        If confirma("Excluir", "Pode excluir a grade " & Trim(tbGrade.Rows(wn_linhadev(Me.GridView1))("nome")) & " ?") = False Then Exit Sub

        Dim wn_codigo As Integer = tbGrade.Rows(wn_linhadev(Me.GridView1))("codigo")
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbtabelas, tbcampos)
        ' Sizes that point to this grade through cod_grade are queued before the grade row itself.
        tabelas_IUD_inserirtabela(tbtabelas, "delete", "gradetamanho", "cod_grade", wn_codigo)
        tabelas_IUD_inserirtabela(tbtabelas, "delete", "grade", "codigo", wn_codigo)

        ' Any exception from either service call is reported only as a connection failure, and its
        ' text is dropped.
        Dim wl_conectado As Boolean = True
        Dim tbret As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbret = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WSPadrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSPadrao = criar_obj_web(0)
                tbret = WSPadrao.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)

            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the reply carries the success flag vf and an error text in mensagem.
        If tbret.Rows(0)("vf") = False Then
            erro_comum(tbret.Rows(0)("mensagem"))
        Else
            ' The row is removed locally instead of reloading, and AcceptChanges makes the
            ' deletion final in the table.
            tbGrade.Rows(wn_linhadev(Me.GridView1)).Delete()
            tbGrade.AcceptChanges()
        End If
    End Sub


    Private Sub navTamanhos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTamanhos.LinkClicked
        frmCadastroGradeTamanho.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
