''' <summary>
''' Lets the user pick a channel (codigo, descricao) from a grid. The table is loaded from mp_canal,
''' through WebServiceLocal when wc_tipoacesso is "D" and through a web service client otherwise,
''' then extended with the rows of frmMP_ListaPicking.tbCanaisPossiveis. Picking a row writes it to
''' stCanalMP with confirma True, and leaving sets confirma False. Each handler ends by disposing
''' the form, so callers read the choice from stCanalMP.
''' </summary>
Public Class frmMP_CanalSelecionar
    Dim tbCanal As New DataTable

    Private Sub frmMP_CanalSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails the form disposes itself during Load, so it never appears.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        tbCanal.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_canal", "codigo,descricao", "descricao", "", "codigo", 0)
            Else
                Dim WServ As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web
                ' returns.
                WServ = criar_obj_web(0)
                tbCanal = WServ.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_canal", "codigo,descricao", "descricao", "", "codigo", 0)
            End If
            fechar_aguardando()
            ' An empty server result stops here, before the channels from the picking list are
            ' added.
            If tb_Vazia(tbCanal) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' nova alternativa carregar tabelas
            For i = 0 To frmMP_ListaPicking.tbCanaisPossiveis.Rows.Count - 1
                Dim row As DataRow = frmMP_ListaPicking.tbCanaisPossiveis.Rows(i)
                ' Only codigo and descricao are copied into each new row; AcceptChanges then marks
                ' these rows unchanged, like the loaded ones.
                tbCanal.Rows.Add()
                tbCanal.Rows(tbCanal.Rows.Count - 1)("codigo") = row("codigo")
                tbCanal.Rows(tbCanal.Rows.Count - 1)("descricao") = row("descricao")
            Next
            tbCanal.AcceptChanges()
            MpcanalBindingSource.DataSource = tbCanal
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        stCanalMP.confirma = True
        ' The row is read from tbCanal at the index wn_linhadev returns for GridView1.
        stCanalMP.codigo = tbCanal.Rows(wn_linhadev(GridView1))("codigo")
        stCanalMP.descricao = tbCanal.Rows(wn_linhadev(GridView1))("descricao")
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Same selection as the nav link, reached by double-clicking the grid.
        stCanalMP.confirma = True
        stCanalMP.codigo = tbCanal.Rows(wn_linhadev(GridView1))("codigo")
        stCanalMP.descricao = tbCanal.Rows(wn_linhadev(GridView1))("descricao")
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        stCanalMP.confirma = False
        Me.Dispose()
    End Sub
End Class
