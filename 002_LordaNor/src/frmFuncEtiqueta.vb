''' <summary>
''' Builds a working copy of the employee list from frmCadastroFuncionarios, lets the user tick rows
''' one by one, by store or all at once, and prints a time-sheet label for each ticked employee. The
''' load handler fills func_etiqueta and the month and year combos. The print handler then turns
''' each ticked func_etiqueta row into a func_etiquetaponto row, adding store data from the shared
''' loja table and schedule lines from func_horario, and binds the whole DsFuncionarios to
''' rptEtiquetaPonto for preview.
''' </summary>
Public Class frmFuncEtiqueta
    Private Sub frmFuncEtiqueta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LojaBindingSource.DataSource = frmCadastroFuncionarios.dsTabelas.Tables("loja")
        ' alimenta o dataset das etiquetas 
        DsFuncionarios.func_etiqueta.Rows.Clear()
        For I As Integer = 0 To frmCadastroFuncionarios.tbFuncionarios.Rows.Count - 1
            With frmCadastroFuncionarios.tbFuncionarios.Rows(I)
                ' Rows(I) addresses the row just added only because the table was cleared first,
                ' so func_etiqueta keeps the same row order as tbFuncionarios.
                DsFuncionarios.func_etiqueta.Rows.Add()
                DsFuncionarios.func_etiqueta.Rows(I)("ok") = False
                DsFuncionarios.func_etiqueta.Rows(I)("nome") = .Item("nome")
                DsFuncionarios.func_etiqueta.Rows(I)("carteiratrabalho") = .Item("carteiratrabalho")
                ' The job code is turned into its description here, so the label prints text and
                ' not the code.
                DsFuncionarios.func_etiqueta.Rows(I)("funcao") = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("func_funcao"), "codigo", "descricao", .Item("cod_funcao"))
                DsFuncionarios.func_etiqueta.Rows(I)("cod_lojaregistro") = .Item("cod_lojaregistro")
                DsFuncionarios.func_etiqueta.Rows(I)("cod_horario") = .Item("cod_horario")
            End With
        Next
        ' AcceptChanges marks the copied rows as unchanged, so they do not count as pending edits.
        DsFuncionarios.func_etiqueta.AcceptChanges()
        ' monta a combo de anos
        cmbAno.Properties.Items.Clear()
        ' x starts at -1, so AddYears receives 1, 0, -1 … -7. With current year Y the combo lists
        ' Y+1 down to Y-7, nine entries in all.
        Dim x As Integer = -1
        For I As Integer = 0 To 8
            cmbAno.Properties.Items.Add(Rotinas.strzeron(Today.AddYears(x * -1).Year, 4))
            x += 1
        Next
        ' monta a combo de meses
        cmbMes.Properties.Items.Clear()
        cmbMes.Properties.Items.Add("JANEIRO")
        cmbMes.Properties.Items.Add("FEVEREIRO")
        cmbMes.Properties.Items.Add("MARÇO")
        cmbMes.Properties.Items.Add("ABRIL")
        cmbMes.Properties.Items.Add("MAIO")
        cmbMes.Properties.Items.Add("JUNHO")
        cmbMes.Properties.Items.Add("JULHO")
        cmbMes.Properties.Items.Add("AGOSTO")
        cmbMes.Properties.Items.Add("SETEMBRO")
        cmbMes.Properties.Items.Add("OUTUBRO")
        cmbMes.Properties.Items.Add("NOVEMBRO")
        cmbMes.Properties.Items.Add("DEZEMBRO")
        ' Month numbers run 1 to 12 while the list index runs 0 to 11, so January selects index 0.
        Dim mes As Integer = Today.Month - 1
        cmbMes.SelectedIndex = mes
        cmbAno.EditValue = Today.Year
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing stops when no row is ticked, so an empty report is never previewed.
        If verifica_marcados() = False Then
            Exit Sub
        End If
        DsFuncionarios.func_etiquetaponto.Rows.Clear()
        For I As Integer = 0 To DsFuncionarios.func_etiqueta.Rows.Count - 1
            If DsFuncionarios.func_etiqueta.Rows(I)("ok") Then
                DsFuncionarios.func_etiquetaponto.Rows.Add()
                ' The row just added is always the last one, so Count - 1 targets it no matter how
                ' many employees were skipped.
                With DsFuncionarios.func_etiquetaponto.Rows(DsFuncionarios.func_etiquetaponto.Rows.Count - 1)
                    .Item("razao") = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("loja"), "codigo", "razaonfe", DsFuncionarios.func_etiqueta.Rows(I)("cod_lojaregistro"))
                    .Item("cnpj") = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("loja"), "codigo", "cnpj", DsFuncionarios.func_etiqueta.Rows(I)("cod_lojaregistro"))
                    .Item("endereco") = retorna_endereco_loja(I)
                    .Item("nomefuncionario") = DsFuncionarios.func_etiqueta.Rows(I)("nome")
                    .Item("carteiratrabalho") = DsFuncionarios.func_etiqueta.Rows(I)("carteiratrabalho")
                    .Item("funcao") = DsFuncionarios.func_etiqueta.Rows(I)("funcao")
                    ' Month and year are read from the combos at print time, so every label in a
                    ' run gets the same period.
                    .Item("mes") = cmbMes.Text
                    .Item("ano") = cmbAno.Text
                    ' The three schedule lines come from the func_horario row whose codigo matches
                    ' the employee's cod_horario.
                    .Item("linha1") = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("func_horario"), "codigo", "linha1", DsFuncionarios.func_etiqueta.Rows(I)("cod_horario"))
                    .Item("linha2") = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("func_horario"), "codigo", "linha2", DsFuncionarios.func_etiqueta.Rows(I)("cod_horario"))
                    .Item("linha3") = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("func_horario"), "codigo", "linha3", DsFuncionarios.func_etiqueta.Rows(I)("cod_horario"))
                End With
            End If
        Next
        Dim rpt As New rptEtiquetaPonto
        rpt.DataSource = DsFuncionarios
        rpt.ShowPrintMarginsWarning = False
        rpt.ShowPreview()
    End Sub

    ''' <summary>
    ''' x is a row index into func_etiqueta, not a store code. The four loja columns are joined with
    ''' single spaces and only the outer spaces are trimmed. For example, an empty complemento
    ''' leaves a trailing space that Trim removes, but an empty number in the middle leaves a double
    ''' space.
    ''' </summary>
    Public Function retorna_endereco_loja(x As Integer) As String
        retorna_endereco_loja = ""
        With DsFuncionarios.func_etiqueta.Rows(x)
            retorna_endereco_loja = find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("loja"), "codigo", "tipologradouro", .Item("cod_lojaregistro"))
            retorna_endereco_loja += " " & find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("loja"), "codigo", "logradouro", .Item("cod_lojaregistro"))
            retorna_endereco_loja += " " & find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("loja"), "codigo", "numero", .Item("cod_lojaregistro"))
            retorna_endereco_loja += " " & find_dataset(frmCadastroFuncionarios.dsTabelas.Tables("loja"), "codigo", "complemento", .Item("cod_lojaregistro"))
        End With
        retorna_endereco_loja = Trim(retorna_endereco_loja)
        Return retorna_endereco_loja
    End Function

    Public Function verifica_marcados() As Boolean
        'retorna true se existir algm caso marcado
        For I As Integer = 0 To DsFuncionarios.func_etiqueta.Rows.Count - 1
            With DsFuncionarios.func_etiqueta.Rows(I)
                ' Returns at the first ticked row. An empty table returns False.
                If .Item("ok") Then
                    Return True
                End If
            End With
        Next
        Return False
    End Function

    Private Sub navMarcaLoja_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcaLoja.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim wn_loja As Integer = 0
        ' The store code is read from the tbFuncionarios row that wn_linhadev gives for GridView1.
        ' Every employee of that store is then ticked, not only the selected one.
        With frmCadastroFuncionarios.tbFuncionarios.Rows(wn_linhadev(GridView1))
            wn_loja = .Item("cod_lojaregistro")
        End With
        marca_desmarca(True, wn_loja)
    End Sub

    Private Sub navDesmarcaLoja_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcaLoja.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim wn_loja As Integer = 0
        ' Same lookup as the mark handler, but it clears the tick for every row of that store.
        With frmCadastroFuncionarios.tbFuncionarios.Rows(wn_linhadev(GridView1))
            wn_loja = .Item("cod_lojaregistro")
        End With
        marca_desmarca(False, wn_loja)
    End Sub

    Private Sub navMarcaTudo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcaTudo.LinkClicked
        marca_desmarca(True, 0)
    End Sub

    Private Sub navDesmarcaTudo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcaTudo.LinkClicked
        marca_desmarca(False, 0)
    End Sub

    ''' <summary>
    ''' wn_loja = 0 applies the flag to every row. Any other value affects only rows whose
    ''' cod_lojaregistro equals it. The function always returns True.
    ''' </summary>
    Public Function marca_desmarca(wl_flag As Boolean, wn_loja As Integer) As Boolean
        For I As Integer = 0 To DsFuncionarios.func_etiqueta.Rows.Count - 1
            With DsFuncionarios.func_etiqueta.Rows(I)
                If wn_loja = 0 Then
                    .Item("ok") = wl_flag
                Else
                    If .Item("cod_lojaregistro") = wn_loja Then
                        .Item("ok") = wl_flag
                    End If
                End If
            End With
        Next
        DsFuncionarios.func_etiqueta.AcceptChanges()
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it and releases its dataset and controls.
        Me.Dispose()
    End Sub
End Class
