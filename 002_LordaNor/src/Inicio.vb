Imports System.IO

Module Inicio
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        ' As pastas da pasta atual em que o programa grava (layouts e XML, arquivos de fotos e etiquetas a enviar).
        Directory.CreateDirectory(CurDir() & "\XML")
        Directory.CreateDirectory(CurDir() & "\tempdigital")

        ' Sem parametros.xml na pasta atual, a janela de conexão da parte 001 grava o arquivo primeiro.
        If Not File.Exists(CurDir() & "\parametros.xml") Then
            Dim frmConexao As New ObraTo.frmInicial
            frmConexao.ShowDialog()
            If Not File.Exists(CurDir() & "\parametros.xml") Then Exit Sub
        End If

        If Not ler_parametros() Then Exit Sub
        wc_versao = My.Application.Info.Version.ToString
        ' Endereços dos serviços de licença e de CEP.
        wc_cnWebVelmerex = Environment.GetEnvironmentVariable("LN_WEBADM_URL")
        wc_cnWebDNE = Environment.GetEnvironmentVariable("LN_WEBDNE_URL")

        Application.Run(My.Forms.frmInicial)
    End Sub

    ''' <summary>
    ''' Lê o parametros.xml gravado pela janela de conexão (tabela parametros do dsLocal da parte 001)
    ''' e monta a conexão direta ou web.
    ''' </summary>
    Function ler_parametros() As Boolean
        Try
            Dim dsParametros As New DataSet
            dsParametros.ReadXml(CurDir() & "\parametros.xml")
            Dim rw As DataRow = dsParametros.Tables("parametros").Rows(0)

            wn_wregcliente = CInt(campo_parametro(rw, "nome_banco"))
            wn_registrocliente = wn_wregcliente
            stUsuario.tipoconexao = CInt(campo_parametro(rw, "tipo_conexao"))

            If stUsuario.tipoconexao = 0 Then
                wc_tipoacesso = "D"
                ' A mesma string que testar_conexao_direta da janela de conexão monta.
                Dim csb As New SqlClient.SqlConnectionStringBuilder()
                csb.UserID = campo_parametro(rw, "usuario_banco")
                csb.Password = ObraTo.Senhas.descriptografa(campo_parametro(rw, "senha_banco"))
                csb.InitialCatalog = "DB" & campo_parametro(rw, "nome_banco")
                csb.ConnectTimeout = 5
                If Trim(campo_parametro(rw, "porta_banco")) <> "" Then
                    csb.DataSource = campo_parametro(rw, "endereco_banco") & "," & campo_parametro(rw, "porta_banco")
                Else
                    csb.DataSource = campo_parametro(rw, "endereco_banco")
                End If
                wc_cnDireta = csb.ConnectionString
                stUsuario.localconexao = campo_parametro(rw, "endereco_banco")
            Else
                wc_tipoacesso = "W"
                ' O endereço do serviço é o mesmo que o proxy da parte 001 usa.
                wc_cnWeb = New ObraTo.webLordaNorRetaguarda.ServiceNVRetaguarda().Url
                stUsuario.localconexao = wc_cnWeb
            End If
            Return True
        Catch ex As Exception
            erro_comum("Não foi possível ler os parâmetros de conexão (parametros.xml): " & ex.Message)
            Return False
        End Try
    End Function

    ' WriteXml omite as colunas nulas.
    Private Function campo_parametro(ByVal rw As DataRow, ByVal wc_campo As String) As String
        If Not rw.Table.Columns.Contains(wc_campo) OrElse IsDBNull(rw.Item(wc_campo)) Then Return ""
        Return CStr(rw.Item(wc_campo))
    End Function
End Module
