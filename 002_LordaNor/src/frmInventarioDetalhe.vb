' Loads and shows the details of the inventory whose code is in stInventario.codigo. It fills six
' descriptor tables (tables, fields, joins, filters, ordering, grouping) for three logical result
' tables: the inventory header with its total difference, the difference lines with product
' details, and the models that were counted. It sends them to select_tabelas_padrao, either
' locally or through the SOAP client. The returned tables are matched by name to three binding
' sources, and the form disposes itself when loading fails.
Imports DevExpress.XtraEditors

Public Class frmInventarioDetalhe

    Private Sub frmInventarioDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A False result means an error message has already been shown, so the form is disposed
        ' during Load instead of being displayed empty.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the server returned at least one table and the three binding sources
    ''' were assigned. Each descriptor row is keyed by a logical table name, and the returned
    ''' DataSet is read back by those same names.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim ds As New DataSet
        Dim dt_tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        Dim dt_join As New DataTable("join")
        Dim dt_where As New DataTable("where")
        Dim dt_order As New DataTable("order")
        Dim dt_group As New DataTable("group")

        ' Creates the six descriptor tables that all of the later tabelas_SELECT_* calls append
        ' rows to.
        tabelas_SELECT_criar(dt_tabelas, dt_campos, dt_join, dt_where, dt_order, dt_group)

        'Relação de inventários
        tabelas_SELECT_inserirtabela(dt_tabelas, "inventario", "inventario", 0)
        tabelas_SELECT_inserircampos(dt_campos, "inventario", ("isnull(sum(inventario_dif.qtde_diferenca),0) as difeenca_total"))
        tabelas_SELECT_inserircampos(dt_campos, "inventario", "loja.fantasia")
        tabelas_SELECT_inserircampos(dt_campos, "inventario", "usuario.descricao")
        tabelas_SELECT_inserircampos(dt_campos, "inventario", "inventario.codigo")
        tabelas_SELECT_inserircampos(dt_campos, "inventario", "inventario.data")
        tabelas_SELECT_inserircampos(dt_campos, "inventario", "inventario.inventario_inicial")

        tabelas_SELECT_inserirjoin(dt_join, "inventario", ("inner join loja on inventario.cod_loja=loja.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario", ("inner join usuario on inventario.cod_usuario=usuario.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario", ("left join inventario_dif on inventario_dif.cod_inventario=inventario.codigo"))
        ' Restricts the header query to the single inventory code held in stInventario.codigo,
        ' compared with "=".
        tabelas_SELECT_inserirwhere(dt_where, "inventario", "inventario.codigo", "Int", stInventario.codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(dt_order, "inventario", "inventario.data")

        ' Because of the sum aggregate, every non-aggregated header column must be listed in the
        ' group clause. Adding a header field without also grouping it would make the SQL invalid.
        tabelas_SELECT_inserirgroup(dt_group, "inventario", "loja.fantasia")
        tabelas_SELECT_inserirgroup(dt_group, "inventario", "usuario.descricao")
        tabelas_SELECT_inserirgroup(dt_group, "inventario", "inventario.codigo")
        tabelas_SELECT_inserirgroup(dt_group, "inventario", "inventario.data")
        tabelas_SELECT_inserirgroup(dt_group, "inventario", "inventario.inventario_inicial")

        'Diferenças
        tabelas_SELECT_inserirtabela(dt_tabelas, "inventario_dif", "inventario_dif", 0)
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "cor.descricao as descricao_cor")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "grupo.descricao as descricao_grupo")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "inventario_dif.qtde_diferenca")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "inventario_dif.hora")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_dif", "modelo_cor.precovenda")

        ' These inner joins drop any difference row whose product, model-colour, model, colour,
        ' size, group or brand reference has no match.
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join produto on inventario_dif.cod_produto=produto.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join modelo on modelo_cor.cod_modelo=modelo.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join cor on modelo_cor.cod_cor=cor.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join tamanho on produto.cod_tamanho=tamanho.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join grupo on modelo.cod_grupo=grupo.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_dif", ("inner join marca on modelo.cod_marca=marca.codigo"))

        ' Filters the difference lines by the same inventory code as the header, so all three
        ' result tables describe one inventory.
        tabelas_SELECT_inserirwhere(dt_where, "inventario_dif", "inventario_dif.cod_inventario", "Int", stInventario.codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(dt_order, "inventario_dif", "marca.descricao")
        tabelas_SELECT_inserirorder(dt_order, "inventario_dif", "modelo.descricao")
        ' Ordering by brand, then model, then time lists each model's differences in the order
        ' they were recorded.
        tabelas_SELECT_inserirorder(dt_order, "inventario_dif", "inventario_dif.hora")

        'Modelos inventariados
        tabelas_SELECT_inserirtabela(dt_tabelas, "inventario_mod", "inventario_mod", 0)
        tabelas_SELECT_inserircampos(dt_campos, "inventario_mod", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(dt_campos, "inventario_mod", "modelo.descricao as descricao_modelo")

        tabelas_SELECT_inserirjoin(dt_join, "inventario_mod", ("inner join modelo on inventario_mod.cod_modelo=modelo.codigo"))
        tabelas_SELECT_inserirjoin(dt_join, "inventario_mod", ("inner join marca on modelo.cod_marca=marca.codigo"))

        tabelas_SELECT_inserirwhere(dt_where, "inventario_mod", "inventario_mod.cod_inventario", "Int", stInventario.codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(dt_order, "inventario_mod", "marca.descricao")
        tabelas_SELECT_inserirorder(dt_order, "inventario_mod", "modelo.descricao")

        Try
            exibir_aguardando()
            ' With access type "D" the query runs through WebServiceLocal. Any other value sends
            ' the same descriptors to the remote SOAP service that criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, dt_where, dt_join, dt_order, dt_group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                ds = ws.select_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, dt_where, dt_join, dt_order, dt_group)
            End If
            ' The wait indicator is closed before the result is checked, and again in the Catch
            ' block, so it never stays open on either the failure or the exception path.
            fechar_aguardando()
            ' An empty DataSet is treated as a server failure rather than as an inventory with no
            ' rows.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' These names must equal the ones given to tabelas_SELECT_inserirtabela.
            ' DataSet.Tables(name) returns Nothing for an unknown name.
            Me.RelacaoinventariosBindingSource.DataSource = ds.Tables("inventario")
            Me.DiferencasinventarioBindingSource.DataSource = ds.Tables("inventario_dif")
            Me.ModelosinventarioBindingSource.DataSource = ds.Tables("inventario_mod")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Prints the differences grid, using a title built from the current text of LabelControl1
        ' and LabelControl3.
        botao_imprimir(Me.GridControl1, Me.GridView1, "Diferenças Inventário da Loja " & LabelControl1.Text & " em " & LabelControl3.Text, False)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form by disposing it, the same way a failed load does.
        Me.Dispose()
    End Sub
End Class
