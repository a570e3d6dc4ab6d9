' Lets the user choose which brands are linked to the supplier in stFornecedor. It loads the full
' brand table and that supplier's brand links, either through WebServiceLocal or through a SOAP
' client depending on wc_tipoacesso, and binds them to two grids. Brands are added from the first
' grid and links are removed from the second, but only in the in-memory tbFornecedor_marca.
' Nothing is sent until the save button passes the whole table to the service, whose first result
' row reports success. The form disposes itself if the load fails, so edits only happen on loaded
' data.
Imports LordaNor.webLordaNorRetaguarda
Public Class frmFornecedorMarcas
    Dim tbMarca As New DataTable
    Dim tbFornecedor_marca As New DataTable
    ''' <summary>
    ''' ORed into the window class style in CreateParams so the title-bar close button is disabled,
    ''' leaving the cancel and save buttons as the ways out.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmFornecedorMarcas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbFornecedor_marca.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" selects WebServiceLocal; any other value goes through the SOAP client from
            ' criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor_marca = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_marca", "codigo", "cod_fornecedor", stFornecedor.codigo)
            Else
                Dim wsRetaguarda = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                tbMarca = wsRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor_marca = wsRetaguarda.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_marca", "codigo", "cod_fornecedor", stFornecedor.codigo)
            End If
            fechar_aguardando()
            ' If tb_Vazia reports either table empty, this counts as a failure: nothing is bound
            ' and the caller disposes the form.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbFornecedor_marca) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            MarcaBindingSource.DataSource = tbMarca
            FornecedormarcaBindingSource.DataSource = tbFornecedor_marca
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If confirma("Cancelar", "Pode sair sem salvar ?") Then Me.Dispose()
    End Sub
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' With several rows selected, each view index is mapped through GetDataSourceRowIndex,
        ' because sorting or filtering the grid makes view positions differ from tbMarca
        ' positions.
        If GridView1.SelectedRowsCount = 1 Then
            incluir_na_selecao(wn_linhadev(GridView1))
        Else
            For i As Integer = 0 To GridView1.RowCount - 1
                If GridView1.IsRowSelected(i) Then
                    Dim dr As DataRow = tbMarca.Rows(GridView1.GetDataSourceRowIndex(i))
                    incluir_na_selecao(GridView1.GetDataSourceRowIndex(i))
                    dr = Nothing
                End If
            Next
        End If
        ' Marks the added rows Unchanged; the save sends the table's current rows regardless of
        ' row state.
        tbFornecedor_marca.AcceptChanges()
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        incluir_na_selecao(wn_linhadev(GridView1))
        tbFornecedor_marca.AcceptChanges()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If Not linha_valida(GridView2) Then Exit Sub
        ' Delete followed by AcceptChanges removes the row outright, so the saved table holds only
        ' the remaining links.
        tbFornecedor_marca.Rows(wn_linhadev(GridView2)).Delete()
        tbFornecedor_marca.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Adds a link for the brand at tbMarca row wn_linha unless one already exists. For example, if
    ''' brand codigo 5 is already a cod_marca in the links, adding it again changes nothing. It
    ''' returns True in both cases.
    ''' </summary>
    Public Function incluir_na_selecao(ByVal wn_linha As Integer) As Boolean
        Dim i As Integer
        Dim lGravar As Boolean = True
        For i = 0 To tbFornecedor_marca.Rows.Count - 1
            Dim drsel As DataRow = tbFornecedor_marca.Rows(i)
            If drsel("cod_marca") = tbMarca.Rows(wn_linha)("codigo") Then
                lGravar = False
                Exit For
            End If
            drsel = Nothing
        Next
        If lGravar Then
            Dim dr As DataRow = tbMarca.Rows(wn_linha)
            ' Rows.Add() with no values appends a blank row, which the next two lines fill as the
            ' last row.
            tbFornecedor_marca.Rows.Add()
            tbFornecedor_marca.Rows(tbFornecedor_marca.Rows.Count - 1)("cod_fornecedor") = stFornecedor.codigo
            tbFornecedor_marca.Rows(tbFornecedor_marca.Rows.Count - 1)("cod_marca") = dr("codigo")
            dr = Nothing
        End If
        Return True
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim lsalvar As Boolean = True
        Dim dsrec As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsrec = WebServiceLocal.frmFornecedorMarcas_Salvar(wn_wregcliente, stFornecedor.codigo, tbFornecedor_marca)
            Catch ex As Exception
                lsalvar = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsretaguarda = criar_obj_web(0)
                dsrec = wsretaguarda.frmFornecedorMarcas_Salvar(wn_wregcliente, stFornecedor.codigo, tbFornecedor_marca)
            Catch ex As Exception
                lsalvar = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' lsalvar is False only when the service call threw. Otherwise the first returned row's vf
        ' decides: False shows its mensagem and keeps the form open, and True closes it.
        If lsalvar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If dsrec.Rows(0)("vf") = False Then
                erro_comum(dsrec.Rows(0)("mensagem"))
                Exit Sub
            Else
                Me.Dispose()
            End If
        End If
    End Sub

End Class
