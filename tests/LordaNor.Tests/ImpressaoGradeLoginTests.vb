' A list's Imprimir (ImpressaoDev.botao_imprimir) previews the grid's rows; cancelling the login ends the main window's run.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Checks two main-window behaviours: printing the Marcas list produces a text preview whose lines
''' hold the grid's rows, and cancelling the login raised by frmInicial ends Application.Run with
''' the window disposed and no exception.
''' </summary>
Public Class ImpressaoGradeLoginTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Imprimir_de_uma_lista_mostra_as_linhas_da_grade()
        ' What the main window's load takes from the shipped parametros row (tipoexportargrid 1).
        stFormulario.TipoExportarGrid = 1
        Dim wc_linhas() As String = Nothing
        pela_ribbon("BarButtonItem213", Sub(f)
                                            clicar(f, CType(f, frmMarcas).navImprimir)
                                            ' The preview is taken as the most recently opened
                                            ' form whose first control is a TextBox; it is
                                            ' disposed here, after its lines are read.
                                            Dim vista = Application.OpenForms.Cast(Of Form).Last(Function(p) p.Controls.Count > 0 AndAlso TypeOf p.Controls(0) Is TextBox)
                                            wc_linhas = CType(vista.Controls(0), TextBox).Lines
                                            vista.Dispose()
                                        End Sub)
        Assert.Equal("Marcas", wc_linhas(0))
        Assert.Contains(wc_linhas.Skip(3), Function(l) l.Contains("GERAL"))
    End Sub

    <Fact>
    Public Sub Login_cancelado_encerra_o_programa_sem_excecao()
        Dim ini As New frmInicial
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmUsuarioSenha1).Where(Function(l) l.Visible).ToList()
                                        f.cmdCancela.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            ' Application.Run blocks until the main window closes; the timer keeps ticking inside
            ' that loop and cancels each visible login form.
            Application.Run(ini)
        End Using
        Assert.True(ini.IsDisposed)
    End Sub

End Class
