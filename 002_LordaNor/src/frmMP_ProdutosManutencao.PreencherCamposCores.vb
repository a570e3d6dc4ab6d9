' Fills the product maintenance form from one product model row and manages the list of colours
' attached to that product. Colours are copied from the "modelo_cor" table into "mp_modelo_cor"
' through incluir_nova_cor, one at a time from a button or a grid double-click, or all at once,
' and repeated colour codes are skipped. Other handlers copy the first colour's price or special
' price to every colour, remove the selected colour, and open the photo dialog. Every handler
' works on the shared dataset dsProduto, whose tables must already be filled.
Imports DevExpress.XtraEditors.Controls
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class frmMP_ProdutosManutencao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only the first row of "mp_modelo", so an empty table raises an error instead of
    ''' returning False; when it finishes, the result is always True.
    ''' </summary>
    Public Function preencher_campos() As Boolean
        cmdRetirarCor.Enabled = False

        Dim row As DataRow = dsProduto.Tables("mp_modelo").Rows(0)

        ' Each column is assigned straight to its editor, so every column must hold a value the
        ' editor can convert.
        txtDescricao.Text = row("produtomp")
        txtModelo.Text = row("modelo")
        txtMarca.Text = row("marca")
        txtGenero.Text = row("genero")
        txtCategoria.Text = row("categoria")
        spComprimento.Value = row("comprimento")
        spLargura.Value = row("largura")
        spAltura.Value = row("altura")
        spPeso.Value = row("peso")
        spGarantia.Value = row("garantia")
        txtGarantia.Text = row("garantiadescr")
        txtCEST.Text = row("cest")
        txtCategoria1.Text = row("categoria1")
        txtCategoria2.Text = row("categoria2")
        txtCategoria3.Text = row("categoria3")
        LookUpEdit1.EditValue = row("cod_atrib01")
        LookUpEdit2.EditValue = row("cod_atrib02")
        LookUpEdit3.EditValue = row("cod_atrib03")
        LookUpEdit4.EditValue = row("cod_atrib04")
        LookUpEdit5.EditValue = row("cod_atrib05")
        LookUpEdit6.EditValue = row("cod_atrib06")
        LookUpEdit7.EditValue = row("cod_atrib07")
        LookUpEdit8.EditValue = row("cod_atrib08")
        txtDescricaoCompleta.Text = row("descricaomp")

        ' The HTML description is inserted at the caret, so the editor's current content is kept
        ' and the new text is added to it, while txtDescricaoCompleta gets the same text as plain
        ' text.
        Dim e As DocumentPosition = RichEditControl1.Document.CaretPosition
        RichEditControl1.Document.InsertHtmlText(e, CStr(row("descricaomp")))

        Return True
    End Function

    ''' <summary>
    ''' Passes True so the user is told when the colour is already included; the double-click
    ''' handler below passes False and skips duplicates silently.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        If Not linha_valida(GridView2) Then
            Exit Sub
        End If

        incluir_nova_cor(wn_linhadev(GridView2), True)

    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick

        If Not linha_valida(GridView2) Then
            Exit Sub
        End If

        incluir_nova_cor(wn_linhadev(GridView2), False)

    End Sub

    ''' <summary>
    ''' Tries every source row; duplicates are skipped without a message, so with 5 source colours
    ''' of which 2 are already included, 3 rows are added.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        For linha = 0 To dsProduto.Tables("modelo_cor").Rows.Count - 1
            incluir_nova_cor(linha, False)
        Next

    End Sub

    ''' <summary>
    ''' wn_linha is a row index into "modelo_cor"; returns False when that colour code is already in
    ''' "mp_modelo_cor" and True when a row was added.
    ''' </summary>
    Public Function incluir_nova_cor(wn_linha As Integer, wl_mensagem As Boolean) As Boolean

        Dim cod_modelocor As Integer = dsProduto.Tables("modelo_cor").Rows(wn_linha)("codigo")
        Dim cor As String = dsProduto.Tables("modelo_cor").Rows(wn_linha)("cor_aux")
        Dim preco As Single = dsProduto.Tables("modelo_cor").Rows(wn_linha)("precovenda")

        ' Linear scan comparing colour codes, so a match in any existing row stops the insert.
        For i = 0 To dsProduto.Tables("mp_modelo_cor").Rows.Count - 1
            Dim row As DataRow = dsProduto.Tables("mp_modelo_cor").Rows(i)

            If cod_modelocor = row("cod_modelocor") Then
                If wl_mensagem Then
                    mensagem("Atenção!", "Cor já foi incluída.")
                End If
                Return False
            End If
        Next

        ' Adds a row with default values, then takes it back as the last row of the table to fill
        ' its columns.
        dsProduto.Tables("mp_modelo_cor").Rows.Add()

        Dim newRow As DataRow = dsProduto.Tables("mp_modelo_cor").Rows(dsProduto.Tables("mp_modelo_cor").Rows.Count - 1)

        newRow("cod_modelocor") = cod_modelocor
        newRow("cormp") = texto_padrao_mp(cor)
        newRow("padrao") = False
        ' A colour just added is new stock to the hub: its first send goes with quantity 0 (novoestoque, read as a flag).
        newRow("novoestoque") = True
        ' Both the price and the special price start from the source row's sale price.
        newRow("preco") = preco
        newRow("precoesp") = preco
        newRow("linkimg01") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg01")
        newRow("linkimg02") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg02")
        newRow("linkimg03") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg03")
        newRow("linkimg04") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg04")
        newRow("linkimg05") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg05")
        newRow("linkimg06") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg06")
        newRow("linkimg07") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg07")
        newRow("linkimg08") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg08")
        newRow("linkimg09") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg09")
        newRow("linkimg10") = dsProduto.Tables("modelo_cor").Rows(wn_linha)("linkimg10")

        Return True

    End Function

    ''' <summary>
    ''' Copies the first colour's price to every colour: prices 10, 12 and 15 all become 10; with no
    ''' colours nothing happens.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If dsProduto.Tables("mp_modelo_cor").Rows.Count = 0 Then Return

        Dim preco As Single = dsProduto.Tables("mp_modelo_cor").Rows(0)("preco")

        For i = 0 To dsProduto.Tables("mp_modelo_cor").Rows.Count - 1
            Dim row As DataRow = dsProduto.Tables("mp_modelo_cor").Rows(i)
            row("preco") = preco
        Next
    End Sub

    ''' <summary>
    ''' Same as the price button, but for the special price column.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If dsProduto.Tables("mp_modelo_cor").Rows.Count = 0 Then Return

        Dim precoesp As Single = dsProduto.Tables("mp_modelo_cor").Rows(0)("precoesp")

        For i = 0 To dsProduto.Tables("mp_modelo_cor").Rows.Count - 1
            Dim row As DataRow = dsProduto.Tables("mp_modelo_cor").Rows(i)
            row("precoesp") = precoesp
        Next
    End Sub

    ''' <summary>
    ''' Bound to cmdRetirarCor; AcceptChanges right after Delete removes the row from the table at
    ''' once, so no pending deletion is left in the table.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles cmdRetirarCor.Click

        If Not linha_valida(GridView3) Then Exit Sub
        dsProduto.Tables("mp_modelo_cor").Rows(wn_linhadev(GridView3)).Delete()
        dsProduto.Tables("mp_modelo_cor").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Opens the photo dialog modally, and only when GridView3 has a valid row.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit1.Click

        If Not linha_valida(GridView3) Then Exit Sub
        frmMP_FotosCor.ShowDialog()

    End Sub

End Class
