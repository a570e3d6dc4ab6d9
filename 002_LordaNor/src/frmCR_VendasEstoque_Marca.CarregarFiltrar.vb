' Compares the sales value and stock quantity of a chosen brand, a chosen category and their
' combination against overall totals for a date range. On load, the brand and category lookup
' tables are fetched and bound to two lookup editors. They come from WebServiceLocal or from a
' SOAP proxy, depending on wc_tipoacesso. Clicking SimpleButton2 runs Filtrar_Consulta, which
' requests one DataSet of totals, fills the labels with amounts, remainders and shares, and writes
' two-row tables into DsCR. Only after that succeeds are the captions set and the three result
' frames shown. The DsCR tables are cleared on every query, so they hold only the latest result.
Partial Public Class frmCR_VendasEstoque_Marca
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCR_VendasEstoque_Marca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The period defaults to the dates Rotinas.primeiro_dia and Rotinas.ultimo_dia derive from
        ' Today, and the user can change both before querying.
        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)
        ' The result frames stay hidden until a query succeeds, so no empty figures show when the
        ' form opens.
        fraMarca.Visible = False

        fraCategoria.Visible = False
        fraMarcaCategoria.Visible = False
        XtraTabControl2.SelectedTabPageIndex = 0

        ' When the lookups cannot be loaded, the form is disposed instead of staying open with
        ' empty selectors.
        If carregar_datasets() = False Then
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Returns True only when both lookup tables arrive and are bound. Each failure path shows a
    ''' message through erro_comum and returns False, which the Load handler treats as fatal.
    ''' </summary>
    Public Function carregar_datasets() As Boolean
        tbMarca.Rows.Clear()
        tbCategoria.Rows.Clear()

        Try
            exibir_aguardando()
            ' Both branches call the same two operations with the same arguments, and only the
            ' transport differs.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
            Else
                Dim proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                proxy = criar_obj_web(0)

                tbMarca = proxy.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbCategoria = proxy.dsProduto_categoria(wn_wregcliente)
            End If

            ' The wait indicator is closed before validation so the error message is not hidden
            ' behind it. The Catch closes it too, covering exceptions raised during the calls.
            fechar_aguardando()
            If tb_Vazia(tbMarca) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = tbMarca
            CategoriaBindingSource.DataSource = tbCategoria
            ' Preselects the first brand and category by their codigo, so Filtrar_Consulta has an
            ' EditValue to convert. This runs only after tb_Vazia returned False for both tables.
            LookUpEdit1.EditValue = tbMarca.Rows(0)("codigo")
            LookUpEdit2.EditValue = tbCategoria.Rows(0)("codigo")


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Captions are rewritten and all three frames are shown only when the query succeeds.
        If Filtrar_Consulta() = False Then
            fraMarca.Visible = False
            fraCategoria.Visible = False
            fraMarcaCategoria.Visible = False
            Exit Sub
        End If

        ' LookUpEdit.Text is the displayed text of the selected row, so the captions show that
        ' text rather than the codes.
        fraMarcaVendaGeral.Text = "Vendas " & LookUpEdit1.Text
        fraMarcaEstoqueGeral.Text = "Estoque " & LookUpEdit1.Text
        fraVendasMarca.Text = "Vendas " & LookUpEdit1.Text
        fraEstoqueMarca.Text = "Estoque " & LookUpEdit1.Text

        fraMarcaCategoriaVendaGeral.Text = "Vendas " & Trim(LookUpEdit1.Text) & "/" & Trim(LookUpEdit2.Text)
        fraMarcaCategoriaEstoqueGeral.Text = "Estoque " & Trim(LookUpEdit1.Text) & "/" & Trim(LookUpEdit2.Text)
        fraVendasMarcaCategoria.Text = Trim(LookUpEdit1.Text) & "/" & Trim(LookUpEdit2.Text)
        fraEstoqueMarcaCategoria.Text = Trim(LookUpEdit1.Text) & "/" & Trim(LookUpEdit2.Text)

        fraCategoriaVendaGeral.Text = "Vendas " & Trim(LookUpEdit2.Text)
        fraCategoriaEstoqueGeral.Text = "Estoque " & Trim(LookUpEdit2.Text)
        fraVendasCategoria.Text = "Vendas " & Trim(LookUpEdit2.Text)
        fraEstoqueCategoria.Text = "Estoque " & Trim(LookUpEdit2.Text)

        fraMarca.Visible = True
        fraCategoria.Visible = True
        fraMarcaCategoria.Visible = True

    End Sub

    ''' <summary>
    ''' Returns False without touching the labels if the service call fails or returns no tables. If
    ''' reading the reply fails partway, labels already written keep their new values while the
    ''' method still returns False.
    ''' </summary>
    Public Function Filtrar_Consulta() As Boolean

        ' Decimal keeps the cents exactly, so 1234567.89 shows as 1,234,567.89 under "n2".
        Dim val_geral As Decimal = 0
        Dim qtd_geral As Integer = 0

        Dim val_principal As Decimal = 0
        Dim qtd_principal As Integer = 0

        Dim ds As New DataSet
        Dim dt1 As Date = dtInicio.DateTime
        Dim dt2 As Date = dtFinal.DateTime


        ' The codigo values bound at load are converted to Integer and sent to the service as the
        ' brand and category filters.
        Dim wn_marca As Integer = CType(LookUpEdit1.EditValue, Integer)
        Dim wn_categoria As Integer = CType(LookUpEdit2.EditValue, Integer)

        ' Clearing all six DsCR tables first means the Rows(0) and Rows(1) writes below address
        ' the two rows this query adds.
        DsCR.comp_marca_venda.Rows.Clear()
        DsCR.comp_marca_estoque.Rows.Clear()
        DsCR.comp_marcacategoria_venda.Rows.Clear()
        DsCR.comp_marcacategoria_estoque.Rows.Clear()
        DsCR.comp_categoria_venda.Rows.Clear()
        DsCR.comp_categoria_estoque.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmCR_GraficoComparativo_Filtrar(wn_wregcliente, dt1, dt2, wn_marca, wn_categoria, 0, 0, 0)
            Else
                Dim proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                proxy = criar_obj_web(0)

                ds = proxy.frmCR_GraficoComparativo_Filtrar(wn_wregcliente, dt1, dt2, wn_marca, wn_categoria, 0, 0, 0)
            End If

            fechar_aguardando()
            ' A DataSet with no tables is treated as a failed query. If the service returns
            ' Nothing, ds.Tables raises an exception that the Catch turns into an error message.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        ' A missing table, a missing row or a non-numeric value in the reply raises an exception
        ' here, which the Catch reports and turns into False. The wait indicator was already
        ' closed above.
        Try
            ' val_geral and qtd_geral are read once and shared by all three sections, while
            ' val_principal and qtd_principal are overwritten for each section.
            val_geral = ds.Tables("venda_total").Rows(0)("venda_total")
            qtd_geral = ds.Tables("estoque_total").Rows(0)("qtde_total")

            val_principal = ds.Tables("marca_venda").Rows(0)("venda_total")
            qtd_principal = ds.Tables("marca_estoque").Rows(0)("qtde_total")

            lblVendasGeral.Text = Format(val_geral, "n2")
            lblEstoqueGeral.Text = Format(qtd_geral, "n0")

            ' The "OUTRAS" figure is the overall total minus the selected part: with 1000.00
            ' overall and 250.00 for the brand, 750.00 is shown.
            lblVendasTotal.Text = Format(val_geral - val_principal, "n2")
            lblVendasMarca.Text = Format(val_principal, "n2")

            lblEstoqueTotal.Text = Format(qtd_geral - qtd_principal, "n0")
            lblEstoqueMarca.Text = Format(qtd_principal, "n0")

            ' The zero check avoids dividing by zero. Otherwise "p2" multiplies the ratio by 100,
            ' so 250 / 1000 shows as 25.00%.
            If val_geral = 0 Then
                lblMarcaPV.Text = Format(0, "p2")
            Else
                lblMarcaPV.Text = Format(val_principal / val_geral, "p2")
            End If

            If qtd_geral = 0 Then
                lblMarcaPE.Text = Format(0, "p2")
            Else
                ' With Integer operands, / still yields a Double, so 30 / 120 gives 0.25 rather
                ' than 0.
                lblMarcaPE.Text = Format(qtd_principal / qtd_geral, "p2")
            End If

            ' Each DsCR table gets exactly two rows, the remainder first and the selection second.
            ' The estoque tables reuse the "vendas" column for quantities.
            DsCR.comp_marca_venda.Rows.Add()
            DsCR.comp_marca_venda.Rows(0)("marca") = "Total OUTRAS"
            DsCR.comp_marca_venda.Rows(0)("vendas") = val_geral - val_principal

            DsCR.comp_marca_venda.Rows.Add()
            DsCR.comp_marca_venda.Rows(1)("marca") = "Total " & LookUpEdit1.Text
            DsCR.comp_marca_venda.Rows(1)("vendas") = val_principal

            DsCR.comp_marca_estoque.Rows.Add()
            DsCR.comp_marca_estoque.Rows(0)("marca") = "Estoque OUTRAS"
            DsCR.comp_marca_estoque.Rows(0)("vendas") = qtd_geral - qtd_principal

            DsCR.comp_marca_estoque.Rows.Add()
            DsCR.comp_marca_estoque.Rows(1)("marca") = "Estoque " & LookUpEdit1.Text
            DsCR.comp_marca_estoque.Rows(1)("vendas") = qtd_principal


            ' Second section: the same arithmetic against the brand-plus-category totals, written
            ' to the labels ending in 2.
            val_principal = ds.Tables("marcacategoria_venda").Rows(0)("venda_total")
            qtd_principal = ds.Tables("marcacategoria_estoque").Rows(0)("qtde_total")

            lblVendasGeral2.Text = Format(val_geral, "n2")
            lblEstoqueGeral2.Text = Format(qtd_geral, "n0")

            lblVendasTotal2.Text = Format(val_geral - val_principal, "n2")
            lblVendasMarcaCategoria.Text = Format(val_principal, "n2")

            lblEstoqueTotal2.Text = Format(qtd_geral - qtd_principal, "n0")
            lblEstoqueMarcaCategoria.Text = Format(qtd_principal, "n0")

            If val_geral = 0 Then
                lblMarcaCategoriaPV.Text = Format(0, "p2")
            Else
                lblMarcaCategoriaPV.Text = Format(val_principal / val_geral, "p2")
            End If

            If qtd_geral = 0 Then
                lblMarcaCategoriaPE.Text = Format(0, "p2")
            Else
                lblMarcaCategoriaPE.Text = Format(qtd_principal / qtd_geral, "p2")
            End If


            DsCR.comp_marcacategoria_venda.Rows.Add()
            DsCR.comp_marcacategoria_venda.Rows(0)("marca") = "Total OUTRAS"
            DsCR.comp_marcacategoria_venda.Rows(0)("vendas") = val_geral - val_principal
            DsCR.comp_marcacategoria_venda.Rows.Add()
            ' The label joins the trimmed brand and category texts with a slash, matching the
            ' frame captions set in SimpleButton2_Click.
            DsCR.comp_marcacategoria_venda.Rows(1)("marca") = "Total " & Trim(LookUpEdit1.Text) & "/" & Trim(LookUpEdit2.Text)
            DsCR.comp_marcacategoria_venda.Rows(1)("vendas") = val_principal
            DsCR.comp_marcacategoria_estoque.Rows.Add()
            DsCR.comp_marcacategoria_estoque.Rows(0)("marca") = "Estoque OUTRAS"
            DsCR.comp_marcacategoria_estoque.Rows(0)("vendas") = qtd_geral - qtd_principal
            DsCR.comp_marcacategoria_estoque.Rows.Add()
            DsCR.comp_marcacategoria_estoque.Rows(1)("marca") = "Estoque " & Trim(LookUpEdit1.Text) & "/" & Trim(LookUpEdit2.Text)
            DsCR.comp_marcacategoria_estoque.Rows(1)("vendas") = qtd_principal


            ' Third section: the category alone, written to the labels ending in 3.
            val_principal = ds.Tables("categoria_venda").Rows(0)("venda_total")
            qtd_principal = ds.Tables("categoria_estoque").Rows(0)("qtde_total")

            lblVendasGeral3.Text = Format(val_geral, "n2")
            lblEstoqueGeral3.Text = Format(qtd_geral, "n0")

            lblVendasTotal3.Text = Format(val_geral - val_principal, "n2")
            lblVendasCategoria.Text = Format(val_principal, "n2")

            lblEstoqueTotal3.Text = Format(qtd_geral - qtd_principal, "n0")
            lblEstoqueCategoria.Text = Format(qtd_principal, "n0")

            If val_geral = 0 Then
                lblCategoriaPV.Text = Format(0, "p2")
            Else
                lblCategoriaPV.Text = Format(val_principal / val_geral, "p2")
            End If

            If qtd_geral = 0 Then
                lblCategoriaPE.Text = Format(0, "p2")
            Else
                lblCategoriaPE.Text = Format(qtd_principal / qtd_geral, "p2")
            End If


            DsCR.comp_categoria_venda.Rows.Add()
            DsCR.comp_categoria_venda.Rows(0)("marca") = "Total OUTRAS"
            DsCR.comp_categoria_venda.Rows(0)("vendas") = val_geral - val_principal
            DsCR.comp_categoria_venda.Rows.Add()
            DsCR.comp_categoria_venda.Rows(1)("marca") = "Total " & Trim(LookUpEdit2.Text)
            DsCR.comp_categoria_venda.Rows(1)("vendas") = val_principal
            DsCR.comp_categoria_estoque.Rows.Add()
            DsCR.comp_categoria_estoque.Rows(0)("marca") = "Estoque OUTRAS"
            DsCR.comp_categoria_estoque.Rows(0)("vendas") = qtd_geral - qtd_principal
            DsCR.comp_categoria_estoque.Rows.Add()
            DsCR.comp_categoria_estoque.Rows(1)("marca") = "Estoque " & Trim(LookUpEdit2.Text)
            DsCR.comp_categoria_estoque.Rows(1)("vendas") = qtd_principal

            ' True lets SimpleButton2_Click set the captions and show all three frames.
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


End Class
