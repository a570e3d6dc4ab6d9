' Runs the provision-query form. On load it restores the grid layout and fetches the group list,
' either directly or through the web service depending on wc_tipoacesso. It then sets default
' filters and builds the in-memory table the results grid is bound to. The radio groups control
' whether the date range and the group lookup can be edited. A launch number, confirmed by button
' or Enter, is validated and passed to carrega_lancamento, and tbCPNota's row count afterwards
' decides between focusing the grid and a not-found message.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports Newtonsoft.Json

Partial Public Class frmProvisoes
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmProvisoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        If carrega_dataset() = True Then
            txtLancamento.Text = ""
            radioEmissao.EditValue = 1
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
            ' The default emission range comes from primeiro_dia and ultimo_dia applied to today,
            ' and both date editors start enabled to match radio value 1.
            dtEmissao1.DateTime = primeiro_dia(Today)
            dtEmissao2.DateTime = ultimo_dia(Today)
            ' Value 2 keeps the lookup disabled, consistent with radioGrupo's handler, yet
            ' lookGrupo still receives the first group's codigo as its value.
            radioGrupo.EditValue = 2
            lookGrupo.Enabled = False
            lookGrupo.EditValue = tbGrupo.Rows(0)("codigo")
            ' Building the note table is a second precondition, and its failure also disposes the
            ' form.
            If criar_tabela_nota() = False Then Me.Dispose()
        Else : Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns False on an empty table or on any exception, and closes the waiting indicator on
    ''' both the normal and the error path.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbGrupo.Rows.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls carrega_cadastro_padrao directly. Any other type calls the
            ' same-named method on the service client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbGrupo = carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
            Else
                Dim webN As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webN = criar_obj_web(0)
                tbGrupo = webN.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
            End If

            fechar_aguardando()
            ' An empty group list counts as a failure here, not as a valid empty selection.
            If tb_Vazia(tbGrupo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpgrupoBindingSource.DataSource = tbGrupo

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Rows are cleared on each call. Columns are added only while the table has none, so repeated
    ''' calls keep one schema instead of raising duplicate-column errors.
    ''' </summary>
    Function criar_tabela_nota() As Boolean
        Try
            tbCPNota.Rows.Clear()
            If tbCPNota.Columns.Count = 0 Then
                tbCPNota.Columns.Add("codigo", GetType(Integer))
                tbCPNota.Columns.Add("cod_ccusto", GetType(Integer))
                tbCPNota.Columns.Add("cod_grupo", GetType(Integer))
                tbCPNota.Columns.Add("cod_subgrupo", GetType(Integer))
                tbCPNota.Columns.Add("vlliquido", GetType(Single))
                tbCPNota.Columns.Add("obs", GetType(String))
                tbCPNota.Columns.Add("ccusto_descricao", GetType(String))
                tbCPNota.Columns.Add("grupo_descricao", GetType(String))
                tbCPNota.Columns.Add("subgrupo_descricao", GetType(String))
                tbCPNota.Columns.Add("dtlanca", GetType(Date))
                tbCPNota.Columns.Add("tipodc", GetType(String))
                tbCPNota.Columns.Add("qtdparcelas", GetType(Integer))
                tbCPNota.Columns.Add("dtprimeirovencimento", GetType(Date))
                tbCPNota.Columns.Add("dtultimovencimento", GetType(Date))
            End If
            ConsultaprovisaoBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function
    Private Sub radioEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioEmissao.SelectedIndexChanged
        ' Only EditValue 1 enables the date range, and any other value disables both editors.
        If radioEmissao.EditValue = 1 Then
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
        Else
            dtEmissao1.Enabled = False
            dtEmissao2.Enabled = False
        End If
    End Sub

    Private Sub radioGrupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioGrupo.SelectedIndexChanged
        If radioGrupo.EditValue = 1 Then
            lookGrupo.Enabled = True
        Else
            lookGrupo.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        txtLancamento.Text = Trim(txtLancamento.Text)
        If txtLancamento.Text = "" Then
            mensagem("Atenção!", "Informe o número do lançamento.")
            Exit Sub
        End If
        ' IsNumeric also accepts values that do not fit in an Integer, for example "99999999999".
        ' CInt then throws OverflowException, which is reported as not found because no launch can
        ' have that number.
        If Not IsNumeric(txtLancamento.Text) Then
            mensagem("Atenção!", "Lançamento deve conter apenas números.")
            Exit Sub
        End If
        Dim wlanca As Integer
        Try
            wlanca = CInt(txtLancamento.Text)
        Catch ex As OverflowException
            mensagem("Atenção!", "Número de Lançamento não encontrado.")
            Exit Sub
        End Try

        carrega_lancamento(wlanca)
        ' An empty tbCPNota after carrega_lancamento is treated as an unknown launch.
        If tbCPNota.Rows.Count = 0 Then
            mensagem("Atenção!", "Número de Lançamento não encontrado.")
            Exit Sub
        Else
            GridView1.Focus()
        End If

    End Sub

    Private Sub txtLancamento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLancamento.KeyPress
        ' so_numeros_dev's result decides whether the typed key is suppressed.
        e.Handled = so_numeros_dev(e, txtLancamento)
        ' Enter repeats the button's flow, but it first clears the grid's column filters and
        ' returns silently when the box is empty.
        If e.KeyChar = Convert.ToChar(13) Then
            GridView1.ClearColumnsFilter()
            txtLancamento.Text = Trim(txtLancamento.Text)
            If txtLancamento.Text = "" Then
                Exit Sub
            End If
            If Not IsNumeric(txtLancamento.Text) Then
                mensagem("Atenção!", "Lançamento deve conter apenas números.")
                Exit Sub
            End If
            Dim wlanca As Integer
            Try
                wlanca = CInt(txtLancamento.Text)
            Catch ex As OverflowException
                mensagem("Atenção!", "Número de Lançamento não encontrado.")
                Exit Sub
            End Try

            carrega_lancamento(wlanca)
            If tbCPNota.Rows.Count = 0 Then
                mensagem("Atenção!", "Número de Lançamento não encontrado.")
                Exit Sub
            Else
                GridView1.Focus()
            End If
        End If
    End Sub


End Class
