' Lets the user choose a client registration number, either from a combo list filled at load time
' or by typing one that must pass validation. The Load handler fills DsApoio.clientes_velmerex
' through inserir_cliente, resets confirma and restores the last connection type. The button click
' and the Enter key in either input both lead to acessar_cliente. That method writes confirma,
' tipoconexao and registro into the shared VariaveisPublicas.stConexaoVelmerex and disposes the
' form. If the form is closed any other way, confirma stays False.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Public Class frmAcessoClientesVelmerex



    Private Sub frmAcessoClientesVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Starts in list mode. The two visibility settings repeat the value-1 branch of
        ' optTipo_SelectedIndexChanged, so the inputs match the option before that handler ever
        ' runs.
        optTipo.EditValue = 1

        cmbCliente.Visible = True
        txtRegistro.Visible = False

        ' Cleared here so that only a later call to acessar_cliente can mark a choice as
        ' confirmed. RadioGroup1 is then loaded with the previously stored connection type.
        VariaveisPublicas.stConexaoVelmerex.confirma = False
        RadioGroup1.EditValue = VariaveisPublicas.stConexaoVelmerex.tipoconexao
        ' Cleared first so that rows are not appended after any rows already in the table.
        DsApoio.clientes_velmerex.Rows.Clear()
        inserir_cliente(2056720, "LOJA 01")
        inserir_cliente(2070200, "LOJA 02")
        inserir_cliente(2058340, "LOJA 03")
        inserir_cliente(2051680, "LOJA 04")
        inserir_cliente(5001609, "VELMEREX TESTES")
        inserir_cliente(1234567, "VELMEREX BACKUPCLIENTE")
        inserir_cliente(2041960, "LOJA 05")
        inserir_cliente(2073730, "LOJA 06")
        inserir_cliente(2042770, "LOJA 07")
        inserir_cliente(2065630, "LOJA 08")
        inserir_cliente(2081830, "LOJA 09")
        inserir_cliente(2054000, "LOJA 10")
        inserir_cliente(2044390, "LOJA 11")
        inserir_cliente(2079690, "LOJA 11 FILIAL")
        inserir_cliente(2057530, "LOJA 12")
        inserir_cliente(2083450, "LOJA 13")
        inserir_cliente(2055910, "LOJA 14")
        inserir_cliente(2061309, "LOJA 15")
        inserir_cliente(2062100, "LOJA 15 FILIAL")
        inserir_cliente(2049430, "LOJA 16")
        inserir_cliente(2053209, "LOJA 17")
        inserir_cliente(2063000, "LOJA 18")
        inserir_cliente(2050870, "LOJA 19")
        inserir_cliente(2067250, "LOJA 20")
        inserir_cliente(5002400, "LORDANOR1")
        inserir_cliente(5003210, "LORDANORDEMO")
        inserir_cliente(2084260, "LOJA 21")
        inserir_cliente(2080001, "LOJA 22")
        inserir_cliente(2045109, "LOJA 23")
        inserir_cliente(2048620, "LOJA 24")
        inserir_cliente(2072920, "LOJA 25")
        inserir_cliente(2069970, "LOJA 26")
        inserir_cliente(2076160, "LOJA 27")
        inserir_cliente(2052490, "LOJA 28")
        inserir_cliente(2071010, "LOJA 29")
        inserir_cliente(2066440, "LOJA 30")
        inserir_cliente(2078880, "LOJA 31")
        inserir_cliente(2075350, "LOJA 32")
        inserir_cliente(2068060, "LOJA 33")
        inserir_cliente(2074540, "LOJA 34")
        inserir_cliente(2043580, "LOJA 35")
        inserir_cliente(2059150, "LOJA 36")
        inserir_cliente(2060590, "LOJA 37")
        inserir_cliente(2046091, "LOJA 38")
        inserir_cliente(2082640, "LOJA 39")
        inserir_cliente(2077051, "VERSÃO")
        ' The registration 1234567 is also used by the earlier backup entry, so both names give
        ' the same registro.
        inserir_cliente(1234567, "TESTESVERSAO")

    End Sub

    ''' <summary>
    ''' Adds an empty row, then fills it through index Count - 1, which is the row just added. It
    ''' returns True in every case.
    ''' </summary>
    Public Function inserir_cliente(ByVal wn_registo As Integer, ByVal wc_cliente As String) As Boolean
        DsApoio.clientes_velmerex.Rows.Add()
        With DsApoio.clientes_velmerex.Rows(DsApoio.clientes_velmerex.Rows.Count - 1)
            .Item("registro") = wn_registo
            .Item("cliente") = wc_cliente
        End With
        Return True
    End Function


    ''' <summary>
    ''' For option 1, passing 0 tells acessar_cliente to take the registration from the combo.
    ''' Otherwise the typed text is trimmed, checked for emptiness and validated before use.
    ''' </summary>
    Private Sub SimpleButton27_Click(sender As Object, e As EventArgs) Handles SimpleButton27.Click

        If optTipo.EditValue = 1 Then
            acessar_cliente(0)
        Else
            txtRegistro.Text = Trim(txtRegistro.Text)
            If txtRegistro.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o Número de Registro do Cliente.")
                txtRegistro.Focus()
            Else
                If Not Rotinas.Valida_Modulo_11_Geral(Trim(txtRegistro.Text), 4, 3) Then
                    Rotinas.mensagem("Atenção!", "Número de Registro do Cliente inválido.")
                    txtRegistro.Focus()
                Else
                    ' Val reads the trimmed digits as a number, for example "2056720" gives
                    ' 2056720, which is then passed on as an Integer.
                    acessar_cliente(Val(txtRegistro.Text))
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter in the combo always takes the list path. The combo is only visible when optTipo is 1.
    ''' </summary>
    Private Sub cmbCliente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbCliente.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            acessar_cliente(0)
        End If

    End Sub

    ''' <summary>
    ''' Follows the same checks as the button's typed-registration branch, but is triggered by Enter
    ''' in the text box.
    ''' </summary>
    Private Sub txtRegistro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRegistro.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtRegistro.Text = Trim(txtRegistro.Text)
            If txtRegistro.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o Número de Registro do Cliente.")
                txtRegistro.Focus()
                Exit Sub
            Else
                If Not Rotinas.Valida_Modulo_11_Geral(Trim(txtRegistro.Text), 4, 3) Then
                    Rotinas.mensagem("Atenção!", "Número de Registro do Cliente inválido.")
                    txtRegistro.Focus()
                    Exit Sub
                Else
                    acessar_cliente(Val(txtRegistro.Text))
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A wn_registro of 0 is the sentinel for "use the combo selection". Any other value is stored
    ''' directly.
    ''' </summary>
    Public Function acessar_cliente(ByVal wn_registro As Integer) As Boolean

        If wn_registro = 0 Then
            ' When no client is selected, the method returns False and the form stays open with
            ' nothing written.
            If cmbCliente.EditValue = Nothing Then Return False

            VariaveisPublicas.stConexaoVelmerex.confirma = True
            VariaveisPublicas.stConexaoVelmerex.tipoconexao = RadioGroup1.EditValue
            VariaveisPublicas.stConexaoVelmerex.registro = cmbCliente.EditValue

        Else
            VariaveisPublicas.stConexaoVelmerex.confirma = True
            VariaveisPublicas.stConexaoVelmerex.tipoconexao = RadioGroup1.EditValue
            VariaveisPublicas.stConexaoVelmerex.registro = wn_registro
        End If

        ' Closes the dialog; the chosen connection is read from stConexaoVelmerex afterwards.
        MyBase.Dispose()
        ' The True result comes after the form has already been disposed. Callers learn the
        ' outcome from stConexaoVelmerex.confirma.
        Return True

    End Function

    ''' <summary>
    ''' Fills the stSMS fields with fixed test values and then calls WhatsGW.enviarWhatsApp without
    ''' arguments.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

        VariaveisPublicas.stSMS.fone = "11900000000"
        VariaveisPublicas.stSMS.apikey = "YOUR_API_KEY"
        VariaveisPublicas.stSMS.phonenumber = "5511900000000"
        VariaveisPublicas.stSMS.mensagem = "TESTE"
        WhatsGW.enviarWhatsApp()

    End Sub

    ''' <summary>
    ''' Shows exactly one input at a time, matching the branch that SimpleButton27_Click takes for
    ''' the same option value.
    ''' </summary>
    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged

        If optTipo.EditValue = 1 Then
            cmbCliente.Visible = True
            txtRegistro.Visible = False
        Else
            cmbCliente.Visible = False
            txtRegistro.Visible = True
        End If

    End Sub

End Class
