' Saves one cp_subgrupo row in the database chosen by wn_registro and reports the outcome in a
' one-row DataTable with mensagem and vf columns. A wn_codigo of zero inserts a new row. Any other
' value updates the row with that codigo and, when wl_alterougrupo is true, also sets cod_grupo on
' every cp_nota row of that subgrupo. All writes share one transaction, so a failed statement
' rolls back the others. Connection failures and statement failures return vf False with different
' messages.
Imports System.Net.Http
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Grid
Imports RestSharp
Imports DevExpress.XtraPrinting.Native
Imports System.Security.Cryptography
Imports System.ServiceModel.Configuration
Imports DevExpress.Utils.Behaviors.Common
Imports DevExpress.XtraGrid.Views.Base
Imports Google.Apis
Imports System.Data.SqlClient
Imports DevExpress.Charts.Model

Partial Module WebServiceLocal
    Public Function frmCP_SubgrupoManutencao_UI(wn_registro As Integer, wn_codigo As Integer, wc_descricao As String, wn_codgrupo As Integer, wl_alterougrupo As Boolean, wn_incidencia As Integer, wn_codsubgrupoDRE As Integer) As DataTable
        'formato retorno
        Dim local_cn As New SqlClient.SqlConnection
        local_cn.ConnectionString = string_conexao(wn_registro)

        ' The single result row is created up front so that every return path, including the early
        ' connection-failure return, hands back a row with both columns set.
        Dim dsret As New dsRetornoWeb.retornoDataTable
        dsret.Rows.Add()
        dsret.Rows(0)("mensagem") = ""
        dsret.Rows(0)("vf") = False

        'montar comandos
        Dim cm_insert As New SqlClient.SqlCommand
        cm_insert.Connection = local_cn
        cm_insert.CommandText = "insert into cp_subgrupo (descricao,cod_grupo,incidencia,cod_subgrupoDRE) values (@pdescricao,@pcod_grupo,@pincidencia,@pcod_subgrupoDRE)"
        cm_insert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_insert.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_insert.Parameters.Add("pincidencia", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_subgrupoDRE", SqlDbType.Int)
        cm_insert.Parameters("pdescricao").Value = wc_descricao
        cm_insert.Parameters("pcod_grupo").Value = wn_codgrupo
        cm_insert.Parameters("pincidencia").Value = wn_incidencia
        cm_insert.Parameters("pcod_subgrupoDRE").Value = wn_codsubgrupoDRE


        Dim cm_update As New SqlClient.SqlCommand
        cm_update.Connection = local_cn
        cm_update.CommandText = "update cp_subgrupo set descricao=@pdescricao,cod_grupo=@pcod_grupo,incidencia=@pincidencia,cod_subgrupoDRE=@pcod_subgrupoDRE where codigo=@pcodigo"
        cm_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_update.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_update.Parameters.Add("pincidencia", SqlDbType.Int)
        cm_update.Parameters.Add("pcod_subgrupoDRE", SqlDbType.Int)
        cm_update.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_update.Parameters("pdescricao").Value = wc_descricao
        cm_update.Parameters("pcod_grupo").Value = wn_codgrupo
        cm_update.Parameters("pincidencia").Value = wn_incidencia
        cm_update.Parameters("pcod_subgrupoDRE").Value = wn_codsubgrupoDRE
        ' pcodigo picks the row to change. It is only set on the update command, because the
        ' insert never uses wn_codigo.
        cm_update.Parameters("pcodigo").Value = wn_codigo

        Dim cm_updateGrupo As New SqlClient.SqlCommand
        cm_updateGrupo.Connection = local_cn
        ' Keeps the notas of this subgrupo on the same group as the subgrupo after its group is
        ' changed.
        cm_updateGrupo.CommandText = "update cp_nota set cod_grupo=@pcod_grupo where cod_subgrupo=@pcod_subgrupo"
        cm_updateGrupo.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_updateGrupo.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm_updateGrupo.Parameters("pcod_grupo").Value = wn_codgrupo
        cm_updateGrupo.Parameters("pcod_subgrupo").Value = wn_codigo

        'executar
        Dim cn_trans As SqlClient.SqlTransaction
        ' Opening the connection and starting the transaction are tried apart from the writes, so
        ' a connection failure returns its own message without any rollback. Each command is bound
        ' to the transaction, because ADO.NET refuses to run a command without it while a local
        ' transaction is pending on its connection.
        Try
            Rotinas.abrir_cnSQL(local_cn)
            cn_trans = local_cn.BeginTransaction
            cm_insert.Transaction = cn_trans
            cm_update.Transaction = cn_trans
            cm_updateGrupo.Transaction = cn_trans
        Catch ex As Exception
            Rotinas.fechar_cn(local_cn)
            dsret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsret.Rows(0)("vf") = False
            Return dsret
        End Try

        Try

            ' For example, wn_codigo 0 runs the insert, while wn_codigo 15 updates codigo 15 and
            ' may then move the notas of subgrupo 15.
            If wn_codigo = 0 Then 'inclusao
                cm_insert.ExecuteNonQuery()
            Else 'editou
                cm_update.ExecuteNonQuery()
                If wl_alterougrupo Then
                    cm_updateGrupo.ExecuteNonQuery()
                End If
            End If

            ' The commit must come before the connection is closed, or the pending writes are
            ' lost.
            cn_trans.Commit()
            Rotinas.fechar_cn(local_cn)

            dsret.Rows(0)("mensagem") = ""
            dsret.Rows(0)("vf") = True

        Catch ex As Exception
            ' Rollback sits in its own Try because it can throw too, for example on a broken
            ' connection. In that case the generic communication message replaces the detailed
            ' one.
            Try
                cn_trans.Rollback()
                Rotinas.fechar_cn(local_cn)
                ' The message is built from ex.Message by mensagem_erro_comum for this registro.
                dsret.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dsret.Rows(0)("vf") = False
            Catch exx As Exception
                Rotinas.fechar_cn(local_cn)
                dsret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dsret.Rows(0)("vf") = False
            End Try

        End Try

        Return dsret
    End Function

End Module
