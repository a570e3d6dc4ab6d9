' A dialog that inserts or edits one score range record (start, end and four decimal limits) and
' keeps the parent screen's table in step. On load, wc_operacao "I" starts blank fields, and any
' other value copies the row selected in frmCredFaixaScore's grid. Confirm checks the inputs and
' builds table and field descriptors. It sends them to the local service or to a SOAP client,
' depending on wc_tipoacesso. If the reply succeeds, it writes the values back into
' frmCredFaixaScore.tbFaixaScore, sets wl_confirma and disposes itself. The parent's grid
' selection must not change between load and confirm, because both steps read the same row
' position.
Imports DevExpress.XtraEditors
Imports LordaNor.webLordaNorRetaguarda
Public Class frmCredFaixaScoreManutencao
    ''' <summary>
    ''' Zero means a new record; otherwise it holds the key of the row being edited, and confirm
    ''' uses it to choose between insert and update.
    ''' </summary>
    Dim wn_codigo As Integer
    Private Sub frmCredFaixaScoreManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            wn_codigo = 0
        Else
            ' The position that wn_linhadev gives for GridView1 is used directly as a row index
            ' into tbFaixaScore, so the grid order must match the table order.
            wn_codigo = frmCredFaixaScore.tbFaixaScore.Rows(wn_linhadev(frmCredFaixaScore.GridView1))("codigo")
        End If

        If wc_operacao = "I" Then
            SpinEdit1.Value = 0
            SpinEdit2.Value = 0

            CalcEdit1.Value = 0
            CalcEdit2.Value = 0
            CalcEdit3.Value = 0
            CalcEdit4.Value = 0

        Else
            With frmCredFaixaScore.tbFaixaScore.Rows(wn_linhadev(frmCredFaixaScore.GridView1))
                SpinEdit1.Value = .Item("inicio")
                SpinEdit2.Value = .Item("final")

                CalcEdit1.Value = .Item("l1com")
                CalcEdit2.Value = .Item("l1sem")
                CalcEdit3.Value = .Item("l2com")
                CalcEdit4.Value = .Item("l2sem")

            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Validation runs before any descriptor is built, so rejected input never reaches the
        ' server.
        If SpinEdit1.EditValue < 0 Or SpinEdit2.EditValue < 0 Then
            mensagem("Atenção!", "Valoes não podem ser negativos.")
            Exit Sub
        End If
        If CalcEdit1.EditValue < 0 Or CalcEdit2.EditValue < 0 Or CalcEdit3.EditValue < 0 Or CalcEdit4.EditValue < 0 Then
            mensagem("Atenção!", "Valoes não podem ser negativos.")
            Exit Sub
        End If

        'Intertação com o servidor via WebService
        ' Tabela de Associados que serão alterados e/ou os campos dos associados
        Dim dd As New DataTable("tabelas")
        Dim ds As New DataTable("campos")
        ' dd receives the operation for each table and ds receives the field values; both must be
        ' set up by tabelas_IUD_criar before rows are added to them.
        tabelas_IUD_criar(dd, ds)

        If wn_codigo = 0 Then
            tabelas_IUD_inserirtabela(dd, "insert", "cred_faixascore", "", 0)
        Else
            tabelas_IUD_inserirtabela(dd, "update", "cred_faixascore", "codigo", wn_codigo)
        End If

        tabelas_IUD_inserircampo(ds, "cred_faixascore", "inicio", "Int", SpinEdit1.Value, Today(), "", 0, False)
        tabelas_IUD_inserircampo(ds, "cred_faixascore", "final", "Int", SpinEdit2.Value, Today(), "", 0, False)

        ' Decimal fields pass their value in the later argument with 0 in the integer slot, while
        ' the integer fields above do the reverse.
        tabelas_IUD_inserircampo(ds, "cred_faixascore", "l1com", "Decimal", 0, Today(), "", CalcEdit1.Value, False)
        tabelas_IUD_inserircampo(ds, "cred_faixascore", "l1sem", "Decimal", 0, Today(), "", CalcEdit2.Value, False)
        tabelas_IUD_inserircampo(ds, "cred_faixascore", "l2com", "Decimal", 0, Today(), "", CalcEdit3.Value, False)
        tabelas_IUD_inserircampo(ds, "cred_faixascore", "l2sem", "Decimal", 0, Today(), "", CalcEdit4.Value, False)
        ' ==================================================================================================================

        Dim wl_ok As Boolean = True
        Dim dt_tabelasatualizacao As New DataTable
        If wc_tipoacesso = "D" Then
            ' servitor Local
            Try
                exibir_aguardando()
                If wn_codigo = 0 Then
                    ' On insert, the table and key column are passed so the reply can carry the
                    ' newly generated codigo.
                    dt_tabelasatualizacao = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dd, ds, "cred_faixascore", "codigo", 0)
                Else
                    ' On update, the "VOLTARCHAVE" marker goes with the existing key instead.
                    dt_tabelasatualizacao = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dd, ds, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                ' Any exception only clears wl_ok, and the shared connection message is shown
                ' below.
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New ServiceNVRetaguardaSoapClient
                ' The instance created on the line above is replaced by the client from
                ' criar_obj_web.
                ws = criar_obj_web(0)
                'conectar no retaguarda isso é do WS02LordaNor
                If wn_codigo = 0 Then
                    dt_tabelasatualizacao = ws.atualizar_tabelas_padrao(wn_wregcliente, dd, ds, "cred_faixascore", "codigo", 0)
                Else
                    dt_tabelasatualizacao = ws.atualizar_tabelas_padrao(wn_wregcliente, dd, ds, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first reply row carries the success flag vf and an error text; on failure the dialog
        ' stays open so the user can retry.
        If dt_tabelasatualizacao.Rows(0).Item("vf") = False Then
            erro_comum(dt_tabelasatualizacao.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            Dim wn_linha As Integer = 0
            If wc_operacao = "I" Then
                frmCredFaixaScore.tbFaixaScore.Rows.Add()
                ' A new row is appended, so its index is Count - 1; with 5 rows present it becomes
                ' 5.
                wn_linha = frmCredFaixaScore.tbFaixaScore.Rows.Count - 1
            Else
                wn_linha = wn_linhadev(frmCredFaixaScore.GridView1)
            End If

            With frmCredFaixaScore.tbFaixaScore.Rows(wn_linha)
                ' The key comes from the reply in both modes, which fills in the generated key
                ' after an insert.
                .Item("codigo") = dt_tabelasatualizacao.Rows(0).Item("codigo") ' longo, do insert >
                .Item("inicio") = SpinEdit1.Value
                .Item("final") = SpinEdit2.Value

                .Item("l1com") = CalcEdit1.Value
                .Item("l1sem") = CalcEdit2.Value
                .Item("l2com") = CalcEdit3.Value
                .Item("l2sem") = CalcEdit4.Value

                ' AcceptChanges marks the row unchanged, so it no longer counts as a pending local
                ' edit.
                .AcceptChanges()
            End With

            wl_confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes without setting wl_confirma and leaves the parent table untouched.
        Me.Dispose()
    End Sub

End Class
