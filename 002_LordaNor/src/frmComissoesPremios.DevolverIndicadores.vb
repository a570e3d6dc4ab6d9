' Computes the per-salesperson figures behind the commission and prize grid, and handles the
' form's navigation and layout buttons. Each indicator function takes a row index into the
' consulta table, except the base salary, which indexes DsFinanceito.agrupado_vendedor. When
' loja_configcomissao has a row, its first row's settings choose which source column counts; with
' no row a default column is used. Every result starts at 0 and stays 0 when the source value or
' divisor is zero. Prize lookups scan range tables held in dsConsulta, and the target lookup falls
' back from the salesperson table to the store table.
Imports System.Math

Partial Public Class frmComissoesPremios
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Comissao e Premios(Calculos de valores) "
    ''' <summary>
    ''' calc_tipo picks the formula. Type 1 uses only pisosalarial. Type 2 uses vendas times
    ''' comissaopadrao / 100. Type 3 uses the larger of the two. Example for type 3: vendas 5000 at
    ''' 2 gives 100, which is below a floor of 1200, so the result is 1200. Any other type, or no
    ''' config row, returns 0.
    ''' </summary>
    Function devolver_salario_base(wlinha As Integer) As Single
        Dim myrow As DataRow
        Dim xcalc_tipo As Object
        Dim xpiso_salarial As Single

        devolver_salario_base = 0.0

        ' Reads from DsFinanceito.agrupado_vendedor rather than dsConsulta.consulta, so wlinha
        ' must be a valid index into that table.
        myrow = DsFinanceito.agrupado_vendedor.Rows(wlinha)

        With dsConsulta.Tables("loja_configcomissao")
            If .Rows.Count Then
                xcalc_tipo = .Rows(0).Item("calc_tipo")
                xpiso_salarial = 0
                If xcalc_tipo = 1 Then
                    If .Rows(0).Item("pisosalarial") <> 0 Then
                        xpiso_salarial = .Rows(0).Item("pisosalarial")
                    End If
                    devolver_salario_base = xpiso_salarial
                ElseIf xcalc_tipo = 2 Then
                    If .Rows(0).Item("comissaopadrao") <> 0 Then
                        devolver_salario_base = (myrow.Item("vendas") * .Rows(0).Item("comissaopadrao")) / 100
                    End If
                ElseIf xcalc_tipo = 3 Then
                    ' Unlike type 1, the floor is read here without a zero check, so a zero floor
                    ' leaves the percentage value unchanged.
                    xpiso_salarial = .Rows(0).Item("pisosalarial")

                    devolver_salario_base = (myrow.Item("vendas") * .Rows(0).Item("comissaopadrao")) / 100

                    If devolver_salario_base < xpiso_salarial Then
                        devolver_salario_base = xpiso_salarial
                    End If
                End If
            End If
        End With
        myrow = Nothing

        ' arredonda salario_base
        devolver_salario_base = Round(devolver_salario_base, 2)

    End Function
    ''' <summary>
    ''' Returns wc_nomecampo from the last row whose faixa is at or below wn_faixa. Example: with
    ''' faixas 0, 1000 and 2000, a value of 1500 returns the 1000 row. A value below the first faixa
    ''' returns 0.
    ''' </summary>
    Function devolver_premio_tabela(wn_faixa As Single, wc_nometabela As String, wc_nomecampo As String) As Single
        Dim zi As Integer

        devolver_premio_tabela = 0

        For zi = 0 To dsConsulta.Tables(wc_nometabela).Rows.Count - 1
            With dsConsulta.Tables(wc_nometabela).Rows(zi)
                If .Item("faixa") <= wn_faixa Then
                    devolver_premio_tabela = .Item(wc_nomecampo)
                Else
                    ' Leaving at the first larger faixa only gives the right row when the table is
                    ' ordered by ascending faixa.
                    Exit For
                End If
            End With
        Next zi

    End Function
    ''' <summary>
    ''' Needs an exact faixa match, not a range. The loop does not stop early, so if faixa repeats
    ''' the last matching row wins. No match returns 0.
    ''' </summary>
    Function devolver_premio_ponta(wn_colocacao As Integer, wc_nometabela As String, wc_nomecampo As String) As Single
        Dim zi As Integer

        devolver_premio_ponta = 0

        For zi = 0 To dsConsulta.Tables(wc_nometabela).Rows.Count - 1
            With dsConsulta.Tables(wc_nometabela).Rows(zi)
                If .Item("faixa") = wn_colocacao Then devolver_premio_ponta = .Item(wc_nomecampo)
            End With
        Next zi

    End Function
    ''' <summary>
    ''' calc_base 1, or no config row, takes valor_total. Any other calc_base takes
    ''' valor_basecalculo. The result is rounded to 2 decimals.
    ''' </summary>
    Function devolver_vendas(wlinha As Integer) As Single
        Dim myrow As DataRow
        devolver_vendas = 0.0

        myrow = dsConsulta.Tables("consulta").Rows(wlinha)

        With dsConsulta.Tables("loja_configcomissao")
            If .Rows.Count = 0 Then
                If myrow.Item("valor_total") <> 0 Then devolver_vendas = myrow.Item("valor_total")
            Else
                If .Rows(0).Item("calc_base") = 1 Then ' valor produtos
                    If myrow.Item("valor_total") <> 0 Then devolver_vendas = myrow.Item("valor_total")
                Else
                    If myrow.Item("valor_basecalculo") <> 0 Then devolver_vendas = myrow.Item("valor_basecalculo")
                End If
            End If
        End With
        myrow = Nothing

        Return Round(devolver_vendas, 2)

    End Function
    ''' <summary>
    ''' Divides a quantity total by a sales count, using the no-exchange columns when calc_pa is 1.
    ''' Example: qtde_total 30 over qtde_vendas 12 gives 2.5. The zero check on the divisor prevents
    ''' division by zero and leaves 0 instead.
    ''' </summary>
    Function devolver_pa(wlinha As Integer) As Single
        Dim myrow As DataRow
        devolver_pa = 0.0

        myrow = dsConsulta.Tables("consulta").Rows(wlinha)

        With dsConsulta.Tables("loja_configcomissao")
            If .Rows.Count = 0 Then
                If myrow.Item("qtde_vendas") <> 0 Then devolver_pa = myrow.Item("qtde_total") / myrow.Item("qtde_vendas")
            Else
                If .Rows(0).Item("calc_pa") = 1 Then ' Peças / Atendimento que conta => vendas sem trocas
                    If myrow.Item("qtde_vendassemtroca") <> 0 Then devolver_pa = myrow.Item("qtde_totalsemtroca") / myrow.Item("qtde_vendassemtroca")
                Else
                    If myrow.Item("qtde_vendas") <> 0 Then devolver_pa = myrow.Item("qtde_total") / myrow.Item("qtde_vendas")
                End If
            End If
        End With
        myrow = Nothing

        ' arredonda 
        devolver_pa = Round(devolver_pa, 2)

    End Function
    ''' <summary>
    ''' The sales value comes from the caller rather than from the row, so the caller decides which
    ''' amount is averaged. Example: 1500 over 12 sales gives 125. When calc_tm is 1, the divisor is
    ''' the no-exchange count.
    ''' </summary>
    Function devolver_tm(wlinha As Integer, wn_valorvendas As Single) As Single
        Dim myrow As DataRow
        devolver_tm = 0.0

        myrow = dsConsulta.Tables("consulta").Rows(wlinha)

        With dsConsulta.Tables("loja_configcomissao")
            If .Rows.Count = 0 Then
                If myrow.Item("qtde_vendas") <> 0 Then devolver_tm = wn_valorvendas / myrow.Item("qtde_vendas")
            Else
                If .Rows(0).Item("calc_tm") = 1 Then ' Tíquete médio que conta => vendas sem trocas
                    If myrow.Item("qtde_vendassemtroca") <> 0 Then devolver_tm = wn_valorvendas / myrow.Item("qtde_vendassemtroca")
                Else
                    If myrow.Item("qtde_vendas") <> 0 Then devolver_tm = wn_valorvendas / myrow.Item("qtde_vendas")
                End If
            End If
        End With
        myrow = Nothing

        ' arredonda 
        devolver_tm = Round(devolver_tm, 2)

    End Function
    ''' <summary>
    ''' When calc_pecas is 1 the no-exchange quantity is returned. Otherwise, or with no config row,
    ''' qtde_total is returned.
    ''' </summary>
    Function devolver_pecas(wlinha As Integer) As Single
        Dim myrow As DataRow

        devolver_pecas = 0.0
        myrow = dsConsulta.Tables("consulta").Rows(wlinha)
        With dsConsulta.Tables("loja_configcomissao")
            If .Rows.Count = 0 Then
                If myrow.Item("qtde_total") <> 0 Then devolver_pecas = myrow.Item("qtde_total")
            Else
                If .Rows(0).Item("calc_pecas") = 1 Then ' Peças desde que conta
                    ' consideroa vendas sem troca
                    If myrow.Item("qtde_totalsemtroca") <> 0 Then devolver_pecas = myrow.Item("qtde_totalsemtroca")
                Else
                    If myrow.Item("qtde_total") <> 0 Then devolver_pecas = myrow.Item("qtde_total")
                End If
            End If
        End With
        myrow = Nothing

        devolver_pecas = Round(devolver_pecas, 2)

        Return devolver_pecas

    End Function
    ''' <summary>
    ''' Mirrors devolver_pecas but returns a sales count: qtde_vendassemtroca when calc_atende is 1,
    ''' otherwise qtde_vendas.
    ''' </summary>
    Function devolver_atendimentos(wlinha As Integer) As Single
        Dim myrow As DataRow

        devolver_atendimentos = 0.0
        myrow = dsConsulta.Tables("consulta").Rows(wlinha)

        With dsConsulta.Tables("loja_configcomissao")
            If .Rows.Count = 0 Then
                If myrow.Item("qtde_vendas") <> 0 Then devolver_atendimentos = myrow.Item("qtde_vendas")
            Else
                If .Rows(0).Item("calc_atende") = 1 Then ' atendimentos
                    ' consideroa vendas sem troca
                    If myrow.Item("qtde_vendassemtroca") <> 0 Then devolver_atendimentos = myrow.Item("qtde_vendassemtroca")
                Else
                    If myrow.Item("qtde_vendas") <> 0 Then devolver_atendimentos = myrow.Item("qtde_vendas")
                End If
            End If
        End With
        myrow = Nothing

        devolver_atendimentos = Round(devolver_atendimentos, 2)

        Return devolver_atendimentos

    End Function
    ''' <summary>
    ''' Searches metas_vendedor for the first row with a matching cod_vendedor. If that row has no
    ''' meta_vendedor value, or no row matches, it then uses the first metas_loja row with a
    ''' matching cod_loja, reading the same meta_vendedor column there.
    ''' </summary>
    Function devolver_meta_vendedor(wn_codloja As Integer, wn_codvendedor As Integer) As Double
        Dim zi As Integer

        Dim xlocalizou As Boolean
        Dim myrow As DataRow

        devolver_meta_vendedor = 0
        xlocalizou = False

        For zi = 0 To dsConsulta.Tables("metas_vendedor").Rows.Count - 1
            myrow = dsConsulta.Tables("metas_vendedor").Rows(zi)
            With myrow
                If .Item("cod_vendedor") = wn_codvendedor Then
                    ' A null value does not set xlocalizou, so the store-level lookup below still
                    ' runs.
                    If IsDBNull(myrow.Item("meta_vendedor")) Then
                        devolver_meta_vendedor = 0
                    Else
                        devolver_meta_vendedor = myrow.Item("meta_vendedor")
                        xlocalizou = True
                    End If
                    Exit For
                End If
            End With
            myrow = Nothing
        Next zi

        If Not xlocalizou Then
            For zi = 0 To dsConsulta.Tables("metas_loja").Rows.Count - 1
                myrow = dsConsulta.Tables("metas_loja").Rows(zi)
                With myrow
                    If .Item("cod_loja") = wn_codloja Then
                        If IsDBNull(myrow.Item("meta_vendedor")) Then
                            devolver_meta_vendedor = 0
                        Else
                            devolver_meta_vendedor = myrow.Item("meta_vendedor")
                        End If
                        Exit For
                    End If
                End With
                myrow = Nothing
            Next zi
        End If

    End Function
    Private Sub navDetalhe_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhe.LinkClicked
        ' Opens the detail dialog only when linha_valida accepts the current GridView1 row.
        If Not linha_valida(GridView1) Then Exit Sub
        ' Entra na rotina Vendedor > Grupo > Subgrupo > Produto
        frmComissoesPremiosDetalhe.ShowDialog()

    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printout title is built from the store lookup's display text and the formatted start
        ' and end dates.
        botao_imprimir(GridControl1, GridView1, "Comissões e Prêmios - Loja: " & LookUpEdit2.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
    End Sub
    ''' <summary>
    ''' Writes the selected store key into stMenuComissoes before opening the dialog, so the value
    ''' is set when the configuration form opens.
    ''' </summary>
    Private Sub navConfiguracoes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfiguracoes.LinkClicked
        ' coloca no estrutura a chave para função de configuração Por loja
        stMenuComissoes.codloja = LookUpEdit2.EditValue
        frmTipoConfiguraComissao.ShowDialog()
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The layout is stored under the form's Name, and cmdExcluirLayout removes the layout saved
    ''' under that same key.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub

#End Region

End Class
