' Loads the model-colour list from the server into the grid, then recalculates the eanok flag of
' that table inside one SQL transaction. The load button must run first, since processing refuses
' an empty list. Processing clears eanok on every row, then sets it back to 1 for each loaded code
' that has no product with an empty EAN. The whole run is committed or rolled back as one unit.
Imports DevExpress.XtraEditors
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports System.Data.SqlClient
Imports System.Linq
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports Google.Apis.Upload
Imports Google.Apis.Util.Store
Imports DevExpress.Pdf.Native
Imports DevExpress.XtraNavBar.ViewInfo

Public Class frmVelmerexEANOK

    ''' <summary>
    ''' Shared by both buttons; processing always uses the table from the last load.
    ''' </summary>
    Dim tbModeloCor As New DataTable

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carrega_dataset()
    End Sub

    Function carrega_dataset() As Boolean
        ' If the load throws, the table keeps these cleared rows, so processing refuses to run.
        tbModeloCor.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            tbModeloCor = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "modelo_cor", "codigo")
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbModeloCor) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GridControl3.DataSource = tbModeloCor

            Return True
        Catch ex As Exception
            ' The wait indicator is closed on both paths: after the call on success, and here on
            ' an exception.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        If Rotinas.tb_Vazia(tbModeloCor) Then
            Rotinas.erro_comum("Carregue a lista antes de processar.")
            Exit Sub
        End If

        If Not Rotinas.confirma("Processar", "Confirma acerto do campo EAN OK ?") Then
            Exit Sub
        End If

        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ' An empty table is rejected above, so the reset below never runs without the loop
        ' that sets the flags again.
        ProgressBarControl1.Properties.Maximum = tbModeloCor.Rows.Count
        ProgressBarControl1.Properties.Minimum = 0

        Dim Cn As New SqlConnection
        Cn.ConnectionString = WebServiceLocal.string_conexao(VariaveisPublicas.wn_wregcliente)

        Dim Trans As SqlTransaction
        Dim Cmd_modelo_cor As New SqlCommand
        Dim Cmd_verifica_ean As New SqlCommand
        Dim Cmd_atualiza As New SqlCommand

        Cmd_modelo_cor.Connection = Cn
        ' No WHERE clause, so rows missing from the loaded list are also set to 0 and stay 0.
        Cmd_modelo_cor.CommandText = "update modelo_cor set eanok=0"

        Cmd_atualiza.Connection = Cn
        Cmd_atualiza.CommandText = "update modelo_cor set eanok=1 where codigo=@pcodigo"
        Cmd_atualiza.Parameters.Add("pcodigo", SqlDbType.Int)

        Cmd_verifica_ean.Connection = Cn
        ' Counts products of this model-colour whose EAN is an empty string; NULL EANs do not
        ' match = ''. Example: 3 products with one EAN equal to '' gives total 1, so the flag
        ' stays 0.
        Cmd_verifica_ean.CommandText = "select isnull(count(codigo),0) as total from produto where cod_modelocor=@pcodigo and codEAN=''"
        Cmd_verifica_ean.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            Rotinas.abrir_cnSQL(Cn)
            ' The reset and all later updates share this transaction, so a failure part-way leaves
            ' the flags untouched. Each command must be given it, because the connection has a
            ' pending transaction.
            Trans = Cn.BeginTransaction
            Cmd_modelo_cor.Transaction = Trans
            Cmd_atualiza.Transaction = Trans
            Cmd_verifica_ean.Transaction = Trans
        Catch ex As Exception
            Rotinas.fechar_cn(Cn)
            Rotinas.erro_comum(Err.Description)
            Exit Sub
        End Try

        Dim i As Integer = 0
        Dim total As Integer = 0

        Try
            Cmd_modelo_cor.ExecuteNonQuery()
            For i = 0 To tbModeloCor.Rows.Count - 1
                With tbModeloCor.Rows(i)
                    Cmd_verifica_ean.Parameters("pcodigo").Value = .Item("codigo")
                    total = CInt(Cmd_verifica_ean.ExecuteScalar)

                    ' Only models with no empty-EAN product get eanok=1.
                    If total = 0 Then
                        Cmd_atualiza.Parameters("pcodigo").Value = .Item("codigo")
                        Cmd_atualiza.ExecuteNonQuery()
                    End If
                End With
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
            Next

            ' Commits only after every row has been checked.
            Trans.Commit()

            Rotinas.fechar_cn(Cn)

            Rotinas.mensagem("Atenção!", "Operação concluida com sucesso!")
            ' Closes the form after a successful run.
            Me.Dispose()

        Catch ex As Exception
            Try
                ' A rollback failure is swallowed so that the original error message is the one
                ' shown.
                Trans.Rollback()
            Catch exROLL As Exception
            End Try
            Rotinas.fechar_cn(Cn)
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub

End Class
