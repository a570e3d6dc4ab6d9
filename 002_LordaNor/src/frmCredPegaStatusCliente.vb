''' <summary>
''' Lets the user change the credit status of the client row currently selected in the
''' frmClientesCrediario grid. On load it fills the combo from the shared clientes_statuscrediario
''' table and remembers that row's code and status. Confirming with an unchanged status just closes
''' the form. Otherwise it builds an update of clientes.cod_statuscrediario and sends it through
''' WebServiceLocal when the access type is "D", or through a SOAP client otherwise. Only when the
''' reply's "vf" flag is true does it write the new status into the grid row.
''' </summary>
Public Class frmCredPegaStatusCliente
    Dim wn_codigo As Integer
    ''' <summary>
    ''' Status at load time; on confirm, an unchanged selection sends no request.
    ''' </summary>
    Dim wn_statusinicial As Integer
    Private Sub frmCredPegaStatusCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ClientesstatuscrediarioBindingSource.DataSource = frmClientesCrediario.dsTabelas.Tables("clientes_statuscrediario")

        Dim wdr As DataRow
        ' The confirm handler fetches the row again with the same wn_linhadev lookup, so both
        ' reads depend on the grid's current row.
        wdr = frmClientesCrediario.tbClientes.Rows(Rotinas.wn_linhadev(frmClientesCrediario.GridView1))

        wn_codigo = wdr.Item("codigo")
        cmbStatus.EditValue = wdr.Item("cod_statuscrediario")
        wn_statusinicial = wdr.Item("cod_statuscrediario")

        wdr = Nothing

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If wn_statusinicial <> cmbStatus.EditValue Then
            Dim wdt As Data.DataTable
            Dim wdt2 As Data.DataTable

            wdt = New DataTable("tabelas")
            wdt2 = New DataTable("campos")

            ' wdt names the target table and key (codigo = wn_codigo), and wdt2 carries the one
            ' changed field with its type and value.
            Rotinas.tabelas_IUD_criar(wdt, wdt2)
            Rotinas.tabelas_IUD_inserirtabela(wdt, "update", "clientes", "codigo", wn_codigo)

            Rotinas.tabelas_IUD_inserircampo(wdt2, "clientes", "cod_statuscrediario", "Int", cmbStatus.EditValue, Today, "", 0, False)


            ' Despite the name, False here means the call failed; it starts True and an exception
            ' on either path clears it.
            Dim wVarErro As Boolean = True
            Dim wdt3 As New DataTable
            Dim webservice_localX As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Try
                    Rotinas.exibir_aguardando()

                    wdt3 = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, wdt, wdt2, "", "", 0)

                Catch ex As Exception
                    wVarErro = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            Else
                '------- Coloco Rotina de WebService Aqui-------
                Try
                    Rotinas.exibir_aguardando()

                    webservice_localX = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    webservice_localX = Rotinas.criar_obj_web(0)
                    wdt3 = webservice_localX.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, wdt, wdt2, "", "", 0)

                Catch ex As Exception
                    wVarErro = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            End If

            If wVarErro = False Then
                Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' The first reply row holds the "vf" success flag and the "mensagem" text shown on
            ' failure.
            If wdt3.Rows(0).Item("vf") = False Then
                Rotinas.erro_comum(wdt3.Rows(0).Item("mensagem"))
                Exit Sub

            Else
                Dim wdr As DataRow
                wdr = frmClientesCrediario.tbClientes.Rows(Rotinas.wn_linhadev(frmClientesCrediario.GridView1))
                ' The local row is changed only after the server accepts, so the grid keeps the
                ' server's value on any failure.
                wdr.Item("cod_statuscrediario") = cmbStatus.EditValue
                wdr = Nothing
            End If
        End If

        ' Reached for an unchanged status or a successful update; both failure paths exit earlier
        ' and leave the form open.
        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
