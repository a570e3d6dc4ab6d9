' Loads the product registration form. carrega_dataset fetches the lookup tables, the model, its
' colors and its products, either from WebServiceLocal or from a SOAP client depending on
' wc_tipoacesso, and binds them to the form's binding sources. The Load handler then branches on
' the model code. A new model gets a default row. An existing model has its colors and distinct
' sizes copied into the coraux and gradeaux tables, and a one-row snapshot of its fields is kept
' in tbComparaModelo. carrega_marca reloads only the brand list, and a failed initial load
' disposes the form.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraPdfViewer
Imports System.Data.SqlClient

Partial Public Class frmProduto
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Funções Normais"


    ''' <summary>
    ''' carrega_dataset must run first, since every later step reads the tables it assigns; when it
    ''' returns False the form is disposed instead of being set up.
    ''' </summary>
    Private Sub frmProduto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If carrega_dataset() = True Then

            ' wl_corextendida decides which of the two color frames is visible; exactly one of
            ' them is shown.
            fraCor2.Visible = wl_corextendida
            fraCor.Visible = Not wl_corextendida

            ' A model code of 0 means a new model is being registered.
            If stProduto.cod_modelo = 0 Then
                ' With no supplier filter the plain size grid is shown; otherwise the order grid
                ' is shown and its letters are loaded.
                If stModelo.cod_fornecedorfiltrar = 0 Then
                    fraGrade.Visible = True
                    fraGradePedido.Visible = False
                Else
                    fraGrade.Visible = False
                    fraGradePedido.Visible = True
                    carregar_letra_grade_pedido()
                End If

                ' A row is appended, but the defaults below are written to Rows(0), the first row
                ' of whatever tbModelo holds.
                tbModelo.Rows.Add()

                With tbModelo.Rows(0)
                    .Item("descricao") = ""
                    .Item("cod_marca") = 0
                    .Item("cod_grupo") = 0
                    .Item("cod_genero") = 0
                    .Item("cod_categoria") = 0
                    ' Subcategory, collection and unit default to the code in the first row of
                    ' their lookup tables, so those tables need at least one row.
                    .Item("cod_subcategoria") = dsTabelas.Tables("subcategoria").Rows(0).Item("codigo")
                    .Item("cod_colecao") = dsTabelas.Tables("colecao").Rows(0).Item("codigo")
                    .Item("cod_unidade") = dsTabelas.Tables("unidade").Rows(0).Item("codigo")
                    .Item("tributos_aproximados") = 0
                    .Item("ifederal") = 0
                    .Item("iestadual") = 0
                    ' Regime code 1 matches the NORMAL row that carrega_dataset builds in
                    ' regime_entrada.
                    .Item("cod_regimeentrada") = 1
                    .Item("grade_vitrine") = ""
                    .Item("picmscompra") = 0

                    cmbCor.ItemIndex = 0
                    cmbCor2.ItemIndex = 0
                End With

            Else
                ' An existing model hides both size grid frames.
                fraGrade.Visible = False
                fraGradePedido.Visible = False

                ' Each modelo_cor row becomes a coraux row flagged nova = 1, carrying the
                ' modelo_cor code, the color code and the auxiliary color text.
                With tbModelo_Cor
                    For I As Integer = 0 To .Rows.Count - 1
                        DsProduto.coraux.Rows.Add()
                        DsProduto.coraux.Rows(DsProduto.coraux.Rows.Count - 1)("nova") = 1
                        DsProduto.coraux.Rows(DsProduto.coraux.Rows.Count - 1)("cod_modelocor") = .Rows(I)("codigo")
                        DsProduto.coraux.Rows(DsProduto.coraux.Rows.Count - 1)("cod_cor") = .Rows(I)("cod_cor")
                        DsProduto.coraux.Rows(DsProduto.coraux.Rows.Count - 1)("descricao_coraux") = .Rows(I)("cor_aux")
                    Next
                End With

                ' The color combos are set to the index equal to the number of colors copied, and
                ' only when the cor table has more rows than that. For example, 3 colors copied
                ' and 10 rows in cor give ItemIndex 3.
                If dsTabelas.Tables("cor").Rows.Count > DsProduto.coraux.Rows.Count Then
                    cmbCor.ItemIndex = DsProduto.coraux.Rows.Count
                    cmbCor2.ItemIndex = DsProduto.coraux.Rows.Count
                End If

                ' Builds the distinct list of sizes used by the model's products. Products whose
                ' cod_tamanho is already in gradeaux are skipped, so sizes 34, 34, 35, 36, 36
                ' yield three rows.
                With tbProduto
                    Dim wlSaida As Boolean
                    For I As Integer = 0 To .Rows.Count - 1
                        wlSaida = False
                        ' An exception during the comparison is swallowed and leaves wlSaida
                        ' False, so that product's size is still added.
                        Try
                            For z As Integer = 0 To DsProduto.gradeaux.Rows.Count - 1
                                If .Rows(I)("cod_tamanho") = DsProduto.gradeaux.Rows(z)("cod_tamanho") Then
                                    wlSaida = True
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception

                        End Try

                        If wlSaida = False Then
                            DsProduto.gradeaux.Rows.Add()
                            DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1)("nova") = 1
                            DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1)("cod_tamanho") = .Rows(I)("cod_tamanho")
                            ' The size description and display order are looked up in the tamanho
                            ' table by the size code.
                            DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1)("descricao") = find_dataset(dsTabelas.Tables("tamanho"), "codigo", "descricao", .Rows(I)("cod_tamanho"))
                            DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1)("ordem") = find_dataset_int(dsTabelas.Tables("tamanho"), "codigo", "ordem", .Rows(I)("cod_tamanho"))
                        End If

                    Next
                End With


                ' tbComparaModelo is cleared and refilled, so it always holds a single row with
                ' the model values as loaded. Any error here is swallowed and can leave that row
                ' partly filled.
                Try
                    With tbModelo.Rows(0)

                        tbComparaModelo.Rows.Clear()
                        tbComparaModelo.Rows.Add()
                        tbComparaModelo.Rows(0)("descricao") = .Item("descricao")
                        tbComparaModelo.Rows(0)("cod_marca") = .Item("cod_marca")
                        tbComparaModelo.Rows(0)("cod_grupo") = .Item("cod_grupo")
                        tbComparaModelo.Rows(0)("cod_genero") = .Item("cod_genero")
                        tbComparaModelo.Rows(0)("cod_categoria") = .Item("cod_categoria")
                        tbComparaModelo.Rows(0)("cod_subcategoria") = .Item("cod_subcategoria")
                        tbComparaModelo.Rows(0)("cod_colecao") = .Item("cod_colecao")
                        tbComparaModelo.Rows(0)("cod_unidade") = .Item("cod_unidade")
                        tbComparaModelo.Rows(0)("tributos_aproximados") = .Item("tributos_aproximados")
                        tbComparaModelo.Rows(0)("ncm") = .Item("ncm")
                        tbComparaModelo.Rows(0)("cod_regimeentrada") = .Item("cod_regimeentrada")
                        tbComparaModelo.Rows(0)("grade_vitrine") = .Item("grade_vitrine")
                    End With

                    ' Guarda cores e tamanhos na carga 
                    wn_linhascor = DsProduto.coraux.Rows.Count
                    ' wn_linhascor and wn_linhastamanho record how many color and size rows
                    ' existed right after loading.
                    wn_linhastamanho = DsProduto.gradeaux.Rows.Count


                Catch ex As Exception

                End Try

            End If
            ' Both color text boxes are cleared on the new-model path and on the existing-model
            ' path.
            txtCor.Text = ""
            txtCor2.Text = ""
        Else
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The auxiliary tables are cleared first, so calling this again does not duplicate their rows.
    ''' Returns False after reporting the error when any required table comes back empty or a call
    ''' throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        DsProduto.gradeaux.Rows.Clear()
        DsProduto.coraux.Rows.Clear()
        DsProduto.regime_entrada.Rows.Clear()

        ' regime_entrada is always rebuilt locally with two fixed rows, code 1 and code 2, rather
        ' than loaded from the server.
        DsProduto.regime_entrada.Rows.Add()
        DsProduto.regime_entrada.Rows(0)("codigo") = 1
        DsProduto.regime_entrada.Rows(0)("descricao") = "NORMAL"

        DsProduto.regime_entrada.Rows.Add()
        DsProduto.regime_entrada.Rows(1)("codigo") = 2
        DsProduto.regime_entrada.Rows(1)("descricao") = "SUBSTITUIÇÃO TRIBUTÁRIA"

        Try
            exibir_aguardando()
            ' Access type "D" uses WebServiceLocal. Any other value uses a SOAP client from
            ' criar_obj_web(0), and both branches make the same sequence of calls.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmModelos_CarregaBasico(wn_wregcliente, 2)
                tbModelo = WebServiceLocal.dsProduto_modelo_codigo(wn_wregcliente, stProduto.cod_modelo, True, False)
                tbModelo_Cor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stProduto.cod_modelo)
                If stProduto.cod_modelo = 0 Then
                    ' For a new model, products are requested with cod_modelocor 0.
                    tbProduto = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "produto", "codigo", "cod_modelocor", 0)
                Else
                    ' For an existing model, products are loaded only for the first modelo_cor
                    ' row. When there are no color rows, tbProduto is not reassigned in this call.
                    If Not tb_Vazia(tbModelo_Cor) Then
                        If tbModelo_Cor.Rows.Count <> 0 Then
                            tbProduto = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "produto", "codigo", "cod_modelocor", tbModelo_Cor.Rows(0)("codigo"))
                        End If
                    End If
                End If
            Else
                Dim ObjWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ObjWeb = criar_obj_web(0)

                dsTabelas = ObjWeb.frmModelos_CarregaBasico(wn_wregcliente, 2)
                tbModelo = ObjWeb.dsProduto_modelo_codigo(wn_wregcliente, stProduto.cod_modelo, True, False)
                tbModelo_Cor = ObjWeb.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stProduto.cod_modelo)
                If stProduto.cod_modelo = 0 Then
                    tbProduto = ObjWeb.carrega_cadastro_padrao_int(wn_wregcliente, "produto", "codigo", "cod_modelocor", 0)
                Else
                    If Not tb_Vazia(tbModelo_Cor) Then
                        If tbModelo_Cor.Rows.Count <> 0 Then
                            tbProduto = ObjWeb.carrega_cadastro_padrao_int(wn_wregcliente, "produto", "codigo", "cod_modelocor", tbModelo_Cor.Rows(0)("codigo"))
                        End If
                    End If
                End If
            End If
            ' The wait indicator is closed before validation. The Catch block closes it too, so it
            ' does not stay open when a call throws.
            fechar_aguardando()

            ' A dataset with no tables means the basic load failed.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Or evaluates all three tb_Vazia checks; any one of them being empty aborts the load.
            If tb_Vazia(tbModelo) Or tb_Vazia(tbModelo_Cor) Or tb_Vazia(tbProduto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Each lookup combo is bound to its table in dsTabelas by name, so those table names
            ' must exist in what the server returns.
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            CorBindingSource.DataSource = dsTabelas.Tables("cor")
            UnidadeBindingSource.DataSource = dsTabelas.Tables("unidade")
            GradeBindingSource.DataSource = dsTabelas.Tables("grade")
            tamanhoBindingSource2.DataSource = dsTabelas.Tables("tamanho")
            LojaBindingSource.DataSource = dsTabelas.Tables("lojas")

            ' The model, its colors and its products are bound last, only after every check has
            ' passed.
            ModeloBindingSource.DataSource = tbModelo
            modelocorBindingSource3.DataSource = tbModelo_Cor
            produtoBindingSource1.DataSource = tbProduto

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reloads just the brand list into the existing marca table, so that table keeps its columns
    ''' and binding. Returns False when the server table is empty or an error occurs.
    ''' </summary>
    Public Function carrega_marca() As Boolean
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            Else
                Dim ObjWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ObjWeb = criar_obj_web(0)
                tb = ObjWeb.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            End If
            fechar_aguardando()

            If tb_Vazia(tb) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' After the table is cleared, Rows(I) refers to the row just added, because rows are
            ' appended in the same order starting from index 0.
            dsTabelas.Tables("marca").Rows.Clear()
            For I As Integer = 0 To tb.Rows.Count - 1
                With tb.Rows(I)
                    dsTabelas.Tables("marca").Rows.Add()
                    dsTabelas.Tables("marca").Rows(I)("codigo") = .Item("codigo")
                    dsTabelas.Tables("marca").Rows(I)("descricao") = .Item("descricao")
                End With
            Next
            ' Reassigning the DataSource makes the brand combo show the reloaded rows.
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region

End Class
