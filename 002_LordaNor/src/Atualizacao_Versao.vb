' Sends the SQL version number and executable version string for client wn_wregcliente to
' atualiza_versao_sistema, then turns the returned table into a message. When wc_tipoacesso is "D"
' the call goes through WebServiceLocal; otherwise it goes through the SOAP client returned by
' criar_obj_web(0). Both paths close the waiting indicator in Finally.
Imports System.Data.SqlClient
Imports System.Management

Module Atualizacao_Versao

    Public Function atualizacao_do_sistema(wn_versaosql As Integer, wc_versaoexe As String) As String

        Dim vf_ret As Boolean = True
        Dim wr_tabela As New DataTable
        Dim wc_msg As String = ""

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wr_tabela = WebServiceLocal.atualiza_versao_sistema(wn_wregcliente, wn_versaosql, wc_versaoexe)
            Catch ex As Exception
                vf_ret = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                wr_tabela = ws.atualiza_versao_sistema(wn_wregcliente, wn_versaosql, wc_versaoexe)

            Catch ex As Exception
                vf_ret = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' An empty result means success. Only row 0 is read, and its mensagem is returned when vf
        ' is False. An exception in either call path returns the fixed connection message instead.
        If vf_ret Then
            If wr_tabela.Rows(0)("vf") = False Then
                wc_msg = wr_tabela.Rows(0)("mensagem")
            End If
        Else
            wc_msg = "Não foi possível conectar Servidor."
        End If

        Return wc_msg

    End Function
End Module
