' The fiscal lookup tables a new database ships (states, freight modes, per-state ICMS rows) and
' the marketplace parameters' CFOPs, through the program's own code against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Each test reads or writes the fiscal tables through the program's data-access calls, with the
''' globals set the way the program sets them after a login.
''' </summary>
Public Class TabelasFiscaisTests
    ''' <summary>
    ''' Filled with each message text that the timer of the parameters test answers; it becomes the
    ''' failure text when the screen does not close.
    ''' </summary>
    Private ReadOnly wc_mensagens As New List(Of String)

    Public Sub New()
        ' pt-BR culture, so the program's number and date formatting matches the culture it
        ' formats for.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
    End Sub

    ''' <summary>
    ''' A shortcut to the program's query call; one call serves both selects and inserts or updates.
    ''' </summary>
    Private Function sql(wc As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc)
    End Function

    ' The emitter screen takes the state's IBGE code from a_estado by sigla, the note screen starts
    ' with freight mode 9 (sent as modFrete), and every state has its nfe_estados row, with 0 rates.
    <Fact>
    Public Sub Estados_fretes_e_aliquotas_de_partida()
        ' The table is loaded for the client registration set in the constructor, ordered by
        ' codigo.
        Dim tbEstado As DataTable = WebServiceLocal.carrega_cadastro_padrao(2026570, "a_estado", "codigo")
        ' Brazil has 27 federative units (26 states and DF), so each needs exactly one row.
        Assert.Equal(27, tbEstado.Rows.Count)
        Assert.Equal(35, find_dataset_string_int(tbEstado, "sigla", "codigoufibge", "SP"))
        Assert.Equal(53, find_dataset_string_int(tbEstado, "sigla", "codigoufibge", "DF"))

        Dim tbFrete As DataTable = WebServiceLocal.carrega_cadastro_padrao(2026570, "nfe_frete", "codigo")
        ' Read in codigo order, so the codes must be exactly these six, with nothing between 4 and
        ' 9.
        Assert.Equal({0, 1, 2, 3, 4, 9}, tbFrete.AsEnumerable().Select(Function(r) CInt(r("codigo"))).ToArray())

        Dim tbICMS As DataTable = WebServiceLocal.carrega_cadastro_padrao(2026570, "nfe_estados", "codigo")
        For Each r As DataRow In tbEstado.Rows
            ' Exactly one row per sigla, so a state with no nfe_estados row, or with two, fails
            ' here.
            Assert.Equal(1, tbICMS.Select("sigla='" & r("sigla") & "'").Length)
        Next
        Assert.Equal(0, find_dataset_string_dec(sql("select * from nfe_estados where sigla='AM'"), "sigla", "icmsdevolucao", "AM"))
    End Sub

    ' Salvar of frmMP_Parametros stores the four sale CFOPs and the screen shows them again.
    <Fact>
    Public Sub Parametros_marketplace_gravam_as_CFOPs_de_venda()
        ' Each CFOP is inserted only when absent, so repeated runs add no duplicates for the combo
        ' boxes to list.
        For Each wn In {93102, 93405, 94102, 94404}
            If sql("select codigo from nfe_cfop where codigo=" & wn).Rows.Count = 0 Then sql("insert into nfe_cfop (codigo, descricao, natureza) values (" & wn & ", 'CFOP " & wn & "', 'VENDA')")
        Next
        ' At least one payment form must exist, or the min(codigo) subquery below gives NULL.
        If sql("select codigo from venda_pagto").Rows.Count = 0 Then sql("insert into venda_pagto (descricao) values ('MARKETPLACE')")
        ' No WHERE clause, so every mp_parametros row gets these attributes, store and CFOP
        ' values.
        sql("update mp_parametros set nomeatrib01='A1', nomeatrib02='A2', nomeatrib03='A3', nomeatrib04='A4', nomeatrib05='A5', nomeatrib06='A6', nomeatrib07='A7', nomeatrib08='A8', cod_lojavirtual=1, cfopdentroe='93102', cfopforae='94102'")
        sql("update mp_parametros set cod_formapagto=(select min(codigo) from venda_pagto)")

        Using tm As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                        If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                        ' In a single-line If, statements joined by colons all
                                        ' belong to the Then, so the text is kept and Ok pressed
                                        ' only for frmMensagem.
                                        If TypeOf f Is frmMensagem Then wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo) : CType(f, frmMensagem).cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            Using frm As New frmMP_Parametros
                frm.Show()
                frm.cmbCFOPDentro.EditValue = 93102
                frm.cmbCFOPDentrost.EditValue = 93405
                frm.cmbCFOPFora.EditValue = 94102
                frm.cmbCFOPForast.EditValue = 94404
                ' Runs the pending messages so the editors handle their new values before the save
                ' reads them.
                System.Windows.Forms.Application.DoEvents()
                ' The handler is private, so it is called through reflection with navSalvar as the
                ' sender and no event arguments.
                frm.GetType().GetMethod("navSalvar_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {frm.navSalvar, Nothing})
                ' The form is disposed only when the save succeeds; otherwise the messages
                ' collected say why.
                Assert.True(frm.IsDisposed, String.Join(" | ", wc_mensagens))
            End Using
            Dim par As DataRow = sql("select cfopdentro, cfopdentrost, cfopfora, cfopforast from mp_parametros").Rows(0)
            Assert.Equal({93102, 93405, 94102, 94404}, {CInt(par("cfopdentro")), CInt(par("cfopdentrost")), CInt(par("cfopfora")), CInt(par("cfopforast"))})
            ' A new instance loads its values from the database again, so this checks the saved
            ' value rather than the one typed.
            Using frm As New frmMP_Parametros
                frm.Show()
                Assert.Equal(94404, CInt(frm.cmbCFOPForast.EditValue))
            End Using
        End Using
    End Sub
End Class
