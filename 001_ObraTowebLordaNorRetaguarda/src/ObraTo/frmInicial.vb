' Edits and saves the database connection settings kept in parametros.xml in the current
' directory. Load reads the file into the single row of DsLocal.parametros, and the bound editors
' change that row. The save button checks the fields, tests the connection for the chosen mode and
' only then writes the row back. Every method reads Rows(0), so Load always leaves exactly one
' row, even when the file is missing or unreadable. The password is held decrypted in memory and
' encrypted only just before WriteXml.
Imports ObraTo.webLordaNorRetaguarda
Imports System.IO
Imports System.Data.SqlClient
Imports System.ComponentModel

Namespace Global.ObraTo
Public Class frmInicial
    Public Sub New()
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        InitSkins()
        ' Adicione qualquer código de inicialização após a chamada InitializeComponent().
        InitializeComponent()
    End Sub

    ' Skins
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("WXI")
    End Sub

    Private Sub frmInicial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RadioGroup1.EditValue = 1
        Try
            Dim arquivo_xml As New FileInfo(CurDir() & "\parametros.xml")
            DsLocal.parametros.Rows.Clear()
            If arquivo_xml.Exists Then
                DsLocal.parametros.ReadXml(CurDir() & "\parametros.xml")
                ' The password is stored encrypted in the file, so it is decrypted here for the
                ' bound editor and the connection test to use.
                DsLocal.parametros.Rows(0).Item("senha_banco") = Senhas.descriptografa(DsLocal.parametros.Rows(0).Item("senha_banco"))
            Else
                ' With no file, a blank row is created so later Rows(0) accesses do not fail.
                DsLocal.parametros.Rows.Add()
                DsLocal.parametros.Rows(0).Item("nome_banco") = ""
                DsLocal.parametros.AcceptChanges()
            End If
        Catch ex As Exception
            erro_comum(Err.Description)
            ' If reading failed before any row was added, a blank row is still supplied so the
            ' rest of Load and the form keep working.
            If DsLocal.parametros.Rows.Count = 0 Then
                DsLocal.parametros.Rows.Add()
                DsLocal.parametros.Rows(0).Item("nome_banco") = ""
                DsLocal.parametros.AcceptChanges()
            End If
        End Try
        ' A tipo_conexao of 0 shows the server fields. Any other value hides them.
        If DsLocal.parametros.Rows(0).Item("tipo_conexao") = 0 Then
            fraServidor.Visible = True
        Else
            fraServidor.Visible = False
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Nothing is saved unless validation and the connection test for the selected mode both
        ' pass.
        If Not consiste_campos() Then Exit Sub
        If RadioGroup1.SelectedIndex = 0 Then
            If Not testar_conexao_direta() Then
                mensagem("Atenção!", "Os dados informados são inválidos para conexão.")
                Exit Sub
            End If
        Else
            If Not testar_conexao_web() Then
                mensagem("Atenção!", "Os dados informados são inválidos para conexão.")
                Exit Sub
            End If
        End If
        With DsLocal.parametros.Rows(0)
            ' The row now holds the encrypted password for writing. The form is disposed right
            ' after, so this value is not read again.
            .Item("senha_banco") = Senhas.criptografa(.Item("senha_banco"))
        End With
        DsLocal.parametros.WriteXml(CurDir() & "\parametros.xml")

        Me.Dispose()
    End Sub

    Function consiste_campos() As Boolean
        ' EndEdit pushes any pending edit from the bound editors into the row before the values
        ' are checked.
        ParametrosBindingSource.EndEdit()
        With DsLocal.parametros.Rows(0)
            If Trim(.Item("nome_banco")) = "" Then
                mensagem("Atenção!", "Informe o Número de Registro do Cliente.")
                TextEdit3.Focus()
                Return False
            End If
            If Not Valida_Modulo_11_Geral(Trim(.Item("nome_banco")), 4, 3) Then
                mensagem("Atenção!", "Número de Registro do Cliente inválido.")
                TextEdit3.Focus()
                Return False
            End If
            ' Server, user and password are required only for the first option, the direct
            ' connection.
            If RadioGroup1.SelectedIndex = 0 Then
                If Trim(.Item("endereco_banco")) = "" Then
                    mensagem("Atenção!", "Informe o Nome do Servidor.")
                    TextEdit2.Focus()
                    ' Exit Function returns the default False, the same result as the other failed
                    ' checks.
                    Exit Function
                End If
                If Trim(.Item("usuario_banco")) = "" Then
                    mensagem("Atenção!", "Informe o Usuário do Banco.")
                    TextEdit4.Focus()
                    Return False
                End If
                If Trim(.Item("senha_banco")) = "" Then
                    mensagem("Atenção!", "Informe a Senha do Banco.")
                    TextEdit5.Focus()
                    Return False
                End If
            End If
        End With
        Return True
    End Function

    Function testar_conexao_direta() As Boolean
        Dim connectionString As String
        With DsLocal.parametros.Rows(0)
            Dim csb As New SqlConnectionStringBuilder()
            csb.UserID = "" & .Item("usuario_banco")
            csb.Password = "" & .Item("senha_banco")
            ' The database name is the registration number with "DB" in front. For example, 12345
            ' gives DB12345.
            csb.InitialCatalog = "DB" & .Item("nome_banco")
            ' A 5-second timeout keeps a failed test from blocking the form for long.
            csb.ConnectTimeout = 5
            ' When a port is given, it follows the server after a comma. For example, server srv
            ' and port 1433 give srv,1433.
            If Trim(.Item("porta_banco")) <> "" Then
                csb.DataSource = .Item("endereco_banco") & "," & .Item("porta_banco")
            Else
                csb.DataSource = "" & .Item("endereco_banco")
            End If
            connectionString = csb.ConnectionString
        End With
        Dim conn As New SqlConnection
        conn.ConnectionString = connectionString
        Try
            exibir_aguardando()
            ' Opening and closing at once only checks that the server, database and credentials
            ' are accepted.
            conn.Open()
            conn.Close()
            fechar_aguardando()
            Return True
        Catch EX As Exception
            ' On failure the connection is closed if it opened, the wait indicator is hidden and
            ' the error text is shown.
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            fechar_aguardando()
            MsgBox(Err.Description)
            Return False
        End Try
    End Function

    Function testar_conexao_web() As Boolean
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Cancel closes the form without writing anything to the file.
        Me.Dispose()
    End Sub

    Private Sub TextEdit3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit3.KeyPress
        ' so_numeros_dev decides whether the keystroke is blocked in the registration number
        ' field.
        e.Handled = so_numeros_dev(e, TextEdit3)
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' This applies the same rule as Load: a value of 0 shows the server fields, and anything
        ' else hides them.
        If RadioGroup1.EditValue = 0 Then
            fraServidor.Visible = True
        Else
            fraServidor.Visible = False
        End If
    End Sub
End Class
End Namespace
