' Enables the back-office (Retaguarda) with a license number. consiste_campos first checks the
' registration number, customer code and license on the form, then asks a remote license service
' whether the license exists, belongs to this customer, is of type 1 and is still unused. After
' the user confirms, the form runs grava_servidor and then grava_local. They send the activation
' to the license service and write controle, loja and computadores records through a table-update
' service. Any failing step stops the sequence and leaves the form open.
Imports System.String
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports JACTooltip

Imports DevExpress.XtraScheduler

Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraReports.Configuration
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraReports.UI
Imports System.ServiceModel

Public Class frmControleLicenca
    ''' <summary>
    ''' Filled by the availability lookup in consiste_campos; only its first row is read.
    ''' </summary>
    Dim tbLicenca As DataTable
    ''' <summary>
    ''' Starts with an empty customer code and license so consiste_campos rejects an untouched form.
    ''' </summary>
    Private Sub frmControleLicenca_Load(sender As Object, e As EventArgs) Handles Me.Load
        SpinEdit1.Value = 0
        TextEdit1.Text = ""
    End Sub

    ''' <summary>
    ''' Steps run in order, and each one exits on failure. The remote activation happens before the
    ''' local write, so grava_local only runs once the server has accepted the license.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then
            Exit Sub
        End If
        If Not confirma("Habilitar Retaguarda", "Confirma utilização da Licença para a Retaguarda ?") Then
            Exit Sub
        End If
        If Not grava_servidor(TextEdit2.Text, TextEdit1.Text) Then
            Exit Sub
        End If
        If Not grava_local(SpinEdit1.Value, TextEdit2.Text, TextEdit1.Text) Then
            Exit Sub
        End If

        mensagem("Habilitação Retaguarda", "Retaguarda habilitda com sucesso!")
        ' Success flag shared outside this form, set only on this path; closing through
        ' SimpleButton6 leaves it unchanged.
        wl_confirma = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The customer code is read straight from SpinEdit1 rather than from a parameter. The client
    ''' is pointed at wc_cnWebVelmerex before the call. Any exception is shown through erro_comum
    ''' and returns False, and the wait indicator is closed in Finally either way.
    ''' </summary>
    Function grava_servidor(ByVal wc_registro As String, ByVal wc_nlicenca As String) As Boolean
        Dim wl_retorno As Boolean = False
        Try
            exibir_aguardando()
            Dim servicolicenca As New LordaNor.webAdmLordaNor.AdmServiceNVSoapClient
            servicolicenca.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            wl_retorno = servicolicenca.webvelmerex_ativacao_retaguarda(SpinEdit1.Value, wc_nlicenca)
        Catch ex As System.Exception
            erro_comum(ex.Message)
            wl_retorno = False
        Finally
            fechar_aguardando()
        End Try
        Return wl_retorno
    End Function
    ''' <summary>
    ''' Builds one batch for atualizar_tabelas_padrao: dttabelas lists the operations and dtcampos
    ''' lists their fields, matched by table name. Each field puts its value in the slot for its
    ''' type: the integer slot for Int, the string slot for String and the final Boolean for Bit.
    ''' Today and zeros fill the unused slots.
    ''' </summary>
    Function grava_local(ByVal wn_codigocliente As Integer, ByVal wc_registro As String, ByVal wc_licenca As String) As Boolean
        Dim wl_retorno As Boolean = True
        Dim dthis As New DataTable
        Dim dttabelas As New DataTable("tabelas")
        Dim dtcampos As New DataTable("campos")
        tabelas_IUD_criar(dttabelas, dtcampos)
        tabelas_IUD_inserirtabela(dttabelas, "insert", "controle", "", 0)
        tabelas_IUD_inserircampo(dtcampos, "controle", "codigocliente", "Int", wn_codigocliente, Today, "", 0, False)
        tabelas_IUD_inserircampo(dtcampos, "controle", "registro", "String", 0, Today, wc_registro, 0, False)
        tabelas_IUD_inserircampo(dtcampos, "controle", "licenca", "String", 0, Today, wc_licenca, 0, False)

        tabelas_IUD_inserirtabela(dttabelas, "update", "loja", "", 0)
        tabelas_IUD_inserircampo(dtcampos, "loja", "codigocliente", "Int", wn_codigocliente, Today, "", 0, False)

        tabelas_IUD_inserirtabela(dttabelas, "insert", "computadores", "", 0)
        tabelas_IUD_inserircampo(dtcampos, "computadores", "nome", "String", 0, Today, stUsuario.maquina, 0, False)
        tabelas_IUD_inserircampo(dtcampos, "computadores", "serie", "String", 0, Today, stUsuario.serie, 0, False)
        ' The computer is written with its name and serial from stUsuario and already marked as
        ' authorized.
        tabelas_IUD_inserircampo(dtcampos, "computadores", "autorizado", "Bit", 0, Today, "", 0, True)
        ' Access type "D" uses WebServiceLocal. Any other type builds a back-office client through
        ' criar_obj_web. In both paths an exception is swallowed and later reported as a
        ' connection failure.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dthis = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svretaguarda As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web
                ' returns.
                svretaguarda = criar_obj_web(0)
                dthis = svretaguarda.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The service replies with a table whose first row carries the vf success flag and an
            ' error text in mensagem.
            If dthis.Rows(0).Item("vf") = False Then
                erro_comum(dthis.Rows(0).Item("mensagem"))
                Return False
            Else
                Return True
            End If
        End If
    End Function
    ''' <summary>
    ''' Trims both text fields in place, then checks them in order. The first failing check shows a
    ''' message, focuses the field where one applies and returns False.
    ''' </summary>
    Function consiste_campos() As Boolean
        TextEdit1.Text = Strings.Trim(TextEdit1.Text)
        TextEdit2.Text = Strings.Trim(TextEdit2.Text)
        ''Consiste Final
        If TextEdit2.Text = "" Then
            mensagem("Atenção!", "Informe o número de Registro do Cliente.")
            TextEdit2.Focus()
            Return False
        End If
        ' The registration must pass Valida_Modulo_11_Geral with arguments 4 and 3 before any
        ' server lookup.
        If Not Valida_Modulo_11_Geral(TextEdit2.Text, 4, 3) Then
            mensagem("Atenção!", "Número de Registro do Cliente inválido.")
            TextEdit2.Focus()
            Return False
        End If
        If SpinEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o código do Cliente.")
            SpinEdit1.Focus()
            Return False
        End If
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o número da Licença.")
            TextEdit1.Focus()
            Return False
        End If
        If Not Valida_licenca(TextEdit1.Text) Then
            mensagem("Atenção!", "Número de Licença inválido.")
            TextEdit1.Focus()
            Return False
        End If
        ''5 Verifica se Licença já está sendo utilizada
        Try
            ' Availability lookup against the license service. The shared wl_try flag records
            ' whether the call raised.
            exibir_aguardando()
            Dim servicolicenca As New LordaNor.webAdmLordaNor.AdmServiceNVSoapClient
            servicolicenca.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            tbLicenca = servicolicenca.webvelmerex_verifica_licenca_disponivel(TextEdit1.Text)
            wl_try = True
        Catch ex As System.Exception
            erro_comum(ex.Message)
            wl_try = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_try Then
            Return False
        End If
        ' An empty result means the license is not registered at all.
        If tbLicenca.Rows.Count = 0 Then
            mensagem("Atenção!", "A Licença informada não está cadastrada.")
            Return False
        End If
        With tbLicenca.Rows(0)
            If .Item("cod_cliente") <> SpinEdit1.Value Then
                mensagem("Atenção!", "Esta Licença não pertence a este cliente.")
                Return False
            End If
            ' Compared as an integer, so leading zeros do not matter: a typed "00123" matches a
            ' stored 123.
            If .Item("registro") <> CInt(TextEdit2.Text) Then
                mensagem("Atenção!", "Número de Registro não pertence a este cliente.")
                Return False
            End If
            ' Only licenses of type 1 can enable the back-office.
            If .Item("cod_tipo") <> 1 Then
                mensagem("Atenção!", "Esta Licença não é do tipo correto para habilitar a Retaguarda.")
                Return False
            End If
            ' A license already marked in use is refused, so each license activates only once.
            If .Item("emuso") = True Then
                mensagem("Atenção!", "Esta Licença já foi utilizada. Não pode ser utilizada novamente.")
                Return False
            End If
        End With
        Return True
    End Function
    ''' <summary>
    ''' Closes without setting wl_confirma.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' so_numeros_dev decides whether to discard each key. Setting Handled to True drops it, which
    ''' restricts both text fields to the characters it allows.
    ''' </summary>
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        e.Handled = so_numeros_dev(e, TextEdit1)
    End Sub
    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        e.Handled = so_numeros_dev(e, TextEdit2)
    End Sub
End Class
