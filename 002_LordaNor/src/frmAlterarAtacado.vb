' Edits the wholesale price ("precoatacado") of each color row of one model and sends the new
' prices to the server for every active store. On load it fetches the store list and the model's
' color rows, either through WebServiceLocal or through a SOAP client depending on wc_tipoacesso.
' It keeps a copy of the starting rows and binds both tables to the screen. Prices are changed in
' the grid or set to one value for all rows. Confirming posts two narrow tables to the server.
' Leaving compares current prices with the copy to warn about unsaved edits.
Imports System.Windows
Public Class frmAlterarAtacado

    ''' <summary>
    ''' Snapshot of tbmodelo_cor taken after loading. verifica_alteracao compares it by row index,
    ''' so it relies on tbmodelo_cor keeping its loaded row order and count.
    ''' </summary>
    Dim tbInicio As New DataTable
    Public tbloja As New DataTable
    Public tbmodelo_cor As New DataTable

    Private Sub frmConsultaPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo & " - " & stModelo.descr_categoria
        LabelControl2.Text = stModelo.descr_marca

        ' On failure the form disposes itself before the snapshot is taken.
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If
        tbInicio = tbmodelo_cor.Copy
        ' The filter row and find panel appear only above 12 colors: 13 rows shows them, 12 hides
        ' them.
        If tbmodelo_cor.Rows.Count > 12 Then
            Me.GridView1.OptionsView.ShowAutoFilterRow = True
            Me.GridView1.OptionsFind.AlwaysVisible = True
        Else
            Me.GridView1.OptionsView.ShowAutoFilterRow = False
            Me.GridView1.OptionsFind.AlwaysVisible = False
        End If
    End Sub

    Function carrega_datasets() As Boolean

        ' Both tables are replaced by the service results below. The wait indicator is closed on
        ' success, on empty results and on exceptions.
        tbloja.Rows.Clear()
        tbmodelo_cor.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbmodelo_cor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
            Else
                Dim Servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Servico = criar_obj_web(0)
                tbloja = Servico.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbmodelo_cor = Servico.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
            End If
            fechar_aguardando()
            ' An empty store list or an empty color list counts as a failed load.
            If tb_Vazia(tbloja) Or tb_Vazia(tbmodelo_cor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            lojaBindingSource.DataSource = tbloja
            ModelocorBindingSource.DataSource = tbmodelo_cor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navPecoUnico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPecoUnico.LinkClicked
        ' Resetting confirma means that closing the price dialog without confirming leaves every
        ' price unchanged.
        stPegaPreco.confirma = False
        stPegaPreco.nomeform = Me.Name
        frmPegaPreco.ShowDialog()
        If stPegaPreco.confirma = False Then Exit Sub
        Dim wi As Integer
        ' The one chosen price overwrites every color row, so entering 49.90 sets all rows to
        ' 49.90.
        For wi = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(wi)
                .Item("precoatacado") = stPegaPreco.preco
            End With
        Next
    End Sub

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' Commits any cell still being edited into tbmodelo_cor before it is copied, otherwise the
        ' last typed price would be left out.
        ModelocorBindingSource.EndEdit()

        Dim wb_ok As Boolean = True
        Dim dtretorno As New DataTable

        Dim i As Integer
        Dim tblojas As New DataTable("lojas")
        tblojas.Columns.Add("codigo", GetType(Integer))
        ' Only the store codes are sent, one row per loaded store.
        For i = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")
        Next
        tblojas.AcceptChanges()

        Dim tbproduto As New DataTable("produtos")
        tbproduto.Columns.Add("codigo", GetType(Integer))
        tbproduto.Columns.Add("precoatacado", GetType(Single))
        ' Each row sends only its code and price, stored in a Single column.
        For i = 0 To tbmodelo_cor.Rows.Count - 1
            tbproduto.Rows.Add()
            With tbproduto.Rows(tbproduto.Rows.Count - 1)
                .Item("codigo") = tbmodelo_cor.Rows(i).Item("codigo")
                .Item("precoatacado") = tbmodelo_cor.Rows(i).Item("precoatacado")
            End With
        Next
        tbproduto.AcceptChanges()

        ' In both branches an exception only clears wb_ok, so its own message is never shown.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtretorno = WebServiceLocal.frmAlteraPrecoAtacado_Confirma(wn_wregcliente, tbproduto, tblojas)
            Catch ex As Exception
                wb_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Servico = criar_obj_web(0)
                dtretorno = Servico.frmAlteraPrecoAtacado_Confirma(wn_wregcliente, tbproduto, tblojas)
            Catch ex As Exception
                wb_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wb_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the flag vf and a message, and the form closes only when
        ' vf is true.
        If dtretorno.Rows(0).Item("vf") = False Then
            erro_comum(dtretorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Commits a pending grid edit so it counts in the change check.
        ModelocorBindingSource.EndEdit()
        If verifica_alteracao() Then
            If confirma("Sair", "Deseja sair sem salvar as alterações ?") = True Then Me.Dispose()
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True at the first row whose price differs from the snapshot row at the same index,
    ''' and False when none differ.
    ''' </summary>
    Function verifica_alteracao() As Boolean
        verifica_alteracao = False
        Dim i As Integer
        For i = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(i)
                If .Item("precoatacado") <> tbInicio.Rows(i).Item("precoatacado") Then
                    verifica_alteracao = True
                    Exit For
                End If
            End With
        Next
    End Function

End Class
