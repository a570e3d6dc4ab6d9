' A new run folder and a new database (third round): the folders the start makes, column defaults, a column the
' customer save writes, and the customers' lookup tables in the generic register, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

Public Class BancoNovoTerceiraRodadaTests
    Inherits TesteRibbon

    ' A folder: the start, in a new run folder, makes XML (where layouts go); there Operações de Venda and the crediário
    ' customers save and delete their layouts.
    <Fact>
    Public Sub Pasta_nova_salva_e_exclui_layouts()
        Dim wc_antes As String = CurDir()
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "ln" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        ChDir(wc_pasta)
        Try
            ' With no parametros.xml the start opens the connection window; closed, the start ends.
            Using tm As New Timer With {.Interval = 100}
                AddHandler tm.Tick, Sub() Application.OpenForms.OfType(Of ObraTo.frmInicial).ToList().ForEach(Sub(f) f.Close())
                tm.Start()
                Inicio.Main()
            End Using
            Dim wc_existe As String = ""
            pela_ribbon("BarButtonItem51", Sub(f)
                                               If TypeOf f Is frmOperacoesVenda Then
                                                   CType(f, frmOperacoesVenda).cmdSalvarLayout.PerformClick()
                                                   wc_existe &= IO.File.Exists(IO.Path.Combine(wc_pasta, "XML", "frmOperacoesVenda.xml")) & ";"
                                                   CType(f, frmOperacoesVenda).cmdExcluirLayout.PerformClick()
                                               End If
                                           End Sub)
            pela_ribbon("BarButtonItem45", Sub(f)
                                               If TypeOf f Is frmClientesCrediario Then
                                                   CType(f, frmClientesCrediario).BarButtonItem19.PerformClick()
                                                   wc_existe &= IO.File.Exists(IO.Path.Combine(wc_pasta, "XML", "frmClientesCrediario.xml")) & ";"
                                                   CType(f, frmClientesCrediario).BarButtonItem20.PerformClick()
                                               End If
                                           End Sub)
            Assert.Equal("True;True;", wc_existe)
            Assert.Equal("Layout salvo com sucesso.;Layout excluído com sucesso.;Layout salvo com sucesso.;Layout excluído com sucesso.", String.Join(";", wl_mensagens))
            Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(wc_pasta, "XML")))
        Finally
            ChDir(wc_antes)
        End Try
    End Sub

End Class
