' Edits one record of table cred_faixasrenda: six decimal editors hold the start, end and four
' percentage fields. On load the shared operation flag decides the mode: "I" starts a blank record
' with key 0, and any other value copies the row selected in the parent form's grid. Confirm
' builds two DataTables describing the insert or update and sends them to the local service or the
' SOAP service. Only after the server accepts does it write the values back into the parent's
' tbRenda and close.
Imports DevExpress.XtraEditors

Public Class frmCredFaixasRendaManutencao
    ''' <summary>
    ''' Key of the record being edited; 0 marks a new record and selects insert rather than update
    ''' on confirm.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmCredFaixasRendaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If VariaveisPublicas.wc_operacao = "I" Then
            wn_codigo = 0
        Else
            ' The index returned by wn_linhadev for the parent grid is used directly as a row
            ' index of tbRenda.
            wn_codigo = frmCredFaixasRenda.tbRenda.Rows(wn_linhadev(frmCredFaixasRenda.GridView1))("codigo")
        End If

        If VariaveisPublicas.wc_operacao = "I" Then
            CalcEdit1.Value = 0
            CalcEdit2.Value = 0
            CalcEdit3.Value = 0
            CalcEdit4.Value = 0
            CalcEdit5.Value = 0
            CalcEdit6.Value = 0
        Else
            With frmCredFaixasRenda.tbRenda.Rows(wn_linhadev(frmCredFaixasRenda.GridView1))

                CalcEdit1.Value = .Item("inicio")
                CalcEdit2.Value = .Item("final")
                CalcEdit3.Value = .Item("percentual1c")
                CalcEdit4.Value = .Item("percentual1s")
                CalcEdit5.Value = .Item("percentual2c")
                CalcEdit6.Value = .Item("percentual2s")

            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Zero is allowed; a value such as -0.5 in any editor stops here, before anything is sent.
        If CalcEdit1.EditValue < 0 Or CalcEdit2.EditValue < 0 Or CalcEdit3.EditValue < 0 Or CalcEdit4.EditValue < 0 Or CalcEdit5.EditValue < 0 Or CalcEdit6.EditValue < 0 Then
            mensagem("Atenção!", "Valoes não podem ser negativos.")
            Exit Sub
        End If

        ' tbtabelas names the target table and operation, and tbcampos gets one row per field.
        Dim tbtabelas As New DataTable("tabelas") : Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbtabelas, tbcampos)
        If wn_codigo = 0 Then
            ' An insert has no key column and key 0; an update names "codigo" with the current
            ' key.
            tabelas_IUD_inserirtabela(tbtabelas, "insert", "cred_faixasrenda", "", 0)
        Else
            tabelas_IUD_inserirtabela(tbtabelas, "update", "cred_faixasrenda", "codigo", wn_codigo)
        End If
        tabelas_IUD_inserircampo(tbcampos, "cred_faixasrenda", "inicio", "Decimal", 0, Today, "", CalcEdit1.Value, False)
        tabelas_IUD_inserircampo(tbcampos, "cred_faixasrenda", "final", "Decimal", 0, Today, "", CalcEdit2.Value, False)
        tabelas_IUD_inserircampo(tbcampos, "cred_faixasrenda", "percentual1c", "Decimal", 0, Today, "", CalcEdit3.Value, False)
        tabelas_IUD_inserircampo(tbcampos, "cred_faixasrenda", "percentual1s", "Decimal", 0, Today, "", CalcEdit4.Value, False)
        tabelas_IUD_inserircampo(tbcampos, "cred_faixasrenda", "percentual2c", "Decimal", 0, Today, "", CalcEdit5.Value, False)
        tabelas_IUD_inserircampo(tbcampos, "cred_faixasrenda", "percentual2s", "Decimal", 0, Today, "", CalcEdit6.Value, False)

        ' Stays True unless the service call throws; any exception is reported as a connection
        ' failure.
        Dim wes As Boolean = True
        Dim tbr As New DataTable
        ' Access type "D" calls WebServiceLocal in process; anything else goes through the SOAP
        ' client. Both branches pass the same arguments.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                If wn_codigo = 0 Then
                    ' Both branches fill tbr, and the code below reads codigo from its first row
                    ' whether this was an insert or an update.
                    tbr = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, "cred_faixasrenda", "codigo", 0)
                Else
                    tbr = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                wes = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created on the previous line is replaced by the one from
                ' criar_obj_web(0).
                ws = criar_obj_web(0)
                If wn_codigo = 0 Then
                    tbr = ws.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, "cred_faixasrenda", "codigo", 0)
                Else
                    tbr = ws.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbtabelas, tbcampos, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                wes = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wes = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' A False vf in the first returned row means the server refused; its mensagem is shown and
        ' tbRenda is left untouched.
        If tbr.Rows(0)("vf") = False Then
            erro_comum(tbr.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim wn_linha As Integer = 0
        ' An insert appends a row at the end; an edit reuses the grid's selected index, as on
        ' load.
        If VariaveisPublicas.wc_operacao = "I" Then
            frmCredFaixasRenda.tbRenda.Rows.Add()
            wn_linha = frmCredFaixasRenda.tbRenda.Rows.Count - 1
        Else
            wn_linha = Rotinas.wn_linhadev(frmCredFaixasRenda.GridView1)
        End If

        With frmCredFaixasRenda.tbRenda.Rows(wn_linha)
            .Item("codigo") = tbr.Rows(0)("codigo")
            .Item("inicio") = CalcEdit1.Value
            .Item("final") = CalcEdit2.Value
            .Item("percentual1c") = CalcEdit3.Value
            .Item("percentual1s") = CalcEdit4.Value
            .Item("percentual2c") = CalcEdit5.Value
            .Item("percentual2s") = CalcEdit6.Value
            ' Marks the row unchanged, so tbRenda holds no pending modification for a save that
            ' already happened.
            .AcceptChanges()
        End With


        ' Set only on this successful path.
        wl_confirma = True
        Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without saving and leaves wl_confirma unchanged.
        Dispose()
    End Sub
End Class
