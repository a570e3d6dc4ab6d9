' Edits the default validity period stored in valetrocaparametros, kept as a period type plus a
' count. On load, the form copies both values from the first row of frmValeTroca.tbParametros into
' its controls. On confirm, it describes an update in two DataTables and sends them to the server,
' either through LordaNor.WebServiceLocal or through a SOAP client. Only after the server reports
' success are the new values written back to that shared row and the form disposed.
Imports DevExpress.XtraEditors
Imports DevExpress.Export

Public Class frmValeTrocaValidade
    Private Sub frmValeTrocaValidade_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only row 0 is read, so tbParametros must already hold at least one row or this throws.
        With frmValeTroca.tbParametros.Rows(0)
            RadioGroup2.EditValue = .Item("tipoperiodo")
            SpinEdit1.Value = .Item("periodo")
        End With

    End Sub

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click

        Dim msg As String = "Confirma alteração da validade padrão para o Vale Troca?"

        If Rotinas.confirma("Salvar", msg) = False Then Exit Sub

        Dim d_tabelas As New DataTable("tabelas")
        Dim d_campos As New DataTable("campos")

        ' Both tables are set up here before rows are added: one row names the target table and
        ' the update operation, and each field row carries a column, its type and its new value.
        Rotinas.tabelas_IUD_criar(d_tabelas, d_campos)

        Rotinas.tabelas_IUD_inserirtabela(d_tabelas, "update", "valetrocaparametros", "", 0)

        Rotinas.tabelas_IUD_inserircampo(d_campos, "valetrocaparametros", "tipoperiodo", "Int",
                                         CInt(RadioGroup2.EditValue), Today, "", 0.0F, False)

        Rotinas.tabelas_IUD_inserircampo(d_campos, "valetrocaparametros", "periodo", "Int", CInt(SpinEdit1.Value), Today, "", 0.0F, False)

        Dim valida As Boolean = True

        Dim d As New DataTable

        ' Access type "D" calls the local service directly. Any other value uses the client
        ' returned by criar_obj_web(0), which replaces the instance created just before it.
        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try
                Rotinas.exibir_aguardando()
                d = LordaNor.WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, d_tabelas, d_campos, "", "", 0)
            Catch ex As Exception
                valida = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else

            Try
                Rotinas.exibir_aguardando()
                Dim webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webLordaNorRetaguarda = Rotinas.criar_obj_web(0)
                d = webLordaNorRetaguarda.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, d_tabelas, d_campos, "", "", 0)
            Catch ex As Exception
                valida = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        End If

        ' An exception from either call is reported as a connection failure, and nothing local is
        ' changed.
        If valida = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's row 0 carries vf and mensagem. A false vf shows the server's message and
        ' keeps the form open.
        If d.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(d.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        With frmValeTroca.tbParametros.Rows(0)
            .Item("tipoperiodo") = RadioGroup2.EditValue
            .Item("periodo") = SpinEdit1.Value
            ' AcceptChanges marks the row unchanged, so these edits are not treated as pending.
            .AcceptChanges()
        End With

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without sending anything.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Me.Dispose()

    End Sub
End Class
