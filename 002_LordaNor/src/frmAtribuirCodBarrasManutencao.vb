''' <summary>
''' Assigns a new code to the product variant selected in frmAtribuirCodBarras's grid. Load shows
''' that row's model, brand, colour, description and current code, then fills tbloja with the
''' client's active stores. The confirm button and the Enter key validate the typed code and call
''' atribuir_codigo. atribuir_codigo sends the code, the row's "codigo" and the active store ids to
''' the server, either through WebServiceLocal or through a SOAP client. On success it writes the
''' code back into the same grid row. stProduto.tipoatribuir decides whether the code is the
''' "codbarras" or the "codproprio" column.
''' </summary>
Public Class frmAtribuirCodBarrasManutencao
    ''' <summary>
    ''' Active stores for the current client, loaded once in Load and later copied into the "lojas"
    ''' table sent to the server.
    ''' </summary>
    Dim tbloja As New DataTable
    ''' <summary>
    ''' Reads the grid row through wn_linhadev(GridView1), and atribuir_codigo reads the same row
    ''' again, so the parent grid's selection must not move while this form is open.
    ''' </summary>
    Private Sub frmAtribuirCodBarrasManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl6.Text = stModelo.descr_marca
        'Carrego descr cor e tamanho
        With frmAtribuirCodBarras.tbatribuir_codbarras.Rows(wn_linhadev(frmAtribuirCodBarras.GridView1))
            LabelControl3.Text = .Item("cor_aux")
            LabelControl4.Text = .Item("descricao")

            '+-----------------------------------+
            '| Adaptar para produtos com plugins |
            '+-----------------------------------+
            Select Case stProduto.tipoatribuir
                ' With "B" the title and current value come from the "codbarras" column, and with
                ' "P" from "codproprio". Any other value leaves the captions as designed.
                Case "B"
                    Me.Text = "Atribuir Código de Barras"
                    GroupControl5.Text = "Código de Barras Atual"
                    LabelControl5.Text = .Item("codbarras")
                Case "P"
                    Me.Text = "Atribuir Código Antigo"
                    GroupControl5.Text = "Código Antigo Utilizado"
                    LabelControl5.Text = .Item("codproprio")
            End Select

        End With

        '
        If carrega_datasets() = False Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns False when loading fails or the store table is empty, and Load then disposes the
    ''' form.
    ''' </summary>
    Function carrega_datasets() As Boolean
        '
        tbloja.Rows.Clear()
        '
        Try
            ' wc_tipoacesso "D" uses WebServiceLocal, while any other value builds a client
            ' through criar_obj_web(0).
            exibir_aguardando()
            '
            If wc_tipoacesso = "D" Then
                '
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                '
            Else
                Dim vWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vWeb = criar_obj_web(0)
                tbloja = vWeb.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If
            '
            fechar_aguardando()
            '
            If Rotinas.tb_Vazia(tbloja) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '
            lojaBindingSource1.DataSource = tbloja

            '
            Return True
            '
        Catch ex As Exception
            ' The wait indicator is closed here too, so an exception does not leave it showing.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Closes the form without touching the parent row.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        '
        TextEdit1.Text = Trim(TextEdit1.Text)
        '
        If Not IsNumeric(TextEdit1.Text) Then
            mensagem("Atenção!", "Código só pode conter números.")
            Exit Sub
        End If
        If verificar_texto_existe_string(TextEdit1.Text, ",") = True Or verificar_texto_existe_string(TextEdit1.Text, ".") = True Or verificar_texto_existe_string(TextEdit1.Text, "-") = True Or verificar_texto_existe_string(TextEdit1.Text, "+") = True Then
            mensagem("Atenção!", "Código só pode conter números.")
        Else
            If atribuir_codigo() = True Then Me.Dispose()
            '
        End If

    End Sub

    ''' <summary>
    ''' Pressing Enter in the code box runs the same validation as the confirm button.
    ''' </summary>
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SimpleButton1_Click(SimpleButton1, EventArgs.Empty)

        End If
    End Sub
    ''' <summary>
    ''' Returns True only after the server confirms and the parent row is updated. On any failure it
    ''' returns False and the form stays open.
    ''' </summary>
    Function atribuir_codigo() As Boolean
        TextEdit1.Text = Trim(TextEdit1.Text)
        '
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o código para atribuição!")
            TextEdit1.Text = ""
            TextEdit1.Focus()
            Return False
        End If
        '
        Dim wcodigo As Long = Val(TextEdit1.Text)
        '
        '+-----------------------------------+
        '| Adaptar para produtos com plugins |
        '+-----------------------------------+
        Select Case stProduto.tipoatribuir
            Case "B"
                ' Values below 10000000000, that is fewer than 11 digits, are rejected. For
                ' example 7891234567 is refused, while 78912345678 passes and is then passed
                ' through strzeron with width 13.
                If wcodigo < 10000000000 Then
                    mensagem("Atenção!", "Código deve ser no formato EAN13!")
                    TextEdit1.Text = ""
                    TextEdit1.Focus()
                    Return False
                End If
                'Normalizo ean13
                TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
            ' Codes for "P" get no length check or normalisation.
            Case "P"

        End Select

        '
        Dim wlinha As Integer = frmAtribuirCodBarras.tbatribuir_codbarras.Rows(wn_linhadev(frmAtribuirCodBarras.GridView1))("codigo")
        '
        Dim r_vf As Boolean = True
        Dim t_retorno As New DataTable
        ' Only the "codigo" column of each active store is sent. AcceptChanges marks the copied
        ' rows as unchanged before the table is passed to the service.
        Dim tblojas As New DataTable("lojas")
        tblojas.Columns.Add("codigo", GetType(Integer))
        For i As Integer = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(i)("codigo") = tbloja.Rows(i)("codigo")
        Next
        tblojas.AcceptChanges()
        '
        '
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                t_retorno = WebServiceLocal.frmAtribuirCodBarrasManutencao_Confirma(wn_wregcliente, TextEdit1.Text, wlinha, stProduto.tipoatribuir, tblojas)
                '
            Catch ex As Exception
                ' Any exception from the call only sets the flag, and the user then sees a generic
                ' connection message instead of the exception text.
                r_vf = False
                '
            Finally
                fechar_aguardando()
            End Try
            '
        Else
            Try
                exibir_aguardando()
                Dim vWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vWeb = criar_obj_web(0)
                '
                t_retorno = vWeb.frmAtribuirCodBarrasManutencao_Confirma(wn_wregcliente, TextEdit1.Text, wlinha, stProduto.tipoatribuir, tblojas)
                '
            Catch ex As Exception
                r_vf = False
                '
            Finally
                fechar_aguardando()
            End Try
            '
        End If
        '
        If r_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        '
        If t_retorno.Rows(0)("vf") = False Then
            ' A returned "codigo" of 0 is shown through erro_comum. Any other value is treated as
            ' a rejection of the typed code, so the box is cleared for a new attempt.
            If t_retorno.Rows(0)("codigo") = 0 Then
                erro_comum(t_retorno.Rows(0)("mensagem"))
            Else
                mensagem("Atenção!", t_retorno.Rows(0)("mensagem"))
                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If
            Return False
        End If
        '
        'Salvo na tabela principal
        With frmAtribuirCodBarras.tbatribuir_codbarras.Rows(wn_linhadev(frmAtribuirCodBarras.GridView1))
            '+-----------------------------------+
            '| Adaptar para produtos com plugins |
            '+-----------------------------------+
            Select Case stProduto.tipoatribuir
                ' The accepted code is stored in the column that matches tipoatribuir.
                ' AcceptChanges then commits the edit in the parent table.
                Case "B"
                    .Item("codbarras") = TextEdit1.Text
                Case "P"
                    .Item("codproprio") = TextEdit1.Text
            End Select
            '
            frmAtribuirCodBarras.tbatribuir_codbarras.AcceptChanges()
        End With
        Return True

    End Function

End Class
