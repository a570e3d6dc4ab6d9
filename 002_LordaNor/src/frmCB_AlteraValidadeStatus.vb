''' <summary>
''' Changes the validity date and status of the cashback or discount record selected in one of two
''' administration grids. VariaveisPublicas.stCashBack.codtipocashcupom picks the grid: 1 means
''' frmCB_Administrar, any other value means frmCDESC_Administrar. Load fills the status list and
''' copies the row's current values. Confirm sends an update of cb_cabec to the server and, only if
''' that succeeds, writes the same values back into the grid row. Each step finds the row again
''' through wn_linhadev instead of keeping it.
''' </summary>
Public Class frmCB_AlteraValidadeStatus

    Private Sub frmCB_AlteraValidadeStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If VariaveisPublicas.stCashBack.codtipocashcupom = 1 Then

            CbstatusBindingSource.DataSource = frmCB_Administrar.dsTabelas.Tables("cb_status")

            Dim xRow As DataRow
            ' wn_linhadev turns the grid's current selection into an index into tbCash.
            xRow = frmCB_Administrar.tbCash.Rows(wn_linhadev(frmCB_Administrar.GridView1))
            dtValidade.DateTime = CDate(xRow.Item("dtvalidade"))
            cmbStatus.EditValue = xRow.Item("cod_status")

            xRow = Nothing

        Else

            CbstatusBindingSource.DataSource = frmCDESC_Administrar.dsTabelas.Tables("cb_status")

            Dim xRow As DataRow
            xRow = frmCDESC_Administrar.tbCash.Rows(wn_linhadev(frmCDESC_Administrar.GridView1))
            dtValidade.DateTime = CDate(xRow.Item("dtvalidade"))
            cmbStatus.EditValue = xRow.Item("cod_status")

            xRow = Nothing

        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click

        If confirma("Alterar", "Confirma alteração ?") = False Then Exit Sub

        ' Stays 0 only if neither branch below assigns a code.
        Dim vcod_cupom As Integer = 0

        If VariaveisPublicas.stCashBack.codtipocashcupom = 1 Then
            vcod_cupom = frmCB_Administrar.tbCash.Rows(wn_linhadev(frmCB_Administrar.GridView1)).Item("codigo")
        Else
            vcod_cupom = frmCDESC_Administrar.tbCash.Rows(wn_linhadev(frmCDESC_Administrar.GridView1)).Item("codigo")
        End If

        Dim tbTable As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' One table names the target table and its key (cb_cabec, codigo = selected code), and the
        ' other lists one row per column to set.
        Call tabelas_IUD_criar(tbTable, tbCampos)
        Call tabelas_IUD_inserirtabela(tbTable, "update", "cb_cabec", "codigo", vcod_cupom)
        ' The "Date" row carries the picked date, and the "Int" row below carries the chosen
        ' status code.
        Call tabelas_IUD_inserircampo(tbCampos, "cb_cabec", "dtvalidade", "Date", 0, dtValidade.DateTime, "", 0, False)
        Call tabelas_IUD_inserircampo(tbCampos, "cb_cabec", "cod_status", "Int", CInt(cmbStatus.EditValue), Today, "", 0, False)
        Dim vv As Boolean = True
        Dim tbRetorno As New DataTable
        ' Access type "D" calls WebServiceLocal directly; any other type builds a SOAP client
        ' through criar_obj_web(0).
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbTable, tbCampos, "", "", 0)
            Catch ex As System.Exception
                ' Any exception counts as a connection failure, and Finally closes the wait
                ' indicator on both outcomes.
                vv = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim xtb_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xtb_web = criar_obj_web(0)
                tbRetorno = xtb_web.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tbTable, tbCampos, "", "", 0)
            Catch ex As System.Exception
                vv = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If vv = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first reply row holds the success flag vf and a message, and a false flag leaves the
        ' form open.
        If tbRetorno.Rows(0).Item("vf") = False Then
            Call erro_comum(tbRetorno.Rows(0).Item("mensagem")) : Exit Sub
        End If

        If VariaveisPublicas.stCashBack.codtipocashcupom = 1 Then

            Dim xRow As DataRow
            xRow = frmCB_Administrar.tbCash.Rows(wn_linhadev(frmCB_Administrar.GridView1))
            xRow("dtvalidade") = dtValidade.DateTime
            xRow("cod_status") = cmbStatus.EditValue
            ' AcceptChanges keeps the locally edited row from showing as a pending change in
            ' tbCash.
            xRow.AcceptChanges()
            xRow = Nothing

        Else

            Dim xRow As DataRow
            xRow = frmCDESC_Administrar.tbCash.Rows(wn_linhadev(frmCDESC_Administrar.GridView1))
            xRow("dtvalidade") = dtValidade.DateTime
            xRow("cod_status") = cmbStatus.EditValue
            xRow.AcceptChanges()
            xRow = Nothing

        End If

        MyBase.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without saving, so the grid row keeps its old values.
        MyBase.Dispose()
    End Sub

End Class
