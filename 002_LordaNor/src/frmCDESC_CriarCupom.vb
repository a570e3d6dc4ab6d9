' Edits one discount coupon, either a new one (stCashBack.codigo = 0) or the row selected in
' frmCDESC_ListaCupom's grid, and shares that form's dsTabelas for lookups, parameters and the
' coupon list. On load, the coupon type code sets the controls: type 2 is a percentage discount
' and type 3 a coupon value. Saving runs consiste_campos, asks for confirmation and sends the
' fields to a web service. On success it writes them back into cb_cupomdesconto, adding a row for
' a new coupon, then disposes the form. acerta_combos keeps the brand and category combos enabled
' only while their option is "E".
Imports DevExpress.XtraGrid
Public Class frmCDESC_CriarCupom
    ''' <summary>
    ''' Loaded from cb_parametros cupommin and cupommax on load; consiste_campos checks calDesconto
    ''' against them only for type 2.
    ''' </summary>
    Dim wn_min As Integer = 0
    Dim wn_max As Integer = 0
    ''' <summary>
    ''' Today's date for a new coupon, or the stored dtcriacao for an existing one; written back
    ''' unchanged on save.
    ''' </summary>
    Dim wd_datacriacao As Date
    '================================================================================================================
    Private Sub frmCDESC_CriarCupom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Type 2 allows a brand or category restriction and forces the minimum purchase to 0 and
        ' disabled; type 3 locks both options to "Q" and enables the minimum purchase. Any other
        ' code leaves the controls as designed.
        Select Case stCashBack.codtipocashcupom
            Case 2
                fraValor.Text = "% de Desconto"
                Me.optMarca.Enabled = True
                Me.optCategoria.Enabled = True
                calminimo.Value = 0
                calminimo.Enabled = False
            Case 3
                fraValor.Text = "Valor do Cupom"
                Me.optMarca.EditValue = "Q"
                Me.optCategoria.EditValue = "Q"
                Me.optMarca.Enabled = False
                Me.optCategoria.Enabled = False
                calminimo.Enabled = True
        End Select
        CbtipomensagemBindingSource.DataSource = frmCDESC_ListaCupom.dsTabelas.Tables("cb_tipomensagem")
        MarcaBindingSource.DataSource = frmCDESC_ListaCupom.dsTabelas.Tables("marca")
        CategoriaBindingSource.DataSource = frmCDESC_ListaCupom.dsTabelas.Tables("categoria")
        ' Assumes cb_parametros has at least one row; the values are converted to Integer on
        ' assignment.
        With frmCDESC_ListaCupom.dsTabelas.Tables("cb_parametros").Rows(0)
            wn_min = .Item("cupommin")
            wn_max = .Item("cupommax")
        End With
        ' A new coupon defaults each combo to the first row of its lookup table, so the combo
        ' holds a value even while disabled.
        If stCashBack.codigo = 0 Then
            Me.TextEdit1.Text = ""
            Me.calDesconto.Value = 0
            Me.cmbMensagem.EditValue = frmCDESC_ListaCupom.dsTabelas.Tables("cb_tipomensagem").Rows(0).Item("codigo")
            Me.spvalidadedias.Value = frmCDESC_ListaCupom.dsTabelas.Tables("cb_parametros").Rows(0).Item("cupomvalidade")
            Me.optMarca.EditValue = "Q"
            Me.cmbMarca.EditValue = frmCDESC_ListaCupom.dsTabelas.Tables("marca").Rows(0).Item("codigo")
            Me.optCategoria.EditValue = "Q"
            Me.cmbCategoria.EditValue = frmCDESC_ListaCupom.dsTabelas.Tables("categoria").Rows(0).Item("codigo")
            wd_datacriacao = Today
            calminimo.Value = 0
        Else
            ' Reads the dataset row at the index Rotinas.wn_linhadev gives for the list grid; save
            ' uses the same index to overwrite this row.
            With frmCDESC_ListaCupom.dsTabelas.Tables("cb_cupomdesconto").Rows(Rotinas.wn_linhadev(frmCDESC_ListaCupom.GridView1))
                Me.TextEdit1.Text = .Item("descricao")
                Me.calDesconto.Value = .Item("desconto")
                Me.cmbMensagem.EditValue = .Item("cod_tipomsg")
                Me.spvalidadedias.Value = .Item("validadedias")
                ' A null cod_marca means the coupon applies to every brand ("Q"); otherwise "E"
                ' with that brand selected. Category below follows the same rule.
                If IsDBNull(.Item("cod_marca")) Then
                    Me.optMarca.EditValue = "Q"
                    Me.cmbMarca.EditValue = frmCDESC_ListaCupom.dsTabelas.Tables("marca").Rows(0).Item("codigo")
                Else
                    Me.optMarca.EditValue = "E"
                    Me.cmbMarca.EditValue = .Item("cod_marca")
                End If
                If IsDBNull(.Item("cod_categoria")) Then
                    Me.optCategoria.EditValue = "Q"
                    Me.cmbCategoria.EditValue = frmCDESC_ListaCupom.dsTabelas.Tables("categoria").Rows(0).Item("codigo")
                Else
                    Me.optCategoria.EditValue = "E"
                    Me.cmbCategoria.EditValue = .Item("cod_categoria")
                End If
                wd_datacriacao = .Item("dtcriacao")
                calminimo.Value = .Item("compraminima")

            End With
        End If
        ' Runs after the options are set, so combo enabling matches the loaded state.
        acerta_combos()
    End Sub
    ''' <summary>
    ''' Disables a combo when its option is "Q" and enables it otherwise; any exception is
    ''' swallowed, and the result is always True and unused by the callers shown.
    ''' </summary>
    Function acerta_combos() As Boolean
        Try
            If Me.optMarca.EditValue = "Q" Then
                Me.cmbMarca.Enabled = False
            Else
                Me.cmbMarca.Enabled = True
            End If
            If Me.optCategoria.EditValue = "Q" Then
                Me.cmbCategoria.Enabled = False
            Else
                Me.cmbCategoria.Enabled = True
            End If
        Catch ex As Exception

        End Try
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If consiste_campos() = False Then
            Exit Sub
        End If
        If Rotinas.confirma("Salvar", "Confirma inclusão/alteração do Cupom de Desconto ?") = False Then
            Exit Sub
        End If
        Dim wb_retrn As Boolean = True
        Dim dt_cupom As New DataTable
        Dim wn_marca As Integer = 0
        Dim wn_categoria As Integer = 0
        Dim wb_valordevariavel As Boolean = False
        Dim wn_vlminimo As Single = 0
        Dim n_linha As Integer
        ' A brand or category of 0 means no restriction; it is stored as DBNull below.
        If Me.optMarca.EditValue = "E" Then
            wn_marca = Me.cmbMarca.EditValue
        End If
        If Me.optCategoria.EditValue = "E" Then
            wn_categoria = Me.cmbCategoria.EditValue
        End If
        ' Only type 3 sends the minimum purchase and a True wb_valordevariavel; type 2 sends 0 and
        ' False.
        If stCashBack.codtipocashcupom = 3 Then
            wb_valordevariavel = True
            wn_vlminimo = calminimo.Value
        End If
        ' Access type "D" calls WebServiceLocal directly; otherwise a SOAP client is used with the
        ' same arguments. Any exception sets wb_retrn False, and Finally closes the wait indicator
        ' in both paths.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dt_cupom = WebServiceLocal.CDESC_CriarCupom(wn_wregcliente, stCashBack.codigo, Me.TextEdit1.Text, wn_marca, wn_categoria, Me.cmbMensagem.EditValue, Me.calDesconto.Value, Me.spvalidadedias.Value, wn_vlminimo, wb_valordevariavel)
            Catch ex As Exception
                wb_retrn = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                ' The new instance is replaced at once by the client from
                ' Rotinas.criar_obj_web(0).
                Dim webLordaNorRetaguarda As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webLordaNorRetaguarda = Rotinas.criar_obj_web(0)
                dt_cupom = webLordaNorRetaguarda.CDESC_CriarCupom(wn_wregcliente, stCashBack.codigo, Me.TextEdit1.Text, wn_marca, wn_categoria, Me.cmbMensagem.EditValue, Me.calDesconto.Value, Me.spvalidadedias.Value, wn_vlminimo, wb_valordevariavel)
            Catch ex As Exception
                wb_retrn = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If wb_retrn = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a row whose vf False means rejection; its mensagem is shown and
        ' the local dataset is left untouched.
        With dt_cupom.Rows(0)
            If .Item("vf") = False Then
                Rotinas.erro_comum(.Item("mensagem"))
                Exit Sub
            End If
            ' A new coupon gets a blank row at the end of the table plus the server-assigned
            ' codigo; an edit reuses the selected grid row index.
            If stCashBack.codigo = 0 Then
                frmCDESC_ListaCupom.dsTabelas.Tables("cb_cupomdesconto").Rows.Add()
                n_linha = frmCDESC_ListaCupom.dsTabelas.Tables("cb_cupomdesconto").Rows.Count - 1
                stCashBack.codigo = .Item("codigo")
            Else
                n_linha = Rotinas.wn_linhadev(frmCDESC_ListaCupom.GridView1)
            End If
        End With
        With frmCDESC_ListaCupom.dsTabelas.Tables("cb_cupomdesconto").Rows(n_linha)
            .Item("codigo") = stCashBack.codigo
            .Item("descricao") = Me.TextEdit1.Text
            .Item("dtcriacao") = wd_datacriacao
            ' For example, wn_marca 0 becomes DBNull, which load reads back as "Q".
            .Item("cod_marca") = IIf(wn_marca = 0, DBNull.Value, wn_marca)
            .Item("cod_categoria") = IIf(wn_categoria = 0, DBNull.Value, wn_categoria)
            .Item("cod_tipomsg") = Me.cmbMensagem.EditValue
            .Item("desconto") = Me.calDesconto.Value
            .Item("ativo") = True
            .Item("validadedias") = Me.spvalidadedias.Value
            .Item("compraminima") = calminimo.Value
        End With
        ' Closes the form; the list form keeps the updated dataset row.
        Me.Dispose()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Checks run in order; the first failure shows a message and returns False.
    ''' </summary>
    Function consiste_campos() As Boolean
        ' The trimmed text is written back, so the saved description has no surrounding spaces.
        Me.TextEdit1.Text = Trim(Me.TextEdit1.Text)
        If Me.TextEdit1.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe a descrição do cupom.")
            Return False
        End If
        If Me.calDesconto.Value = 0 Then
            Select Case stCashBack.codtipocashcupom
                Case 2
                    Rotinas.mensagem("Atenção!", "Informe o valor do desconto.")
                Case 3
                    Rotinas.mensagem("Atenção!", "Informe o valor do cupom.")
            End Select
            Return False
        End If
        ' Minimum and maximum are enforced only for type 2; the type 3 branches do nothing.
        If Me.calDesconto.Value < wn_min Then
            Select Case stCashBack.codtipocashcupom
                Case 2
                    Rotinas.mensagem("Atenção!", "Desconto mínimo deve ser " + Format(wn_min, "n2") + ".")
                    Return False
                Case 3

            End Select
        End If
        If Me.calDesconto.Value > wn_max Then
            Select Case stCashBack.codtipocashcupom
                Case 2
                    Rotinas.mensagem("Atenção!", "Desconto máximo deve ser " + Format(wn_max, "n2") + ".")
                    Return False
                Case 3

            End Select
        End If
        ' Only type 3 rejects this; for example, coupon 50 with minimum purchase 50 fails.
        If Me.calminimo.Value <= Me.calDesconto.Value Then
            Select Case stCashBack.codtipocashcupom
                Case 2

                Case 3
                    Rotinas.mensagem("Atenção!", "Valor mínimo da compra deve ser maior que valor do Cupom.")
                    Return False
            End Select
        End If
        ' The coupon value times coeficientecupomreais must not exceed the minimum purchase: value
        ' 10 with coefficient 2 gives 20, so a minimum of 15 fails and 20 passes.
        If stCashBack.codtipocashcupom = 3 Then
            Dim ws_vlcupom As Single = Me.calDesconto.Value * frmCDESC_ListaCupom.dsTabelas.Tables("cb_parametros").Rows(0).Item("coeficientecupomreais")
            If ws_vlcupom > Me.calminimo.Value Then
                Rotinas.mensagem("Atenção!", "Valor do Cupom incompatível com valor mínimo da compra.")
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Changing either option re-runs acerta_combos, so the matching combo is enabled or disabled
    ''' at once.
    ''' </summary>
    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        acerta_combos()
    End Sub

    Private Sub optCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCategoria.SelectedIndexChanged
        acerta_combos()
    End Sub

    ''' <summary>
    ''' Cancel disposes the form without touching the dataset.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub
End Class
