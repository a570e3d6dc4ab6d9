''' <summary>
''' Lets the user pick a color of the current model (stModelo.cod_modelo) and hands the choice back
''' through the shared stModeloCor structure. On load, one request fetches the model's colors
''' together with the colors linked to the same model in mp_modelo_cor. Each color whose code
''' appears among those links is marked "Bloqueio Marketplace" in its obs column. A marked color is
''' refused on selection. Otherwise its code is stored, confirma is set to True and the form closes.
''' </summary>
Public Class frmLinkFotosSelecionarCor
    ''' <summary>
    ''' Holds both result tables, read by bloqueio_foto and the selection handler after loading.
    ''' </summary>
    Dim dsTabelas As New DataSet

    Private Sub frmLinkFotosSelecionarCor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load closes the form right away, leaving stModeloCor untouched.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        Dim dtJoin As New DataTable("join")
        Dim dtWhere As New DataTable("where")
        Dim dtOrder As New DataTable("order")
        Dim dtGroup As New DataTable("group")

        tabelas_SELECT_criar(dtTabelas, dtCampos, dtJoin, dtWhere, dtOrder, dtGroup)
        tabelas_SELECT_inserirtabela(dtTabelas, "modelo_cor", "modelo_cor", 0)
        tabelas_SELECT_inserircampos(dtCampos, "modelo_cor", "modelo_cor.codigo")
        tabelas_SELECT_inserircampos(dtCampos, "modelo_cor", "modelo_cor.cor_aux")
        ' Empty placeholder column so obs can be filled per row after the query returns.
        tabelas_SELECT_inserircampos(dtCampos, "modelo_cor", "cast('' as varchar) as obs")
        tabelas_SELECT_inserirwhere(dtWhere, "modelo_cor", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0F, False, "=")
        tabelas_SELECT_inserirorder(dtOrder, "modelo_cor", "modelo_cor.cor_aux")

        tabelas_SELECT_inserirtabela(dtTabelas, "mp_modelo_cor", "mp_modelo_cor", 0)
        tabelas_SELECT_inserircampos(dtCampos, "mp_modelo_cor", "mp_modelo_cor.cod_modelocor")
        ' The join reaches mp_modelo so the WHERE can filter marketplace links by the same model
        ' code.
        tabelas_SELECT_inserirjoin(dtJoin, "mp_modelo_cor", "inner join mp_modelo on mp_modelo_cor.cod_modelomp=mp_modelo.codigo")
        tabelas_SELECT_inserirwhere(dtWhere, "mp_modelo_cor", "mp_modelo.cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0F, False, "=")

        Try

            exibir_aguardando()
            ' Access type "D" runs the query locally; any other value sends identical arguments
            ' through the web service.
            If wc_tipoacesso = "D" Then
                dsTabelas = select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
            End If
            fechar_aguardando()

            ' An empty DataSet counts as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Must run after mp_modelo_cor is loaded, since bloqueio_foto reads it from dsTabelas.
            For n = 0 To dsTabelas.Tables("modelo_cor").Rows.Count - 1
                With dsTabelas.Tables("modelo_cor").Rows(n)
                    .Item("obs") = bloqueio_foto(.Item("codigo"))
                End With
            Next

            CoresfotosBindingSource.DataSource = dsTabelas.Tables("modelo_cor")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Linear scan: color 5 with any link row having cod_modelocor 5 returns the block text,
    ''' otherwise "".
    ''' </summary>
    Public Function bloqueio_foto(wn_codigo As Integer) As String
        For n = 0 To dsTabelas.Tables("mp_modelo_cor").Rows.Count - 1
            With dsTabelas.Tables("mp_modelo_cor").Rows(n)
                If .Item("cod_modelocor") = wn_codigo Then
                    Return "Bloqueio Marketplace"
                End If
            End With
        Next
        Return ""
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' A non-empty obs means the color is blocked.
        If dsTabelas.Tables("modelo_cor").Rows(wn_linhadev(GridView1)).Item("obs") <> "" Then
            mensagem("Atenção!", "Esta COR está em uso no Marketplace. Fotos só podem ser alteradas em rotina própria.")
        Else
            stModeloCor.cod_modelocor = dsTabelas.Tables("modelo_cor").Rows(wn_linhadev(GridView1))("codigo")
            stModeloCor.confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Cancel path: confirma False tells the caller to ignore cod_modelocor.
        stModeloCor.confirma = False
        Me.Dispose()
    End Sub
End Class
