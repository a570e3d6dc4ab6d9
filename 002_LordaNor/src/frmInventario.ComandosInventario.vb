' Runs the inventory form's toolbar commands. These commands load an online file, group the read
' products by the chosen scope, compare the grouped counts with stock, commit the inventory
' through a web service, delete a lote, print and leave. The commands share state through
' stInventario, stMarca, stLoja and the DsInventario tables. The expected order is grouping first,
' then comparison, which enables the commit button. A successful commit clears the read, grouped
' and model tables and disables the button again.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.AccessControl
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail
Imports DevExpress.XtraRichEdit.Commands

Partial Public Class frmInventario
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdCarregarOnLine_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCarregarOnLine.ItemClick

        ' The online file is refused while extra movement rows exist. It is also refused after one
        ' load, until a commit or deleting the LOTE_ONLINE lote clears carregou_online.
        If DsInventario.movimento.Rows.Count <> 0 Then
            mensagem("Atenção!", "Opção não pode ser usada com Movimento Extra.")
            Exit Sub
        End If

        If stInventario.carregou_online Then
            mensagem("Atenção!", "Arquivo OnLine já foi carregado.")
            Exit Sub
        End If

        frmCarregaOnLine.ShowDialog()

    End Sub

    Private Sub cmdAgruparProdutos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAgruparProdutos.ItemClick

        If GridView1.RowCount = 0 Then
            mensagem("Atenção!", "Não há produtos para fazer inventário.")
            Exit Sub
        End If


        ' tipo is reset to 0 so that closing the type dialog without a choice leaves 0 and aborts.
        ' By the messages below, 1 is total, 2 partial, 3 brand and 4 category.
        stInventario.tipo = 0
        frmTipoInventario.ShowDialog()
        If stInventario.tipo = 0 Then Exit Sub

        Select Case stInventario.tipo
            Case 3
                stMarca.confirma = False
                stMarca.seleciona = True
                frmMarcas.ShowDialog()
                If Not stMarca.confirma Then Exit Sub
                If Not mensagem_alerta_marca_diferente(stMarca.codigo) Then Exit Sub
            Case 4
                ' Category selection reuses the stMarca fields (confirma, codigo, descricao), so
                ' the commit later receives the category code in the same brand argument.
                stMarca.confirma = False
                stMarca.seleciona = True
                frmCategorias.ShowDialog()
                If Not stMarca.confirma Then Exit Sub
                If Not mensagem_alerta_categoria_diferente(stMarca.codigo) Then Exit Sub
            Case Else
                ' Total and partial inventories carry code 0 in stMarca.codigo, so no stale brand
                ' or category from an earlier run reaches the commit.
                stMarca.codigo = 0
        End Select



        Dim ws_msg As String = ""
        Select Case stInventario.tipo
            Case 1 : ws_msg = "Confirma agrupamento de produtos para inventário (TOTAL) ?"
            Case 2 : ws_msg = "Confirma agrupamento de produtos para inventário (PARCIAL) ?"
            Case 3 : ws_msg = "Confirma agrupamento de produtos para inventário (MARCA: " & stMarca.descricao & ") ?"
            Case 4 : ws_msg = "Confirma agrupamento de produtos para inventário (CATEGORIA: " & stMarca.descricao & ") ?"
        End Select

        If confirma("Agrupar", ws_msg) Then
            If agrupar_produtos() Then
                ' Grouping results are shown on the second tab (index 1), the one the comparison
                ' and print commands work on.
                XtraTabControl1.SelectedTabPageIndex = 1
            End If
        End If

    End Sub

    Private Sub cmdCompararModelos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCompararModelos.ItemClick

        If GridView2.RowCount = 0 Then
            mensagem("Atenção!", "Não há produtos para fazer a comparação com o estoque.")
            Exit Sub
        End If

        Dim ws_confirma As Boolean = False

        Dim ws_msg As String = "Este é um Invantário Inicial ?"
        ws_msg &= vbNewLine & "Neste caso não será feita a comparação entre a contagem do estoque e o cadastrado na Matriz."
        ws_msg &= vbNewLine & "Confirma ?"

        ' The initial-inventory comparison runs only when the store is flagged with
        ' inventario_inicial = 1 and the user confirms. In every other case the standard
        ' comparison runs.
        If stLoja.inventario_inicial = 1 Then
            If confirma("Inventário Inicial", ws_msg) Then ws_confirma = True
        End If

        If ws_confirma Then
            If comparar_modelo_inventario_inicial() Then cmdEfetivarINventario.Enabled = True
        Else
            If comparar_modelo_inventario_padrao() Then cmdEfetivarINventario.Enabled = True
        End If

    End Sub

    Private Sub cmdEfetivarINventario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEfetivarINventario.ItemClick

        If Not confirma("Efetivar", "Pode efetivar o inventário ?") Then Exit Sub

        Dim ws_ok As Boolean = False
        Dim i As Integer

        exibir_aguardando()

        ' Builds one difference row per grouped product as stock minus counted. For example,
        ' qtde_estoque 10 and qtde 7 give qtde_diferenca 3, while a count of 12 gives -2.
        Dim tb_diferencas As New DataTable("diferencas")

        tb_diferencas.Columns.Add("cod_produto", GetType(Int32))
        tb_diferencas.Columns.Add("qtde_diferenca", GetType(Int32))
        tb_diferencas.Columns.Add("cod_modelo", GetType(Int32))
        tb_diferencas.Columns.Add("qtde", GetType(Int32))

        For i = 0 To DsInventario.agrupado.Rows.Count - 1
            tb_diferencas.Rows.Add()
            With tb_diferencas.Rows(tb_diferencas.Rows.Count - 1)
                .Item("cod_produto") = DsInventario.agrupado.Rows(i).Item("cod_produto")
                .Item("qtde_diferenca") = DsInventario.agrupado.Rows(i).Item("qtde_estoque") - DsInventario.agrupado.Rows(i).Item("qtde")
                .Item("cod_modelo") = DsInventario.agrupado.Rows(i).Item("cod_modelo")
                .Item("qtde") = DsInventario.agrupado.Rows(i).Item("qtde")
            End With
        Next
        tb_diferencas.AcceptChanges()

        ' tb starts empty and gains one row per loop pass, so tb.Rows(i) is the row just added for
        ' model i.
        Dim tb As New DataTable("modelos")
        tb.Columns.Add("codigo", GetType(Int32))
        For i = 0 To DsInventario.modelos_inventario_unb.Rows.Count - 1
            With DsInventario.modelos_inventario_unb.Rows(i)
                tb.Rows.Add()
                tb.Rows(i).Item("codigo") = .Item("codigo")
            End With
        Next
        tb.AcceptChanges()

        Dim ws_vf As Boolean = True
        Dim tb_retorno As New DataTable
        ' Access type "D" calls the local service object; any other type uses the SOAP client from
        ' criar_obj_web(30). Both calls take the same arguments, and any exception is reported as
        ' a connection failure without touching the data.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.frmInventario_efetivar_inventario_Servidor_marca(wn_wregcliente, stLoja.codigo, stUsuario.codigo, stLoja.inventario_inicial, stInventario.tipo, stMarca.codigo, tb_diferencas, tb, stInventario.carregou_online)
            Catch ex As Exception
                ws_vf = False
            End Try
        Else
            Try
                exibir_aguardando()
                Dim vWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vWS = criar_obj_web(30)
                tb_retorno = vWS.frmInventario_efetivar_inventario_Servidor_marca(wn_wregcliente, stLoja.codigo, stUsuario.codigo, stLoja.inventario_inicial, stInventario.tipo, stMarca.codigo, tb_diferencas, tb, stInventario.carregou_online)
            Catch ex As Exception
                ws_vf = False
            End Try
        End If
        fechar_aguardando()

        If Not ws_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a first row carrying vf and mensagem. When vf is False, its
        ' message is shown and all tables stay intact so the commit can be retried.
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Efetivação", "Inventário efetivado com sucesso!")

        ' Only after success are the read, grouped and model tables emptied, the commit button
        ' disabled and the first tab shown. carregou_online is then cleared so a new online file
        ' can be loaded.
        DsInventario.leitura.Rows.Clear()
        DsInventario.agrupado.Rows.Clear()
        DsInventario.modelos_inventario_unb.Rows.Clear()

        cmdEfetivarINventario.Enabled = False
        XtraTabControl1.SelectedTabPageIndex = 0

        stInventario.confirma = True

        stInventario.carregou_online = False

    End Sub

    Private Sub cmdExcluirLote_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLote.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        ' Reads the lote of the data row given by wn_linhadev for the grid's current row, trimmed
        ' so the comparison with LOTE_ONLINE below matches.
        Dim ws_lote As String = Trim(DsInventario.leitura.Rows(wn_linhadev(GridView1)).Item("lote"))

        If confirma("Excluir Lote", "Pode excluir o lote " & ws_lote & " ?") Then
            deletar_lote(ws_lote)
            ' Removing the online lote clears carregou_online, which lets the online load command
            ' run again.
            If ws_lote = "LOTE_ONLINE" Then stInventario.carregou_online = False
        End If

    End Sub

    Private Sub cmdAgruparArquivos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAgruparArquivos.ItemClick

        frmAgruparArquivos.ShowDialog()

    End Sub

    Private Sub cmdImprimirLeitura_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLeitura.ItemClick
        botao_imprimir(GridControl1, GridView1, "Leitura de Arquivo para Inventário", True)
    End Sub

    Private Sub cmdImprimir2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir2.ItemClick

        botao_imprimir(GridControl2, GridView2, "Comparativo Matriz x Inventário", True)

    End Sub

    Private Sub cmdSair1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick

        ' Disposing the form on confirmation discards any grouped or compared data that was not
        ' committed.
        If confirma("Sair", "Pode abandonar o inventário ?") Then MyBase.Dispose()

    End Sub

End Class
