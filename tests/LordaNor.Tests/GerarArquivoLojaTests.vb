' The store's full load file (Gerar Arquivo para Loja), opened from the main window's ribbon, against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

Public Class GerarArquivoLojaTests
    Inherits TesteRibbon

    ' When the file cannot be written, the store's change queue keeps its rows.
    <Fact>
    Public Sub Arquivo_nao_gravado_mantem_a_fila_da_loja()
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, siglaloja, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 'CG', 1, 1, 0)", "loja", "CARGA " & Format(Now, "ssfff"))
        Dim wn_marca As Integer = novo("insert into marca (descricao) values ('MARCA CARGA')", "marca")
        sql("insert into marca_atualiza (cod_marca, loja, operacao, deletar) values (@p0, @p1, 'I', 0)", wn_marca, wn_loja)
        ' A folder already has the file's name, so the file cannot be written there.
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "carga" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(IO.Path.Combine(wc_pasta, "cargatotal_CG.xml"))
        Dim tela As frmGerarArquivoLoja = Nothing
        pela_ribbon("BarButtonItem10", Sub(f)
                                           If TypeOf f Is frmGerarArquivoLoja Then
                                               tela = CType(f, frmGerarArquivoLoja)
                                               tela.LookUpEdit1.EditValue = wn_loja
                                               tela.SimpleButton1.PerformClick()
                                           ElseIf tela IsNot Nothing AndAlso todos(f).OfType(Of TreeView).Any() Then
                                               ' The folder dialog: the folder chosen, then OK.
                                               tela.FolderBrowserDialog1.SelectedPath = wc_pasta
                                               todos(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                                           End If
                                       End Sub)
        IO.Directory.Delete(wc_pasta, True)
        Assert.Equal("Não foi possível gravar arquivo XML.", String.Join(";", wl_mensagens))
        Assert.Equal(1, CInt(sql("select count(*) from marca_atualiza where loja=@p0", wn_loja)))
    End Sub

End Class
