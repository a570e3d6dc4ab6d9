' Lets the user pick a date window of at most eight days and fetches five related result sets in
' one service call: payments, sold items, customers, cb_cabec records and sale headers.
' SimpleButton2_Click checks the period and then calls filtrar_clientes. That method builds field,
' join, filter and order lists keyed by table name, sends them to a local service or a SOAP client
' depending on wc_tipoacesso, and stores the returned DataSet in dsMassa. It then appends the
' sale-header rows to the payments table, binds four tables to grids and locks every grid column
' against editing. dsMassa is the only state these steps share, and each table is read back by the
' same key used to request it.
Imports System.Reflection.Emit
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class frmClientesMassaZenmetec

    ''' <summary>
    ''' Holds the last query result, one DataTable per key used in filtrar_clientes:
    ''' venda_financeiro, venda_item, clientes, cb_cabec and venda_cabec. Grids 1 to 4 are bound
    ''' straight to its tables, so rows appended to venda_financeiro show in GridControl1.
    ''' venda_cabec is read only to feed that append and is never bound.
    ''' </summary>
    Dim dsMassa As New DataSet

    Private Sub frmClientesMassaZenmetec_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both ends start at yesterday, so the first search covers a single day and the difference
        ' checked in SimpleButton2_Click is 0.
        dtRFV1.DateTime = Today.AddDays(-1)
        dtRFV2.DateTime = Today.AddDays(-1)

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' A start after the end is rejected before any query is built. Equal dates are allowed and
        ' give a one-day window.
        If dtRFV1.DateTime > dtRFV2.DateTime Then
            Call mensagem("Atenção!", "Período inválido.")
            Exit Sub
        Else
            ' DateDiff returns the number of days from start to end. With both dates at midnight,
            ' a start on the 1st and an end on the 8th gives 7 and passes. An end on the 9th gives
            ' 8 and is refused, so at most eight calendar days can be requested.
            Dim Minimo As Integer = DateDiff(DateInterval.Day, dtRFV1.DateTime, dtRFV2.DateTime)

            If Minimo > 7 Then
                Call mensagem("Atenção!", "Período superior ao limite disponível.")
                Exit Sub
            End If
        End If

        ' Reached only when both checks pass. The value returned by filtrar_clientes is not used
        ' here.
        Call filtrar_clientes()

    End Sub

    ''' <summary>
    ''' Builds one multi-table request, runs it and binds the results. It is declared without an As
    ''' clause, so it returns Object holding a Boolean. That value is False only when the returned
    ''' DataSet has no tables. It is True on success and also after an exception, which is shown
    ''' through erro_comum and not rethrown.
    ''' </summary>
    Public Function filtrar_clientes()

        ' Both dates are read once and reused by every date filter below, so all five result sets
        ' share the same window.
        Dim wdata_inicio As DateTime = dtRFV1.DateTime
        Dim wdata_fim As DateTime = dtRFV2.DateTime

        ' Empties the previous result before the new request. dsMassa is then replaced by whatever
        ' the service returns.
        dsMassa.Tables.Clear()

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' The six DataTables start empty and go to tabelas_SELECT_criar first. Every later call
        ' receives one of them plus a key string. A table's fields, joins, filters and order must
        ' all use the same key, and that key is also the name used later to read the table out of
        ' dsMassa.
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        'Venda e Trocas
        Call tabelas_SELECT_inserirtabela(tabelas, "venda_financeiro", "venda_financeiro", 0)
        ' These aliases must match, name for name, those in the venda_cabec list further down.
        ' acrescentar_trocas_sem_valor copies venda_cabec rows into this table by column name, so
        ' adding or renaming a column here needs the same change there.
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "loja.fantasia as [Loja]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "data as [Data]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_cabec.pedido as [Pedido Loja]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_tipo.descricao as [Tipo]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_pagtogrupo.descricao  as [Grupo de Pagamento]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_pagto.descricao as [Forma de Pagamento]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "parcelas as [Parcelas]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "valor as [Valor]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_cabec.estacao as [Estação]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "nsu as [NSU]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "vendedor.descricao as [Vendedor]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "TEF as [TEF]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_cabec.pagocashback as [Usou Cashback]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_cabec.hrvenda as [Hora Operação]")
        ' isnull turns a missing employee or discount user from the left joins into an empty
        ' string instead of NULL.
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "isnull(func_cadastro.nome,'') as [Funcionário]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "isnull(usuario.descricao,'') as [Usuário Desconto]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_cabec.valemercadoria as [Vale Mercadoria]")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "vldesconto as [Valor do Desconto]")
        ' Payment rows with no linked customer get IDCliente 0 rather than NULL, because clientes
        ' is left-joined.
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "isnull(clientes.codigo,0) as IDCliente")
        Call tabelas_SELECT_inserircampos(campos, "venda_financeiro", "venda_cabec.cpfcnpj as CPFCNPJ")

        ' The inner joins drop any payment row whose store, type, payment form, payment group,
        ' sale header or seller is missing. The three left joins keep rows that lack an employee,
        ' a discount user or a customer.
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "inner join loja on venda_financeiro.cod_loja=loja.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "inner join venda_tipo on venda_financeiro.cod_tipo=venda_tipo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "left join func_cadastro on venda_cabec.cod_funcionario=func_cadastro.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "left join usuario on venda_cabec.cod_usuariodesconto=usuario.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_financeiro", "left join clientes  on venda_cabec.codcliente=clientes.codigo")

        ' Both bounds are on venda_financeiro.data, the payment row's own date, not the
        ' sale-header date that the items query uses.
        Call tabelas_SELECT_inserirwhere(where, "venda_financeiro", "venda_financeiro.data", "Date", 0, wdata_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(where, "venda_financeiro", "venda_financeiro.data", "Date", 0, wdata_fim, "", 0, False, "<=")
        ' A third condition on cod_tipo, with the value 2 and operator <=. The venda_cabec query
        ' below passes the same value with =.
        Call tabelas_SELECT_inserirwhere(where, "venda_financeiro", "venda_financeiro.cod_tipo", "Int", 2, Today, "", 0, False, "<=")

        Call tabelas_SELECT_inserirorder(order, "venda_financeiro", "venda_financeiro.data")

        'Itens das Vendas
        Call tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_item", 0)
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_cabec.pedido as [Pedido Loja]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "grupo.descricao as [Grupo]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "genero.descricao as [Gênero]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "categoria.descricao as [Categoria]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_cabec.dtvenda as [Data da Venda]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "loja.fantasia as [Loja]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "marca.descricao as [Marca]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "modelo.descricao as [Referência]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_cabec.vlliquido as [Valor Total da Venda]")
        ' Markup is net price divided by cost, rounded to two places. The CAST to FLOAT stops SQL
        ' Server from doing integer division. Example: price 150 and cost 60 give 2.5. A zero cost
        ' yields 0 instead of a division-by-zero error.
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "CASE WHEN venda_item.precocusto = 0 THEN 0 ELSE ROUND(CAST(venda_item.precoliquido  AS FLOAT)/venda_item.precocusto,2) END as [Markup]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "tamanho.descricao as [Tamanho]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "modelo_cor.cor_aux as [Cor]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_item.precoliquido as [Preço Venda]")
        ' This alias and the next are written without AS, which T-SQL accepts as the same thing.
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_item.qtde  [Quantidade]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_item.precocusto [Preço Custo]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "vendedor.descricao as [Vendedor]")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "isnull(clientes.codigo,0) as IDCliente")

        ' Every join here except clientes is inner. An item whose product, color, model, seller,
        ' group, gender, category, brand, store or size lookup is missing is left out of the
        ' result.
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join genero on modelo.cod_genero=genero.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join marca on modelo.cod_marca =marca.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join loja on venda_cabec .cod_loja=loja.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "left join clientes on venda_cabec.codcliente=clientes.codigo")

        ' Items are filtered by the sale header's dtvenda, so an item appears whenever its sale
        ' falls in the window.
        Call tabelas_SELECT_inserirwhere(where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdata_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdata_fim, "", 0, False, "<=")

        Call tabelas_SELECT_inserirorder(order, "venda_item", "venda_cabec.dtvenda")

        'Clientes
        Call tabelas_SELECT_inserirtabela(tabelas, "clientes", "clientes", 0)
        ' Uses the same IDCliente alias as the payment, item and cb_cabec sets, so all four grids
        ' expose the customer code under one column name.
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.codigo as IDCliente")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "nome as [Nome]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.CPF")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.CNPJ")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes_pessoa.descricao as [Pessoa]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes_sexo.descricao as [Sexo]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes_ecivil.descricao as [Estado Civil]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes_grupo1.descricao as [Grupo 1]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes_grupo2.descricao as [Grupo 2]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "nascimento as [Nascimento]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "diames  as [Dia/Mes Nascimento]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.cep  as [CEP]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.tipologradouro  as [Tipo de Logradouro]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.logradouro  as [Logradouro]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.numero  as [Numero]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.complemento  as [Complemento]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.bairro  as [Bairro]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.cidade  as [Cidade]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.estado  as [Estado]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "fonecelular   as [Fone Celular]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "foneres   as [Fone Residencial]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "fonecom   as [Fone Comercial]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "clientes.email   as [E-mail]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "loja.fantasia   as [Loja do Cadastro]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "datacadastroincial    as [Data do Cadastro]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "datacadastro as [Última Atualização]")
        Call tabelas_SELECT_inserircampos(campos, "clientes", "obs as [Observações]")

        ' All six lookups are inner joins. A customer lacking any of person type, sex, marital
        ' status, group 1, group 2 or registration store is excluded.
        Call tabelas_SELECT_inserirjoin(join, "clientes", "inner join clientes_pessoa on clientes.codpessoa=clientes_pessoa.codigo")
        Call tabelas_SELECT_inserirjoin(join, "clientes", "inner join clientes_sexo on clientes.codsexo=clientes_sexo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "clientes", "inner join clientes_ecivil on clientes.codecivil=clientes_ecivil.codigo")
        Call tabelas_SELECT_inserirjoin(join, "clientes", "inner join clientes_grupo1 on clientes.codgrupo1=clientes_grupo1.codigo")
        Call tabelas_SELECT_inserirjoin(join, "clientes", "inner join clientes_grupo2 on clientes.codgrupo2=clientes_grupo2.codigo")
        Call tabelas_SELECT_inserirjoin(join, "clientes", "inner join loja on clientes.cod_lojacadastro =loja.codigo")

        ' Customers are filtered on datacadastro, the column shown as Última Atualização, not on
        ' datacadastroincial.
        Call tabelas_SELECT_inserirwhere(where, "clientes", "clientes.datacadastro", "Date", 0, wdata_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(where, "clientes", "clientes.datacadastro", "Date", 0, wdata_fim, "", 0, False, "<=")

        Call tabelas_SELECT_inserirorder(order, "clientes", "clientes.nome")

        ' Keyed cb_cabec, bound to GridControl4 and filtered by dtemissao.
        Call tabelas_SELECT_inserirtabela(tabelas, "cb_cabec", "cb_cabec", 0)
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "dtemissao as [Data de Emissão]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "hremissao as [Hora de Emissão]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "celemissao as [Celular de Emissão]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "celatual as [celular Atual]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "vlemissao as [Valor de Emissão]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "cb_tipomensagem.descricao  as [Mensagem]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "dtvalidade as [Data de Validade]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "cb_status.descricao  as [Status]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "vlvenda as [Venda Efetivada]")
        ' This column is vlemissao as a percentage of vlvenda, rounded to two places. Example: 15
        ' on a vlvenda of 300 gives 15*100/300 = 5.0. A vlvenda of 0 yields 0 instead of dividing
        ' by zero.
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "CASE WHEN vlvenda = 0 THEN 0 ELSE ROUND(CAST(vlemissao * 100  AS FLOAT)/vlvenda,2) END as [% Cashback Venda]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "ultimoenvio as [Último Envio]")
        ' These names and several above are unqualified. They depend on exactly one joined table
        ' having each column. A new join that brings a column of the same name would make the
        ' query ambiguous.
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "nome as [Nome do Cliente]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "fonecelular as [Celular Cliente]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "dtefetiva as [Data de Efetivação]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "loja.fantasia  as [Loja da Emissão]")
        Call tabelas_SELECT_inserircampos(campos, "cb_cabec", "clientes.codigo as IDCliente")

        ' Unlike the sales sets, clientes is inner-joined here. A record without a matching
        ' customer is dropped, and IDCliente is never NULL.
        Call tabelas_SELECT_inserirjoin(join, "cb_cabec", "inner join clientes on cb_cabec.cod_cliente=clientes.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cb_cabec", "inner join loja on cb_cabec.cod_lojacb=loja.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cb_cabec", "inner join cb_tipomensagem on cb_cabec.cod_tipomsg=cb_tipomensagem.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cb_cabec", "inner join cb_status on cb_cabec.cod_status=cb_status.codigo")

        Call tabelas_SELECT_inserirwhere(where, "cb_cabec", "cb_cabec.dtemissao", "Date", 0, wdata_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(where, "cb_cabec", "cb_cabec.dtemissao", "Date", 0, wdata_fim, "", 0, False, "<=")

        Call tabelas_SELECT_inserirorder(order, "cb_cabec", "cb_cabec.dtemissao")

        ' This set is never bound to a grid; it is only appended to venda_financeiro. Its field
        ' list mirrors the venda_financeiro aliases so every copied column exists on both sides.
        Call tabelas_SELECT_inserirtabela(tabelas, "venda_cabec", "venda_cabec", 0)

        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "loja.fantasia as [Loja]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.dtvenda as [Data]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.pedido as [Pedido Loja]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_tipo.descricao as [Tipo]")
        ' Fixed constants with explicit casts fill the payment columns: 'SEM PAGAMENTO' for group
        ' and form, zero parcels and value, empty NSU and TEF as bit 0. venda_financeiro reads
        ' these columns from real payment data.
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "CAST('SEM PAGAMENTO' as varchar) as [Grupo de Pagamento]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "CAST('SEM PAGAMENTO' as varchar) as [Forma de Pagamento]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "CAST(0 as int) as [Parcelas]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "CAST(0 as decimal) as [Valor]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.estacao as [Estação]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "CAST('' as varchar) as [NSU]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "vendedor.descricao as [Vendedor]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "CAST(0 as bit) as [TEF]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.pagocashback as [Usou Cashback]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.hrvenda as [Hora Operação]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "isnull(func_cadastro.nome,'') as [Funcionário]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "isnull(usuario.descricao,'') as [Usuário Desconto]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.valemercadoria as [Vale Mercadoria]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "vldesconto as [Valor do Desconto]")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "isnull(clientes.codigo,0) as IDCliente")
        Call tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.cpfcnpj as CPFCNPJ")

        Call tabelas_SELECT_inserirjoin(join, "venda_cabec", "inner join loja on venda_cabec.cod_loja=loja.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_cabec", "inner join venda_tipo on venda_cabec.cod_tipo=venda_tipo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_cabec", "inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_cabec", "left join func_cadastro on venda_cabec.cod_funcionario=func_cadastro.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_cabec", "left join usuario on venda_cabec.cod_usuariodesconto=usuario.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_cabec", "left join clientes  on venda_cabec.codcliente=clientes.codigo")

        ' Besides the date window, rows are limited by cod_tipo with value 2 and =, and by
        ' vlliquido with value 0 and =.
        Call tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wdata_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, wdata_fim, "", 0, False, "<=")
        Call tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.cod_tipo", "Int", 2, Today, "", 0, False, "=")
        Call tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.vlliquido", "Decimal", 0, Today, "", 0, False, "=")

        Call tabelas_SELECT_inserirorder(order, "venda_cabec", "venda_cabec.dtvenda")

        Try

            ' The waiting indicator opened here is closed on every exit path: the empty-result
            ' return, the normal path before binding, and the Catch.
            Call exibir_aguardando()

            ' When wc_tipoacesso is "D", the request goes through WebServiceLocal. Any other value
            ' uses the SOAP client returned by criar_obj_web(0). Both calls take the same
            ' arguments, with where passed before join.
            If wc_tipoacesso = "D" Then
                dsMassa = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim _Registrosrede As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                _Registrosrede = criar_obj_web(0)
                dsMassa = _Registrosrede.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If

            ' Only a DataSet with no tables counts as failure. Tables that exist but hold zero
            ' rows pass this check.
            If dsMassa.Tables.Count = 0 Then
                Call fechar_aguardando()
                Call erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Must run before binding so GridControl1 shows the appended rows. If venda_cabec or
            ' venda_financeiro is absent, this throws and control goes to the Catch.
            Dim r As Boolean = acrescentar_trocas_sem_valor()

            Call fechar_aguardando()

            ' Each table is looked up by its request key. A name that is absent gives Nothing, and
            ' that grid is left without data.
            GridControl1.DataSource = dsMassa.Tables("venda_financeiro")
            GridControl2.DataSource = dsMassa.Tables("venda_item")
            GridControl3.DataSource = dsMassa.Tables("clientes")
            GridControl4.DataSource = dsMassa.Tables("cb_cabec")

            ' Runs after the DataSource assignments, so it loops over the columns the views hold
            ' for the newly bound tables.
            Dim re As Boolean = bloquear_edicao()

        Catch ex As Exception
            ' Any exception from the service call, the append or the binding is shown as its
            ' message, and the function still returns True.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Appends one venda_financeiro row for each venda_cabec row, copying twenty columns by alias.
    ''' Example: 3 payment rows and 2 header rows give 5 rows, and the last two carry 'SEM
    ''' PAGAMENTO' and Valor 0. Appended rows go after the date-ordered payment rows rather than
    ''' being merged by date. Always returns True; errors pass up to the caller.
    ''' </summary>
    Public Function acrescentar_trocas_sem_valor() As Boolean

        For i = 0 To dsMassa.Tables("venda_cabec").Rows.Count - 1

            ' Rows.Add() with no arguments appends a row of default values, and the With block
            ' then fills that last row.
            dsMassa.Tables("venda_financeiro").Rows.Add()
            With dsMassa.Tables("venda_financeiro").Rows(dsMassa.Tables("venda_financeiro").Rows.Count - 1)

                .Item("Loja") = dsMassa.Tables("venda_cabec").Rows(i)("Loja")
                .Item("Data") = dsMassa.Tables("venda_cabec").Rows(i)("Data")
                .Item("Pedido Loja") = dsMassa.Tables("venda_cabec").Rows(i)("Pedido Loja")
                .Item("Tipo") = dsMassa.Tables("venda_cabec").Rows(i)("Tipo")
                .Item("Grupo de Pagamento") = dsMassa.Tables("venda_cabec").Rows(i)("Grupo de Pagamento")
                .Item("Forma de Pagamento") = dsMassa.Tables("venda_cabec").Rows(i)("Forma de Pagamento")
                .Item("Parcelas") = dsMassa.Tables("venda_cabec").Rows(i)("Parcelas")
                .Item("Valor") = dsMassa.Tables("venda_cabec").Rows(i)("Valor")
                .Item("Estação") = dsMassa.Tables("venda_cabec").Rows(i)("Estação")
                .Item("NSU") = dsMassa.Tables("venda_cabec").Rows(i)("NSU")
                .Item("Vendedor") = dsMassa.Tables("venda_cabec").Rows(i)("Vendedor")
                .Item("TEF") = dsMassa.Tables("venda_cabec").Rows(i)("TEF")
                .Item("Usou Cashback") = dsMassa.Tables("venda_cabec").Rows(i)("Usou Cashback")
                .Item("Hora Operação") = dsMassa.Tables("venda_cabec").Rows(i)("Hora Operação")
                .Item("Funcionário") = dsMassa.Tables("venda_cabec").Rows(i)("Funcionário")
                .Item("Usuário Desconto") = dsMassa.Tables("venda_cabec").Rows(i)("Usuário Desconto")
                .Item("Vale Mercadoria") = dsMassa.Tables("venda_cabec").Rows(i)("Vale Mercadoria")
                .Item("Valor do Desconto") = dsMassa.Tables("venda_cabec").Rows(i)("Valor do Desconto")
                ' A column name missing from either table makes the DataRow indexer throw
                ' ArgumentException, which stops the copy part-way.
                .Item("IDCliente") = dsMassa.Tables("venda_cabec").Rows(i)("IDCliente")
                .Item("CPFCNPJ") = dsMassa.Tables("venda_cabec").Rows(i)("CPFCNPJ")

            End With

        Next

        ' AcceptChanges marks the appended rows as Unchanged, so the table holds no pending Added
        ' rows afterwards.
        dsMassa.Tables("venda_financeiro").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Sets AllowEdit and AllowFocus to False on every column of the four views, so cells can
    ''' neither be edited nor focused. A view with no columns simply skips its loop. Always returns
    ''' True.
    ''' </summary>
    Public Function bloquear_edicao() As Boolean

        For l = 0 To GridView1.Columns.Count - 1
            GridView1.Columns.Item(l).OptionsColumn.AllowEdit = False
            GridView1.Columns.Item(l).OptionsColumn.AllowFocus = False
        Next

        For l = 0 To GridView2.Columns.Count - 1
            GridView2.Columns.Item(l).OptionsColumn.AllowEdit = False
            GridView2.Columns.Item(l).OptionsColumn.AllowFocus = False
        Next

        For l = 0 To GridView3.Columns.Count - 1
            GridView3.Columns.Item(l).OptionsColumn.AllowEdit = False
            GridView3.Columns.Item(l).OptionsColumn.AllowFocus = False
        Next

        For l = 0 To GridView4.Columns.Count - 1
            GridView4.Columns.Item(l).OptionsColumn.AllowEdit = False
            GridView4.Columns.Item(l).OptionsColumn.AllowFocus = False
        Next

        Return True

    End Function

    ''' <summary>
    ''' Each export button passes its own grid and view pair to ImpressaoDev.exportar_grid with
    ''' True. cmd1 to cmd4 map to grids 1 to 4.
    ''' </summary>
    Private Sub cmd1_Click(sender As Object, e As EventArgs) Handles cmd1.Click
        Call ImpressaoDev.exportar_grid(GridControl1, GridView1, True)
    End Sub

    Private Sub cmd2_Click(sender As Object, e As EventArgs) Handles cmd2.Click
        Call ImpressaoDev.exportar_grid(GridControl2, GridView2, True)
    End Sub

    Private Sub cmd3_Click(sender As Object, e As EventArgs) Handles cmd3.Click
        Call ImpressaoDev.exportar_grid(GridControl3, GridView3, True)
    End Sub

    Private Sub cmd4_Click(sender As Object, e As EventArgs) Handles cmd4.Click
        Call ImpressaoDev.exportar_grid(GridControl4, GridView4, True)
    End Sub

    ''' <summary>
    ''' Wired to cmdSair.Click despite its name. Disposing the form releases it and its controls, so
    ''' nothing may use them after this call.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Call Me.Dispose()
    End Sub

End Class
