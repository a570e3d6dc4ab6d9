''' <summary>
''' Edits one interest-band record (inicio, final, vjuros) of cred_faixajuros, either a new one or
''' the row selected in frmCredFaixasJuros.GridView1, depending on wc_operacao. Load fills the
''' editors from the parent's tbFaixaJuros, and confirm sends the values to the server. The server
''' call goes through WebServiceLocal or a SOAP client, chosen by wc_tipoacesso. On success the
''' values are written back into the parent's table, wl_confirma is set and the form is disposed.
''' Load and confirm both read the grid's selected row, so the selection must not change in between.
''' </summary>
Public Class frmCredFaixasJurosManutencao
    ''' <summary>
    ''' Zero means insert; any other value is the key of the row being edited, and cmdConfirma
    ''' chooses insert or update from it.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmCredFaixasJurosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            wn_codigo = 0
        Else
            ' Assumes a grid row is selected whenever the operation is not "I".
            wn_codigo = frmCredFaixasJuros.tbFaixaJuros.Rows(wn_linhadev(frmCredFaixasJuros.GridView1))("codigo")
        End If
        If wc_operacao = "I" Then
            SpinEdit1.Value = 0
            SpinEdit2.Value = 0
            CalcEdit1.Value = 0
        Else

            With frmCredFaixasJuros.tbFaixaJuros.Rows(wn_linhadev(frmCredFaixasJuros.GridView1))
                SpinEdit1.Value = .Item("inicio")
                SpinEdit2.Value = .Item("final")
                CalcEdit1.Value = .Item("vjuros")
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' Creates the two descriptor tables that the following inserirtabela and inserircampo
        ' calls fill.
        Call tabelas_IUD_criar(tbTabelas, tbCampos)
        If wn_codigo = 0 Then
            Call tabelas_IUD_inserirtabela(tbTabelas, "insert", "cred_faixajuros", "", 0)
        Else
            Call tabelas_IUD_inserirtabela(tbTabelas, "update", "cred_faixajuros", "codigo", wn_codigo)
        End If
        Call tabelas_IUD_inserircampo(tbCampos, "cred_faixajuros", "inicio", "Int", SpinEdit1.Value, Today, "", 0, False)
        Call tabelas_IUD_inserircampo(tbCampos, "cred_faixajuros", "final", "Int", SpinEdit2.Value, Today, "", 0, False)
        ' Int fields pass their value in the fifth argument, while this Decimal field passes 0
        ' there and its value in the eighth.
        Call tabelas_IUD_inserircampo(tbCampos, "cred_faixajuros", "vjuros", "Decimal", 0, Today, "", CalcEdit1.Value, False)
        Dim wl_ok As Boolean = True
        Dim tbRetorno As New DataTable
        Dim wn_linha As Integer
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                If wn_codigo = 0 Then
                    ' Insert passes the table name and key column "codigo", whereas update passes
                    ' "VOLTARCHAVE" and the existing key.
                    tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "cred_faixajuros", "codigo", 0)
                Else
                    tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                ' Any exception, not only a connection failure, ends up in the "could not connect"
                ' message, and its details are dropped.
                wl_ok = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim svr As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svr = criar_obj_web(0)
                If wn_codigo = 0 Then
                    tbRetorno = svr.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "cred_faixajuros", "codigo", 0)
                Else
                    tbRetorno = svr.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                wl_ok = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        If wl_ok = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Only the first reply row is read; if vf is False the form stays open and the parent
            ' table is untouched.
            If tbRetorno.Rows(0)("vf") = False Then
                Call erro_comum(tbRetorno.Rows(0)("mensagem"))
            Else
                wn_linha = 0
                If wc_operacao = "I" Then
                    frmCredFaixasJuros.tbFaixaJuros.Rows.Add()
                    ' The appended row is last, so its index is Count - 1.
                    wn_linha = frmCredFaixasJuros.tbFaixaJuros.Rows.Count - 1
                Else
                    wn_linha = wn_linhadev(frmCredFaixasJuros.GridView1)
                End If
                With frmCredFaixasJuros.tbFaixaJuros.Rows(wn_linha)
                    ' The key comes from the server reply, so a newly inserted row receives the
                    ' key the server returns.
                    .Item("codigo") = tbRetorno.Rows(0)("codigo")
                    .Item("inicio") = SpinEdit1.Value
                    .Item("final") = SpinEdit2.Value
                    .Item("vjuros") = CalcEdit1.Value
                    ' Marks the row unchanged so the parent table does not hold it as a pending
                    ' edit.
                    .AcceptChanges()
                End With
                wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling leaves wl_confirma as it was and the parent table unchanged.
        Me.Dispose()
    End Sub
End Class
