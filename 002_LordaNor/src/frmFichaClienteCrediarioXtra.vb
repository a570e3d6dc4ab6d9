' Prepares a customer credit record form when it loads: it sizes and centres the window, loads its
' data through carregar_dataset, then shows or hides controls from the first row of the clientes
' and cred_parametros tables. The person type picks which of two panels is shown. The cell-phone
' validation controls are enabled only when wc_nomeform is frmClientesCrediario and
' cred_parametros turns validation on. On that same path Load calls exibir_campos_obrigatorios,
' which highlights required fields by an analysis type number.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors

Partial Public Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmFichaClienteCrediario_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' These two fields are set on every load but not read in this file, so their reset serves
        ' other members of the class.
        wd_nowvalidasms = Now()
        wl_primeiravalidacao = True

        tamanhho_tela()

        ' On a failed load the form is disposed and Load stops, so none of the Rows(0) reads below
        ' run against tables that may be empty or absent.
        If carregar_dataset() = False Then

            Me.Dispose()
            Exit Sub

        End If

        ' Assumes at least one client row; codpessoa 1 shows fraFisica, and any other value shows
        ' fraJuridica.
        If dsTabelas.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            fraFisica.Visible = True
            fraJuridica.Visible = False
        Else
            fraFisica.Visible = False
            fraJuridica.Visible = True
        End If

        txtNome.Select(0, 0)

        If wc_nomeform = "frmClientesCrediario" Then

            If dsTabelas.Tables("cred_parametros").Rows(0)("validacaocelativa") = True Then
                cmdValidarCelular.Enabled = True
                navTrocarCelular.Visible = True
                SimpleButton15.Visible = True

                ' A phone already marked as validated is locked against editing, and this lock is
                ' applied on both branches whenever validation is active.
                If dsTabelas.Tables("clientes").Rows(0)("celvalidado") = True Then
                    txtFoneCel.Enabled = False
                End If

            Else
                cmdValidarCelular.Enabled = False
                navTrocarCelular.Visible = False
                SimpleButton15.Visible = False
            End If

            exibir_campos_obrigatorios(dsTabelas.Tables("cred_parametros").Rows(0)("tipoanalisecliente"))

        Else

            If dsTabelas.Tables("cred_parametros").Rows(0)("validacaocelativa") = True Then

                If dsTabelas.Tables("clientes").Rows(0)("celvalidado") = True Then
                    txtFoneCel.Enabled = False
                End If

            End If

            ' Outside frmClientesCrediario the validation controls are turned off whatever the
            ' parameters say.
            cmdValidarCelular.Enabled = False
            navTrocarCelular.Visible = False
            SimpleButton15.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' Type 0 hides the legend panel and colours nothing. Type 1 colours the full set, including
    ''' the friend and work contact fields. Type 2 colours a smaller subset. Any other nonzero value
    ''' shows the panel but colours nothing. Colours are never reset, so an earlier call's
    ''' highlights remain.
    ''' </summary>
    Public Function exibir_campos_obrigatorios(wn_tipo As Integer) As Boolean

        If wn_tipo = 0 Then

            fraCamposObrigatorios.Visible = False


        Else

            fraCamposObrigatorios.Visible = True

            Select Case wn_tipo

                Case 1

                    TextEdit4.BackColor = Color.LemonChiffon
                    DateEdit2.BackColor = Color.LemonChiffon
                    LookUpEdit8.BackColor = Color.LemonChiffon
                    LookUpEdit6.BackColor = Color.LemonChiffon
                    TextEdit12.BackColor = Color.LemonChiffon
                    LookUpEdit3.BackColor = Color.LemonChiffon
                    TextEdit14.BackColor = Color.LemonChiffon
                    CalcEdit1.BackColor = Color.LemonChiffon
                    TextEdit7.BackColor = Color.LemonChiffon

                    txtCEP.BackColor = Color.LemonChiffon
                    cmbTipoLogradouro.BackColor = Color.LemonChiffon
                    txtLogradouro.BackColor = Color.LemonChiffon
                    txtNumero.BackColor = Color.LemonChiffon
                    txtBairro.BackColor = Color.LemonChiffon
                    txtCidade.BackColor = Color.LemonChiffon
                    cmbEstado.BackColor = Color.LemonChiffon
                    txtFoneCel.BackColor = Color.LemonChiffon
                    txtEmail.BackColor = Color.LemonChiffon

                    txtFoneAmigo.BackColor = Color.LemonChiffon
                    txtContatoAmigo.BackColor = Color.LemonChiffon
                    txtFoneCom.BackColor = Color.LemonChiffon
                    txtContatoComercial.BackColor = Color.LemonChiffon

                Case 2

                    TextEdit4.BackColor = Color.LemonChiffon
                    DateEdit2.BackColor = Color.LemonChiffon
                    LookUpEdit8.BackColor = Color.LemonChiffon
                    LookUpEdit6.BackColor = Color.LemonChiffon

                    txtCEP.BackColor = Color.LemonChiffon
                    cmbTipoLogradouro.BackColor = Color.LemonChiffon
                    txtLogradouro.BackColor = Color.LemonChiffon
                    txtNumero.BackColor = Color.LemonChiffon
                    txtBairro.BackColor = Color.LemonChiffon
                    txtCidade.BackColor = Color.LemonChiffon
                    cmbEstado.BackColor = Color.LemonChiffon
                    txtFoneCel.BackColor = Color.LemonChiffon

            End Select

        End If

        Return True

    End Function

    Public Function tamanhho_tela() As Boolean

        Dim intEstacao As Integer

        ' The width is fixed at 1100 and the height is the working area minus 70; a 1040-pixel
        ' working area gives a 1100 by 970 window.
        intEstacao = SystemInformation.WorkingArea.Height
        intEstacao -= 70
        Me.Size = New Point(1100, intEstacao)

        Me.CenterToParent()

        Return True

    End Function


End Class
