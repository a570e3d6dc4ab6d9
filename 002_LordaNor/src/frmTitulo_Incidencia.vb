' Lists payable titles whose incidence date falls in a chosen range and shows them in a grid that
' can be printed and whose layout can be saved or deleted. The search button builds six descriptor
' tables, fills them with the base table, columns, joins, filters and order, and sends them to
' select_tabelas_padrao_unica through either WebServiceLocal or a SOAP client. The result replaces
' tbTitulo and is bound to the grid. The same table serves the link that opens the selected
' title's note. Layout load, save and delete all use the form's Name as their key.
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Drive.v3
Imports System.ServiceModel
Imports DevExpress.Utils.Serializing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Menu


Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base

Public Class frmTitulo_Incidencia
    ''' <summary>
    ''' Holds the last query result. The search replaces this reference and binds it to the grid.
    ''' navVerLancamento reads rows from it by index, so it must stay the table the grid shows.
    ''' </summary>
    Public tbTitulo As New DataTable

    Private Sub frmTitulo_Incidencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Me.Name is the key for the stored layout, matching salvar_layout_grid and
        ' excluir_layout_grid below. Renaming the form would lose any layout saved under the old
        ' name.
        Call carregar_layout_grid(GridView1, Me.Name)
        tbTitulo.Rows.Clear()

        ' Sets the default range from primeiro_dia and ultimo_dia of today, so a search works
        ' without editing the dates.
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim dtIni As Date = dtVence1.DateTime
        Dim dtFim As Date = dtVence2.DateTime

        Dim tbSelect_tabelas As New DataTable("tabelas")
        Dim tbSelect_campos As New DataTable("campos")
        Dim tbSelect_join As New DataTable("join")
        Dim tbSelect_where As New DataTable("where")
        Dim tbSelect_order As New DataTable("order")
        Dim tbSelect_group As New DataTable("group")
        ' tabelas_SELECT_criar prepares the six descriptor tables in one call. The entries added
        ' below depend on the structures it sets up.
        Call tabelas_SELECT_criar(tbSelect_tabelas, tbSelect_campos, tbSelect_join, tbSelect_where, tbSelect_order, tbSelect_group)

        ' Makes cp_titulo the base table. Every later column, join, filter and order entry is
        ' filed under "cp_titulo", including columns from joined tables, which carry their own
        ' table prefix.
        Call tabelas_SELECT_inserirtabela(tbSelect_tabelas, "cp_titulo", "cp_titulo", 0)
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.codigo")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.cod_nota")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.titulo")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.cod_local")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.extra")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.dtvencimento")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.vloriginal")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.vldesconto")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.documento")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.nparcela")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.dtpagamento")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.vlpago")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.vljuros")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.cod_status")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.cod_cc")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_titulo.dtincidencia")
            ' Joined columns start here. Several joined tables have a descricao column, so those
            ' columns get distinct aliases further down, such as localtitulo_descricao and
            ' ccusto_descricao.
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.nota")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.cod_ccusto")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.cod_fornecedor")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.cod_grupo")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.cod_subgrupo")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.dtemissao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.vlbruto")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.vldesconto")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.vlliquido")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.automatico")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.obs")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_nota.chaveacesso")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "fornecedor_endereco.cnpj")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_localtitulo.descricao as localtitulo_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_ccusto.descricao as ccusto_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "fornecedor.fantasia as fornecedor_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "fornecedor.razao as fornecedor_razao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_contacorrente.descricao as contacorrente_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_formapagto.descricao as formapagamento_descricao")
            Call tabelas_SELECT_inserircampos(tbSelect_campos, "cp_titulo", "cp_statustitulo.descricao as statustitulo_descricao")

        ' Inner joins drop any title with no matching row in cp_nota, cp_localtitulo, cp_ccusto,
        ' fornecedor, cp_grupo, cp_subgrupo or cp_statustitulo. The left joins keep titles that
        ' have no current account, payment form or supplier address, and give null descriptions or
        ' cnpj instead.
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "left join cp_contacorrente on cp_titulo.cod_cc=cp_contacorrente.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "inner join cp_statustitulo on cp_titulo.cod_status=cp_statustitulo.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "left join cp_formapagto on cp_titulo.cod_formapagto=cp_formapagto.codigo")
        Call tabelas_SELECT_inserirjoin(tbSelect_join, "cp_titulo", "left join fornecedor_endereco on cp_nota.chavecnpj=fornecedor_endereco.chave")

        ' The two filters make an inclusive range. With dtVence1 set to the 1st and dtVence2 to
        ' the 30th, titles with dtincidencia on the 1st or the 30th are both returned.
        Call tabelas_SELECT_inserirwhere(tbSelect_where, "cp_titulo", "dtincidencia", "Date", 0, dtIni, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(tbSelect_where, "cp_titulo", "dtincidencia", "Date", 0, dtFim, "", 0, False, "<=")

        Call tabelas_SELECT_inserirorder(tbSelect_order, "cp_titulo", "dtincidencia")

        ' Empties the table currently bound to the grid before the request. If the query fails or
        ' comes back empty, the grid therefore shows no rows rather than stale results.
        tbTitulo.Rows.Clear()

        Try
            Call exibir_aguardando()

            ' When wc_tipoacesso is "D" the query goes through WebServiceLocal; otherwise it goes
            ' through the client from criar_obj_web(0). Both calls pass where before join, which
            ' is a different order from the creation call above.
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbSelect_tabelas, tbSelect_campos, tbSelect_where, tbSelect_join, tbSelect_order, tbSelect_group)
            Else
                Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wb = criar_obj_web(0)
                tbTitulo = wb.select_tabelas_padrao_unica(wn_wregcliente, tbSelect_tabelas, tbSelect_campos, tbSelect_where, tbSelect_join, tbSelect_order, tbSelect_group)
            End If

            ' Closes the waiting indicator before the result is checked. The Catch branch closes
            ' it too, so it does not stay open after an exception.
            Call fechar_aguardando()

            ' An empty result shows an error and returns before rebinding. This leaves the cleared
            ' table in the grid.
            If tb_Vazia(tbTitulo) = True Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return
            End If

            ' Binding the new table replaces the grid's data. tbTitulo now points to this result
            ' for later lookups.
            TitulospagosBindingSource.DataSource = tbTitulo
            GridView1.Focus()

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as it currently looks, under the given report title.
        Call botao_imprimir(GridControl1, GridView1, "Contas por Período de Incidência", True)
    End Sub

    Private Sub navVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerLancamento.LinkClicked
        ' Returns without action unless linha_valida accepts the grid's current row.
        If linha_valida(GridView1) = False Then
            Return
        End If

        ' Takes the row from tbTitulo at the index given by wn_linhadev, not from the grid view's
        ' own row. The note code is read from that DataRow.
        Dim dr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))

        ' The stPagarNota fields are set before ShowDialog, so they are in place when
        ' frmNotasLancar opens modally. The call returns only when that dialog closes.
        stPagarNota.codnota = dr("cod_nota")
        stPagarNota.exibirsalvar = False
        stPagarNota.nomeform = Me.Name
        stPagarNota.leituraXML = False

        frmNotasLancar.ShowDialog()

        dr = Nothing

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposes the form instead of hiding it. Its grid data and bindings are released.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid's current column layout under this form's Name. The next Load restores it
        ' through carregar_layout_grid.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under this form's Name.
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
