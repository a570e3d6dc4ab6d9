' Loads the vale troca search form: it restores the grid layout and fills the lookup tables
' (stores, users, statuses, parameters, yes/no) from the server. It then runs the voucher filter
' with -1 and sets the default filter controls. The tables must load first, because the status
' lookup takes its first value from tbStatus. Three radio groups turn the date range, status
' lookup and CPF field on or off.
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Mask
Imports System.Management
Imports DevExpress.XtraReports.UI
Imports Newtonsoft

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json.Linq

Partial Public Class frmValeTroca
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmValeTroca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(Me.GridView2, Me.Name)
        ' If either step fails, the form disposes itself and returns, so later setup such as the
        ' ribbon buttons never runs.
        If Me.carregar_dataset = False Then Me.Dispose() : Exit Sub
        If Me.filtrar_vale_troca(-1) = False Then Me.Dispose() : Exit Sub
        Rotinas.liberar_bloquear_botoes_ribbon(Me.RibbonControl1)

        ' Value 1 keeps the date range enabled, and the range defaults to the current month. Value
        ' 2 in RadioGroup1 and RadioGroup3 matches the explicit disabling of the status lookup and
        ' CPF field below.
        Me.RadioGroup2.EditValue = 1
        Me.txtCPF.Text = String.Empty
        Me.dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        Me.dtFinal.DateTime = Rotinas.ultimo_dia(Today)
        Me.RadioGroup1.EditValue = 2
        Me.LookUpEdit2.Enabled = False
        Me.RadioGroup3.EditValue = 2
        Me.txtCPF.Enabled = False
        Me.txtNumero.Text = String.Empty

        ' The main ribbon shows only when opened from frmInicial and is hidden from frmNFE_Nota;
        ' any other caller leaves it as designed.
        Select Case VariaveisPublicas.wc_nomeform
            Case "frmInicial"
                Me.ribPrincipal.Visible = True
            Case "frmNFE_Nota"
                Me.ribPrincipal.Visible = False
        End Select
    End Sub

    Public Function carregar_dataset() As Boolean
        ' tbVale is only cleared here; this function does not refill it.
        Me.tbVale.Rows.Clear()
        Me.tbLoja.Rows.Clear()
        Me.tbUsuario.Rows.Clear()
        Me.tbStatus.Rows.Clear()
        Me.tbParametros.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other type goes through the SOAP
            ' client from criar_obj_web(0). Both paths request the same five tables.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Me.tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
                Me.tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(VariaveisPublicas.wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                Me.tbStatus = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "valetrocastatus", "codigo")
                Me.tbParametros = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "valetrocaparametros", "codigo")
                Me.tbSimNao = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "status_geral", "codigo")
            Else
                Dim cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cliente = Rotinas.criar_obj_web(0)
                Me.tbLoja = cliente.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
                Me.tbUsuario = cliente.carrega_cadastro_padrao_2order(VariaveisPublicas.wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                Me.tbStatus = cliente.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "valetrocastatus", "codigo")
                Me.tbParametros = cliente.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "valetrocaparametros", "codigo")
                Me.tbSimNao = cliente.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "status_geral", "codigo")
            End If
            ' Closes the wait screen before any error message can appear.
            Rotinas.fechar_aguardando()
            ' Fails if any of the five tables is empty; tbParametros is checked but not bound to a
            ' binding source below.
            If Rotinas.tb_Vazia(Me.tbLoja) Or Rotinas.tb_Vazia(Me.tbUsuario) Or Rotinas.tb_Vazia(Me.tbStatus) Or Rotinas.tb_Vazia(Me.tbParametros) Or Rotinas.tb_Vazia(Me.tbSimNao) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.LojaBindingSource.DataSource = Me.tbLoja
            Me.UsuarioBindingSource.DataSource = Me.tbUsuario
            Me.ValetrocastatusBindingSource.DataSource = Me.tbStatus
            Me.StatusgeralBindingSource.DataSource = Me.tbSimNao

            ' Row 0 exists because an empty tbStatus already returned False above.
            Me.LookUpEdit2.EditValue = Me.tbStatus.Rows(0)("codigo")

        Catch ex As Exception
            ' Closes the wait screen again, since the exception may occur before the close above.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
        Return True

    End Function

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        ' Value 0 disables both dates; any other value enables them.
        If Me.RadioGroup2.EditValue = 0 Then
            Me.dtInicio.Enabled = False
            Me.dtFinal.Enabled = False
        Else
            Me.dtInicio.Enabled = True
            Me.dtFinal.Enabled = True
        End If
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Only value 1 enables the status lookup.
        If Me.RadioGroup1.EditValue = 1 Then
            Me.LookUpEdit2.Enabled = True
        Else
            Me.LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        ' Only value 1 enables the CPF field.
        If Me.RadioGroup3.EditValue = 1 Then
            Me.txtCPF.Enabled = True
        Else
            Me.txtCPF.Enabled = False
        End If
    End Sub

End Class
