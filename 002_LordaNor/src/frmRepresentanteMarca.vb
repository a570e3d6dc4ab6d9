''' <summary>
''' Lets the user edit which brands are linked to the representative selected on frmRepresentantes.
''' On load it reads that representative's code and fills two tables: all brands, and the
''' representative's current brand links. When wc_tipoacesso is "D" these come from direct calls;
''' otherwise they come from the SOAP retaguarda service. The user copies brands into the link table
''' or deletes links, and nothing reaches the server until the save button sends the whole list of
''' brand codes. The form closes once the server accepts the list.
''' </summary>
Public Class frmRepresentanteMarca
    Dim tbMarcas As New DataTable
    Dim tbMarcasRepresentante As New DataTable
    ''' <summary>
    ''' Set in Load before carrega_datasets runs, because both link queries filter by it.
    ''' </summary>
    Dim wn_codrepresentante As Integer

    Private Sub frmRepresentanteMarca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the row at the focused position of frmRepresentantes' grid, so that form must
        ' still be open with a representative row current.
        Dim dw As DataRow = frmRepresentantes.tbusuario.Rows(wn_linhadev(frmRepresentantes.GridView1))
        wn_codrepresentante = dw("codigo")
        dw = Nothing

        ' When loading fails, the form disposes itself during Load instead of showing.
        If Not (carrega_datasets()) Then
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_datasets() As Boolean
        tbMarcas.Rows.Clear()
        tbMarcasRepresentante.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMarcas = carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbMarcasRepresentante = carrega_cadastro_padrao_int(wn_wregcliente, "representante_marca", "codigo", "cod_representante", wn_codrepresentante)
            Else
                Dim wobjweb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjweb = criar_obj_web(0)
                tbMarcas = wobjweb.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbMarcasRepresentante = wobjweb.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "representante_marca", "codigo", "cod_representante", Me.wn_codrepresentante)
            End If
            fechar_aguardando()


            ' If tb_Vazia reports either table, the load is treated as failed and Load disposes
            ' the form.
            If tb_Vazia(tbMarcas) Or tb_Vazia(tbMarcasRepresentante) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The binding sources are set only after both tables are assigned, because the loaders
            ' return new DataTable objects that replace the ones created with the fields.
            MarcaBindingSource.DataSource = tbMarcas
            RepresentantemarcaBindingSource.DataSource = tbMarcasRepresentante

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If Not (linha_valida(GridView1)) Then Return
        incluir_na_selecao(wn_linhadev(GridView1))
    End Sub
    Public Function incluir_na_selecao(wn_linha As Integer) As Boolean
        Dim wl_incluir As Boolean = True
        Dim ln_linha As Integer

        ' Linear scan for duplicates. If any link row already holds this brand's codigo in
        ' cod_marca, no row is added; adding brand 7 twice leaves one row for 7.
        For ln_linha = 0 To tbMarcasRepresentante.Rows.Count - 1
            Dim dw As DataRow = tbMarcasRepresentante.Rows(ln_linha)
            If dw("cod_marca") = tbMarcas.Rows(wn_linha)("codigo") Then
                wl_incluir = False
                Exit For
            End If
            dw = Nothing
        Next

        If wl_incluir Then
            Dim dw As DataRow = tbMarcas.Rows(wn_linha)
            ' The new row gets only cod_marca. AcceptChanges marks it unchanged, so row states
            ' carry nothing, and saving sends the full list.
            tbMarcasRepresentante.Rows.Add()
            tbMarcasRepresentante.Rows(tbMarcasRepresentante.Rows.Count - 1)("cod_marca") = dw("codigo")
            tbMarcasRepresentante.AcceptChanges()
            dw = Nothing
        End If
        Return True
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If Not (linha_valida(GridView2)) Then Return
        ' After AcceptChanges the deleted row is gone from the table; the server learns of the
        ' removal only on save.
        tbMarcasRepresentante.Rows(wn_linhadev(GridView2)).Delete()
        tbMarcasRepresentante.AcceptChanges()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wl_ok As Boolean = True
        Dim wtb_Retorno As New DataTable
        Dim wtb_marca = New DataTable("marcas")
        wtb_marca.Columns.Add("cod_marca", GetType(System.Int32))

        Dim ln_linha As Integer
        For ln_linha = 0 To tbMarcasRepresentante.Rows.Count - 1
            Dim dw As DataRow
            dw = tbMarcasRepresentante.Rows(ln_linha)

            wtb_marca.Rows.Add()
            ' Indexing by ln_linha matches the row just added, since exactly one row is added per
            ' loop pass.
            wtb_marca.Rows(ln_linha)("cod_marca") = dw("cod_marca")

            dw = Nothing
        Next
        wtb_marca.AcceptChanges()

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Any exception clears wl_ok, and the user then sees only the generic connection
                ' warning.
                wtb_Retorno = frmUsuarioRepresentante_Marcas(wn_wregcliente, wn_codrepresentante, wtb_marca)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wobjweb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjweb = criar_obj_web(0)
                wtb_Retorno = wobjweb.frmUsuarioRepresentante_Marcas(wn_wregcliente, wn_codrepresentante, wtb_marca)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not (wl_ok) Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The first row of the reply carries a vf flag and a mensagem. When vf is false the
        ' message is shown and the form stays open so the user can retry.
        If wtb_Retorno.Rows(0)("vf") = False Then
            erro_comum(wtb_Retorno.Rows(0)("mensagem"))
            Return
        End If
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' Adds the focused brand like SimpleButton4, but without calling linha_valida first.
        incluir_na_selecao(wn_linhadev(GridView1))
    End Sub
End Class
