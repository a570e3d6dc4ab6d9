' Lets the user edit the cost price of every color variant of the current model and save it to the
' server. The rows come from the local service when wc_tipoacesso is "D" and from the SOAP
' retaguarda client otherwise. After loading, tbInicio keeps a snapshot so verifica_alteracao can
' tell whether any cost changed. Saving sends the costs, then copies them into the open table of
' the form named in wc_nomeform so its grid matches without a reload. Closing without saving asks
' for confirmation only when costs differ from the snapshot.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmAlterarCusto

  Dim tbmodelo_cor As New DataTable
  Dim tbInicio As New DataTable
  Private Sub frmAlterarCusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    LabelControl1.Text = stModelo.descr_modelo & " - " & stModelo.descr_categoria
    LabelControl2.Text = stModelo.descr_marca

    If carrega_datasets() = False Then
      Me.Dispose()
      Exit Sub
    End If

    ' The snapshot must be taken right after loading and before any edit. verifica_alteracao
    ' compares it with tbmodelo_cor by row position.
    tbInicio = tbmodelo_cor.Copy

    ' With 13 or more colors the auto-filter row and find panel are shown. With 12 or fewer they
    ' are hidden.
    If tbmodelo_cor.Rows.Count > 12 Then
      GridView1.OptionsView.ShowAutoFilterRow = True
      GridView1.OptionsFind.AlwaysVisible = True
    Else
      GridView1.OptionsView.ShowAutoFilterRow = False
      GridView1.OptionsFind.AlwaysVisible = False
    End If

  End Sub
  Public Function carrega_datasets() As Boolean

    tbmodelo_cor.Rows.Clear()

    Try

      exibir_aguardando()

      ' Both branches call carrega_cadastro_padrao_int with the same arguments. They differ only
      ' in the service object used.
      If wc_tipoacesso = "D" Then
        tbmodelo_cor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
      Else
        Dim web_lordanorretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        web_lordanorretaguarda = criar_obj_web(0)
        tbmodelo_cor = web_lordanorretaguarda.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
      End If

      fechar_aguardando()

      ' An empty result counts as a failure, so Load disposes the form.
      If tb_Vazia(tbmodelo_cor) Then
        Call erro_comum("Não foi possível carregar tabelas do Servidor.")
        Return False
      End If

      ' Each call returns a new DataTable object, so the binding source has to be pointed at it
      ' again.
      ModelocorBindingSource.DataSource = tbmodelo_cor

      Return True

    Catch ex As Exception
      ' The exception skips the close call above, so the wait indicator is closed here too.
      fechar_aguardando()
      erro_comum(ex.Message)
      Return False
    End Try

  End Function

  Private Sub navPrecoUnico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPrecoUnico.LinkClicked
    stPegaPreco.confirma = False
    stPegaPreco.nomeform = Me.Name
    frmPegaPreco.ShowDialog()
    If stPegaPreco.confirma = False Then
      Exit Sub
    End If
    Dim itr As Integer
    ' Only precocusto is overwritten. precovenda keeps its loaded value in every row.
    For itr = 0 To tbmodelo_cor.Rows.Count - 1
      With tbmodelo_cor.Rows(itr)
        .Item("precocusto") = stPegaPreco.preco
      End With
    Next

  End Sub

  Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
    ' Commits a cell still in edit so the comparison sees the typed value.
    Me.ModelocorBindingSource.EndEdit()
    ' With no cost changes the form closes without calling the server.
    If verifica_alteracao() = False Then
      Me.Dispose()
      Exit Sub
    End If

    Dim xOk As Boolean = True
    Dim tbRetorno As New DataTable
    ' Row itr of tbSai mirrors row itr of tbmodelo_cor. Each row also carries the current user's
    ' code.
    Dim tbSai As New DataTable("modelo_cor")
    With tbSai
      .Columns.Add("codigo", GetType(Integer))
      .Columns.Add("precocusto", GetType(Single))
      .Columns.Add("precovenda", GetType(Single))
      .Columns.Add("cod_usuario", GetType(Integer))

      Dim itr As Integer
      For itr = 0 To tbmodelo_cor.Rows.Count - 1
        .Rows.Add()
        .Rows(itr)("codigo") = tbmodelo_cor.Rows(itr)("codigo")
        .Rows(itr)("precocusto") = tbmodelo_cor.Rows(itr)("precocusto")
        .Rows(itr)("precovenda") = tbmodelo_cor.Rows(itr)("precovenda")
        .Rows(itr)("cod_usuario") = stUsuario.codigo
      Next

      .AcceptChanges()
    End With

    If wc_tipoacesso = "D" Then
      Try
        exibir_aguardando()
        tbRetorno = WebServiceLocal.frmAlterarCusto_Confirma(wn_wregcliente, tbSai)
      Catch ex As Exception
        xOk = False
      Finally
        fechar_aguardando()
      End Try

    Else

      Try
        exibir_aguardando()
        Dim web_lordanorretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        web_lordanorretaguarda = criar_obj_web(0)
        tbRetorno = web_lordanorretaguarda.frmAlterarCusto_Confirma(wn_wregcliente, tbSai)
      Catch ex As Exception
        xOk = False
      Finally
        fechar_aguardando()
      End Try

    End If

    ' On a connection failure the form stays open, so the user's edits are not lost.
    If xOk = False Then
      Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
      Exit Sub
    End If

    ' The server reports the outcome in its first row: vf is the success flag and mensagem the
    ' error text.
    If tbRetorno.Rows(0)("vf") = False Then
      Call erro_comum(tbRetorno.Rows(0)("mensagem"))
      Exit Sub
    End If

    ' Each saved row is matched to the caller's row whose codigo_modelocor equals its codigo. The
    ' search stops at the first match. AcceptChanges keeps the copied values from showing as
    ' pending edits in the caller.
    Select Case wc_nomeform
      Case "frmCR_ModeloCorGeral"
        Dim itr As Integer
        For itr = 0 To tbmodelo_cor.Rows.Count - 1

          For cta As Integer = 0 To frmCR_ModeloCorGeral.tbModelo_cor_geral.Rows.Count - 1
            With frmCR_ModeloCorGeral.tbModelo_cor_geral.Rows(cta)
              If tbmodelo_cor.Rows(itr).Item("codigo") = .Item("codigo_modelocor") Then
                .Item("precocusto") = tbmodelo_cor.Rows(itr).Item("precocusto")
                Exit For
              End If
            End With
          Next
        Next

        frmCR_ModeloCorGeral.tbModelo_cor_geral.AcceptChanges()

      Case "frmCR_Estoque"

        'Não é necessário verificar a inclinação que tudo será atualizado, porqie corgrupada é o pai de toutos, tudo passará por ele.
        If frmCR_Estoque.wl_coragrupada Then
          Dim dsd As Single
          dsd = maior_preco_custo()
          frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1)).Item("precocusto") = dsd
          frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1)).AcceptChanges()

        Else
          Dim itr As Integer
          For itr = 0 To tbmodelo_cor.Rows.Count - 1

            For cta As Integer = 0 To frmCR_Estoque.tbestoque_por_marca.Rows.Count - 1
              With frmCR_Estoque.tbestoque_por_marca.Rows(cta)
                If tbmodelo_cor.Rows(itr).Item("codigo") = .Item("codigo_modelocor") Then
                  .Item("precocusto") = tbmodelo_cor.Rows(itr).Item("precocusto")
                  Exit For
                End If
              End With
            Next
          Next

          frmCR_Estoque.tbestoque_por_marca.AcceptChanges()

        End If

    End Select

    Me.Dispose()

  End Sub
  ''' <summary>
  ''' Starts at 0, so it returns 0 for an empty table or when no cost is above zero.
  ''' </summary>
  Function maior_preco_custo() As Single

    maior_preco_custo = 0
    Dim iTr As Integer
    For iTr = 0 To tbmodelo_cor.Rows.Count - 1
      With tbmodelo_cor.Rows(iTr)
        If .Item("precocusto") > maior_preco_custo Then
          maior_preco_custo = .Item("precocusto")
        End If
      End With
    Next

  End Function
  Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
    Me.ModelocorBindingSource.EndEdit()
    ' Confirmation is asked only when some cost differs from the loaded values.
    If verifica_alteracao() Then
      If confirma("Sair", "Deseja sair sem salvar as alterações ?") Then
        Me.Dispose()
      End If
    Else
      Me.Dispose()
    End If
  End Sub
  ''' <summary>
  ''' Returns True at the first row whose precocusto differs from the same row in tbInicio. This
  ''' assumes both tables hold the same rows in the same order.
  ''' </summary>
  Function verifica_alteracao() As Boolean

    verifica_alteracao = False
    For iTr As Integer = 0 To tbmodelo_cor.Rows.Count - 1
      With tbmodelo_cor.Rows(iTr)
        If .Item("precocusto") <> tbInicio.Rows(iTr).Item("precocusto") Then
          verifica_alteracao = True
          Exit For
        End If
      End With
    Next
  End Function
End Class
