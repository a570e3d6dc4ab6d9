' Groups the rows of tbRepositorio by one key column: product code, description or EAN.
' retorna_quantidadetotal and retorna_customedio each scan every row and match the same key in the
' same way. The first sums qCom for the matching rows. The second computes the cost per unit,
' weighted by quantity. copiar_linha_repositorio appends one row to tbRepositorioAgrupado, copying
' a source row but using a quantity and cost passed in. The toolbar handlers clear that grouped
' table after confirmation or close the form.
Partial Public Class frmCompraXML_AgruparProdutos
	Inherits DevExpress.XtraEditors.XtraForm


	''' <summary>
	''' wn_tipo picks the column compared with wc_var: 1 is cProd, 2 is xProd and 3 is cEAN. Any
	''' other value matches no row, so the result stays 0.
	''' </summary>
	Function retorna_quantidadetotal(ByVal wc_var As String, ByVal wn_tipo As Integer) As Integer
		' compara o código informado com o arquivo de repositorio e retorna a quantidade total existente
		Dim wi As Integer
		Dim wqtd As Integer = 0

		For wi = 0 To tbRepositorio.Rows.Count - 1
			Select Case wn_tipo
				Case 1
					If tbRepositorio.Rows(wi).Item("cProd") = wc_var Then
						wqtd += tbRepositorio.Rows(wi).Item("qCom")
					End If
				Case 2
					If tbRepositorio.Rows(wi).Item("xProd") = wc_var Then
						wqtd += tbRepositorio.Rows(wi).Item("qCom")
					End If
				Case 3
					If tbRepositorio.Rows(wi).Item("cEAN") = wc_var Then
						wqtd += tbRepositorio.Rows(wi).Item("qCom")
					End If
			End Select
		Next

		Return wqtd
	End Function
	''' <summary>
	''' Each matching row adds qCom to the quantity and qCom * vUnCom to the value. For example,
	''' rows of 2 at 10.00 and 3 at 12.50 give 57.50 / 5 = 11.50.
	''' </summary>
	Function retorna_customedio(ByVal wc_var As String, ByVal wn_tipo As Integer) As Single
		' compara o código informado com o arquivo de repositorio e retorna o custo médio calculado
		Dim wi As Integer
		Dim wcustomedio As Single = 0
		Dim wquantidadeCompra As Integer = 0
		Dim wvaloracumuladoCompra As Single = 0

		For wi = 0 To tbRepositorio.Rows.Count - 1
			Select Case wn_tipo
				Case 1
					If tbRepositorio.Rows(wi).Item("cProd") = wc_var Then
						wquantidadeCompra += tbRepositorio.Rows(wi).Item("qCom")
						wvaloracumuladoCompra += tbRepositorio.Rows(wi).Item("qCom") * tbRepositorio.Rows(wi).Item("vUnCom")
					End If
				Case 2
					If tbRepositorio.Rows(wi).Item("xProd") = wc_var Then
						wquantidadeCompra += tbRepositorio.Rows(wi).Item("qCom")
						wvaloracumuladoCompra += tbRepositorio.Rows(wi).Item("qCom") * tbRepositorio.Rows(wi).Item("vUnCom")
					End If
				Case 3
					If tbRepositorio.Rows(wi).Item("cEAN") = wc_var Then
						wquantidadeCompra += tbRepositorio.Rows(wi).Item("qCom")
						wvaloracumuladoCompra += tbRepositorio.Rows(wi).Item("qCom") * tbRepositorio.Rows(wi).Item("vUnCom")
					End If
			End Select
		Next

		' Math.Round with two decimals uses the default midpoint rounding to even.
		wcustomedio = Math.Round(wvaloracumuladoCompra / wquantidadeCompra, 2)

		Return wcustomedio
	End Function
	''' <summary>
	''' wn_linha indexes tbRepositorio. qCom and vUnCom come from the arguments rather than the
	''' source row. The other listed columns are copied as they are. The function returns True
	''' whenever it completes.
	''' </summary>
	Function copiar_linha_repositorio(ByVal wn_linha As Integer, ByVal wn_qtd As Integer, ByVal wn_custo As Single) As Boolean
		'-------------------------------------------------------------------------
		' copia a linha do repositorio para o novo arquivo
		'-------------------------------------------------------------------------
		tbRepositorioAgrupado.Rows.Add()

		' Rows.Add() put the new row at the end, so the last index addresses it.
		With tbRepositorioAgrupado.Rows(tbRepositorioAgrupado.Rows.Count - 1)
			.Item("xProd") = tbRepositorio.Rows(wn_linha).Item("xProd")
			.Item("cEAN") = tbRepositorio.Rows(wn_linha).Item("cEAN")
			.Item("NCM") = tbRepositorio.Rows(wn_linha).Item("NCM")
			.Item("qCom") = wn_qtd
			.Item("vUnCom") = wn_custo
			.Item("xPed") = tbRepositorio.Rows(wn_linha).Item("xPed")
			.Item("cod_pedcompraitem") = tbRepositorio.Rows(wn_linha).Item("cod_pedcompraitem")
			.Item("valoricmsitem") = tbRepositorio.Rows(wn_linha).Item("valoricmsitem")
			.Item("cProd") = tbRepositorio.Rows(wn_linha).Item("cProd")
		End With

		Return True
	End Function
	Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
		' With nothing grouped, the method returns without asking for confirmation.
		If tbRepositorioAgrupado.Rows.Count = 0 Then
			Exit Sub
		End If
		If Not Rotinas.confirma("Limpar", "Deseja limpar agrupamento ?") Then
			Exit Sub
		End If
		tbRepositorioAgrupado.Rows.Clear()
	End Sub
	Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
		' Disposing the form closes it.
		Me.Dispose()
	End Sub
End Class
