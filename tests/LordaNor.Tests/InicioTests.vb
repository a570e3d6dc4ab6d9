' The login (frmUsuarioSenha1.validar_acesso) and the main window's tables (frmInicial.carregar_dataset) against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Exercises the login check and the main window's dataset load directly against the test database,
''' without the ribbon. xUnit builds a new instance for each test, so the constructor resets the
''' global access mode, client code and connection string every time. autorizar_computador has to
''' run before login, which clears stLogin.confirma; the results are read back from the globals
''' stLogin and stUsuario. The parametros test swaps the current folder and the connection string,
''' and restores both in Finally.
''' </summary>
Public Class InicioTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    Private Function sql(ByVal wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    ' No shipped row authorizes a computer: the test writes the row that licence activation writes
    ' (name, serial, authorized) and the controle row, so the login gets past the licence check.
    Private Sub autorizar_computador()
        Dim wc_nome As String = System.Windows.Forms.SystemInformation.ComputerName
        ' Deleting first leaves exactly one row for this computer name, however many runs came
        ' before; the serial comes from Rotinas.serial_hd on the same machine.
        sql("delete from computadores where nome='" & wc_nome & "'")
        sql("insert into computadores (nome,serie,autorizado,mensagemestoquemp) values ('" & wc_nome & "','" & Rotinas.serial_hd() & "',1,1)")
        If sql("select codigo from controle").Rows.Count = 0 Then
            sql("insert into controle (codigocliente,registro,licenca,serie) values (2026570,'2026570','','')")
        End If
    End Sub

    Private Function login(ByVal wc_usuario As String, ByVal wc_senha As String) As String
        ' Cleared first, so a true left by an earlier test cannot pass for this login.
        stLogin.confirma = False
        Using frm As New frmUsuarioSenha1
            Return frm.validar_acesso(wc_usuario, wc_senha)
        End Using
    End Function

    <Fact>
    Public Sub Senha_certa_libera_e_janela_principal_carrega_tabelas()
        autorizar_computador()
        Assert.Equal("", login("ADMIN", "1234"))
        Assert.True(stLogin.confirma)
        Assert.Equal(1, stUsuario.cod_tipo)
        Assert.NotNull(LordaNor.My.MyProject.Forms.frmInicial.dsAcesso)

        Using frm As New frmInicial
            ' carregar_dataset reports whether the load succeeded; the binding sources are then
            ' read to see the controle and parametros rows.
            Assert.True(frm.carregar_dataset())
            Assert.NotEmpty(CType(frm.controleBindingSource.DataSource, DataTable).Rows)
            Assert.Equal(1, CInt(CType(frm.ParametrosBindingSource.DataSource, DataTable).Rows(0)("codigo")))
            ' mp_parametros has advanced marketplace off, so its group stays disabled.
            Assert.False(frm.grupoAvancado.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Senha_errada_recusada()
        autorizar_computador()
        Assert.Equal("Senha inválida.", login("ADMIN", "4321"))
        Assert.False(stLogin.confirma)
    End Sub

    <Fact>
    Public Sub Usuario_inativo_recusado_mesmo_com_senha_certa()
        autorizar_computador()
        Dim wc_nome As String = "INATIVO" & Format(Now, "HHmmss")
        ' The user is written inactive with an empty password; the password is set afterwards,
        ' because its key needs the code the insert assigns.
        sql("insert into usuario (descricao,cod_tipo,senha,ativo,cod_loja,ativoloja,ativoweb,ativowebloja,cod_lojaweb,webrestrita) values ('" & wc_nome & "',20,'',0,NULL,0,0,0,NULL,0)")
        Dim wn_codigo As Integer = sql("select codigo from usuario where descricao='" & wc_nome & "'").Rows(0)(0)
        sql("update usuario set senha='" & Senhas.criptografa("9999", strzeron(wn_codigo, 4)) & "' where codigo=" & wn_codigo)

        Assert.Equal("Usuário inativo.", login(wc_nome, "9999"))
        Assert.False(stLogin.confirma)
    End Sub

    ' The start reads parametros.xml as the connection window writes it: a database password with ; and = still connects.
    <Fact>
    Public Sub Parametros_com_senha_de_ponto_e_virgula_conectam()
        Dim wc_antes As String = CurDir()
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "ln" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        Dim tb As New DataTable("parametros")
        For Each wc_campo As String In {"nome_banco", "tipo_conexao", "endereco_banco", "porta_banco", "usuario_banco", "senha_banco"}
            tb.Columns.Add(wc_campo)
        Next
        ' The port comes from LN_SQL_PORTA, or 1434 when that is unset; the password is stored
        ' encrypted, the form in which ler_parametros reads it.
        tb.Rows.Add("2026570", "0", "127.0.0.1", If(Environment.GetEnvironmentVariable("LN_SQL_PORTA"), "1434"), "sa", Global.ObraTo.Senhas.criptografa("a;b=c"))
        tb.WriteXml(IO.Path.Combine(wc_pasta, "parametros.xml"))
        ' Switches to the folder holding the new parametros.xml, so ler_parametros reads this
        ' file.
        ChDir(wc_pasta)
        Try
            Assert.True(Inicio.ler_parametros())
            ' The builder parses the whole connection string, so a ; or = that split it would
            ' yield a different password here.
            Assert.Equal("a;b=c", New SqlClient.SqlConnectionStringBuilder(VariaveisPublicas.wc_cnDireta).Password)
            Using cn As New SqlClient.SqlConnection(VariaveisPublicas.wc_cnDireta)
                cn.Open()
            End Using
        Finally
            ChDir(wc_antes)
            ' Puts the shared connection string back for the tests that follow.
            VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        End Try
    End Sub

End Class
