' Loads the lookup tables behind this form's filters and puts every filter back to its starting
' state. On load the saved grid layout is restored first. Then carregar_dataset fetches the group,
' genre, category, subcategory, brand and store tables, either from WebServiceLocal or from a SOAP
' client depending on wc_tipoacesso, and binds them to the form's binding sources. If any table
' comes back empty or a call throws, the form is disposed. Otherwise inicia_combos unchecks and
' disables each filter section, hides the grid's optional columns and sets default date ranges.
Partial Public Class frmCR_EstoqueVendaPedido
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The layout is restored before inicia_combos runs, so the column visibility set there takes
    ''' effect after whatever the saved layout contained.
    ''' </summary>
    Private Sub frmCR_EstoqueVendaPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        If carregar_dataset() = False Then
            ' Returning right after Dispose means inicia_combos never runs when the tables are not
            ' bound.
            Dispose()
            Return
        Else
            inicia_combos()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean

        ' Rows are cleared before the fetch, so if a call throws these tables stay empty instead
        ' of keeping earlier data.
        tbGrupo.Rows.Clear()
        tbGenero.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbMarca.Rows.Clear()
        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" sends the calls to the WebServiceLocal object, and any other value sends them
            ' through the SOAP client. Both paths make the same six calls with the same arguments.
            If wc_tipoacesso = "D" Then
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
                tbSubCategoria = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "subcategoria", "descricao")
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The calls below use the object returned by criar_obj_web(0), which replaces the
                ' newly constructed client.
                ws = criar_obj_web(0)

                tbGrupo = ws.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = ws.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = ws.dsProduto_categoria(wn_wregcliente)
                tbSubCategoria = ws.carrega_cadastro_padrao(wn_wregcliente, "subcategoria", "descricao")
                tbMarca = ws.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If

            ' The waiting indicator is closed before the error message can appear. The Catch block
            ' closes it too, because an exception skips this line.
            fechar_aguardando()

            ' Or evaluates every tb_Vazia call, not just the first true one, and a single empty
            ' table fails the whole load.
            If tb_Vazia(tbGrupo) = True Or tb_Vazia(tbGenero) = True Or tb_Vazia(tbCategoria) = True _
             Or tb_Vazia(tbSubCategoria) = True Or tb_Vazia(tbMarca) = True Or tb_Vazia(tbLoja) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' Binding happens only after all six tables have passed the emptiness check.
                GrupoBindingSource.DataSource = tbGrupo
                GeneroBindingSource.DataSource = tbGenero
                CategoriaBindingSource.DataSource = tbCategoria
                SubcategoriaBindingSource.DataSource = tbSubCategoria
                MarcaBindingSource.DataSource = tbMarca
                LojaBindingSource.DataSource = tbLoja

                Return True
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function inicia_combos() As Boolean
        rGrupo.Checked = False
        cmbGrupo.Enabled = False

        rGenero.Checked = False
        cmbGenero.Enabled = False

        rCategoria.Checked = False
        rSubCategoria.Checked = False
        cmbCategoria.Enabled = False
        cmbSubCategoria.Enabled = False

        rMarca.Checked = False
        cmbMarca.Enabled = False

        ' The model option is set to 2, and both the label and wn_codigomodelo are cleared.
        optModelo.EditValue = 2
        lblModelo.Text = ""
        wn_codigomodelo = 0

        ' Each section below follows the same pattern: its check is cleared, its frame is disabled
        ' and its grid columns are hidden.
        rVendas.Checked = False
        fraVendas.Enabled = False
        GridView1.Columns("qtd_vendas").Visible = False
        GridView1.Columns("valor_vendas").Visible = False

        rReceber.Checked = False
        fraReceber.Enabled = False
        GridView1.Columns("qtd_receber").Visible = False
        GridView1.Columns("vendas_receber").Visible = False
        GridView1.Columns("custo_receber").Visible = False

        rAtrasado.Checked = False
        fraAtradado.Enabled = False
        GridView1.Columns("qtd_atrasado").Visible = False
        GridView1.Columns("vendas_atrasado").Visible = False
        GridView1.Columns("custo_atrasado").Visible = False


        rCompras.Checked = False
        fraCompras.Enabled = False
        GridView1.Columns("qtd_compras").Visible = False
        GridView1.Columns("vendas_compras").Visible = False
        GridView1.Columns("custo_compras").Visible = False

        rRecebido.Checked = False
        fraRecebido.Enabled = False
        GridView1.Columns("qtd_recebido").Visible = False
        GridView1.Columns("vendas_recebido").Visible = False
        GridView1.Columns("custo_recebido").Visible = False

        dtVenda1.DateTime = primeiro_dia(Today)
        dtVenda2.DateTime = Today

        ' The receivable range is based on Today.AddMonths(1), one month ahead of the other
        ' ranges, which end today. On 31 January, AddMonths(1) gives the last day of February.
        dtReceber1.DateTime = primeiro_dia(Today.AddMonths(1))
        dtReceber2.DateTime = ultimo_dia(Today.AddMonths(1))

        dtAtrasado1.DateTime = primeiro_dia(Today)
        dtAtrasado2.DateTime = Today

        dtCompras1.DateTime = primeiro_dia(Today)
        dtCompras2.DateTime = Today

        dtRecebido1.DateTime = primeiro_dia(Today)
        dtRecebido2.DateTime = Today

        rPreco.Checked = False
        fraValor.Enabled = False
        ' Both price bounds start at zero, and the markup label starts blank.
        calMinimo.Value = 0
        calMaximo.Value = 0
        lblMarkupMedio.Text = ""

        Return True
    End Function

End Class
