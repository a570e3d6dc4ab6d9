' Prepares a payments screen: on load it restores the saved grid layout, loads the user list, and
' then resets the filter controls. The due-date range starts from primeiro_dia and ultimo_dia
' applied to today. carregar_dataset must succeed before any of this setup runs; otherwise the
' form disposes itself.
Imports DevExpress.Utils
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraPrinting
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports DevExpress.XtraEditors


Partial Public Class frmTitulo_Pagos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmTitulo_Pagos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        ' On failure the form is disposed and the remaining setup is skipped, so no filters are
        ' initialised.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        tbTitulo.Rows.Clear()
        optCancelados.EditValue = False
        radioData.EditValue = 1
        radioFornecedor.EditValue = 2
        GroupControl4.CustomHeaderButtons(0).Properties.Enabled = False
        lblFornecedor.Visible = False
        radioVence.EditValue = 1
        dtVence1.Enabled = True
        dtVence2.Enabled = True

        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)
        liberar_bloquear_botoes_ribbon(RibbonControl1)
    End Sub

    Public Function carregar_dataset() As Boolean
        tbUsuario.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses the shared WebServiceLocal; any other value queries through a
            ' client from criar_obj_web(0), with identical table, columns and ordering.
            If wc_tipoacesso = "D" Then
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "usuario", "codigo,descricao", "codigo", "")
            Else
                Dim novows As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                novows = criar_obj_web(0)
                tbUsuario = novows.carrega_cadastro_padrao_campos(wn_wregcliente, "usuario", "codigo,descricao", "codigo", "")
            End If
            fechar_aguardando()
            ' An empty result is treated as a failure, just like an exception.
            If tb_Vazia(tbUsuario) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            UsuarioBindingSource.DataSource = tbUsuario
            Return True
        Catch ex As Exception
            ' The wait indicator is closed on errors as well, so it never stays open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
End Class
