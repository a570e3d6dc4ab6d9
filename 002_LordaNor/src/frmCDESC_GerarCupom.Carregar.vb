' Loading the form fetches a batch of lookup tables and the current month's SMS count, binds the
' tables to the form's controls and shows the remaining SMS credits. If either fetch fails, the
' form is disposed and the load stops. Each fetch runs the same server routine either through a
' local call, when wc_tipoacesso is "D", or through the SOAP client returned by
' Rotinas.criar_obj_web. carregar_dataset must run before carregar_qtd_sms because the credit
' calculation reads cb_parametros from dsTabelas.
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports LordaNor.dsServico
Imports LordaNor.WebServiceLocal

Partial Public Class frmCDESC_GerarCupom
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCDESC_GerarCupom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fraVelmerexExtra.Visible = False
        optEnvioVelmerex.EditValue = 1
        optGravarRegistro.EditValue = 1
        ' Only the VELMEREX user sees the extra options. Their defaults are set above for every
        ' user, so the values are defined even while the panel is hidden.
        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            fraVelmerexExtra.Visible = True
        End If
        lblLimite.Text = ""
        lblLimiteMaximo.Text = ""
        ' The order matters: carregar_qtd_sms reads dsTabelas, which only this call fills.
        If carregar_dataset() = False Then
            ' Dispose is followed by Exit Sub so that no later step runs against a disposed form.
            Me.Dispose()
            Exit Sub
        End If
        If carregar_qtd_sms() = False Then
            Me.Dispose()
            Exit Sub
        End If
        RotinasWeb.cb_mudar_status_vencido()
        posiciona_filtros()
    End Sub

    Public Function carregar_dataset() As Boolean
        Dim tbTabelas As dsApoio.TabelasSelectDataTable
        tbTabelas = New dsApoio.TabelasSelectDataTable
        ' Each call adds one request row to tbTabelas, and all rows are sent to the server in a
        ' single carrega_lista_tabelas call below. The first name is the key used later with
        ' dsTabelas.Tables.Item.
        Call Rotinas.inserir_pedido_select(tbTabelas, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "clientes_grupo1", "clientes_grupo1", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "clientes_grupo2", "clientes_grupo2", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "clientes_ecivil", "clientes_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "clientes_pessoa", "clientes_pessoa", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "a_estado", "a_estado", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "marca", "marca", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "tamanho", "tamanho", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "clientes", "clientes", "*", "codigo", 0, "", 0, "codigo", "", "")
        ' Only codigo and fantasia are requested for loja, ordered by fantasia rather than codigo.
        Call Rotinas.inserir_pedido_select(tbTabelas, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        ' This is the only request that fills both field/value pairs: cod_tipo with
        ' stCashBack.codtipocashcupom and ativo with 1.
        Call Rotinas.inserir_pedido_select(tbTabelas, "cb_tipomensagem", "cb_tipomensagem", "*", "cod_tipo", stCashBack.codtipocashcupom, "ativo", 1, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "cb_retornosms", "cb_retornosms", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(tbTabelas, "cb_cupomdesconto", "cb_cupomdesconto", "*", "", 0, "", 0, "codigo", "", "")

        dsTabelas.Tables.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            ' Both branches pass the same wn_wregcliente and request table, so they return the
            ' same data shape.
            If wc_tipoacesso = "D" Then
                dsTabelas = (carrega_lista_tabelas(wn_wregcliente, tbTabelas))
            Else
                Dim vWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vWeb = Rotinas.criar_obj_web(0)
                dsTabelas = (vWeb.carrega_lista_tabelas(wn_wregcliente, tbTabelas))
            End If
            Call Rotinas.fechar_aguardando()
            ' An empty DataSet is treated as a failed load, not as a valid empty result.
            If dsTabelas.Tables.Count = 0 Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' This fills tbMeses, which is not among the server tables and is bound separately
            ' below.
            popular_meses()
            ClientesBindingSource.DataSource = dsTabelas.Tables.Item("clientes")
            Clientesgrupo1BindingSource.DataSource = dsTabelas.Tables.Item("clientes_grupo1")
            Clientesgrupo2BindingSource.DataSource = dsTabelas.Tables.Item("clientes_grupo2")
            ClientespessoaBindingSource.DataSource = dsTabelas.Tables.Item("clientes_pessoa")
            ClientesecivilBindingSource.DataSource = dsTabelas.Tables.Item("clientes_ecivil")
            AsexoBindingSource.DataSource = dsTabelas.Tables.Item("a_sexo")
            AmesesBindingSource.DataSource = tbMeses
            MarcaBindingSource.DataSource = dsTabelas.Tables.Item("marca")
            GeneroBindingSource.DataSource = dsTabelas.Tables.Item("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables.Item("categoria")
            TamanhoBindingSource.DataSource = dsTabelas.Tables.Item("tamanho")
            LojaBindingSource.DataSource = dsTabelas.Tables.Item("loja")
            CbretornosmsBindingSource.DataSource = dsTabelas.Tables.Item("cb_retornosms")
            ' This reads row 0 without checking for it. An empty clientes_configura throws here,
            ' and the Catch turns that into a False result.
            fraGrupo1.Text = dsTabelas.Tables.Item("clientes_configura").Rows(0).Item("descricaogrupo1")
            fraGrupo2.Text = dsTabelas.Tables.Item("clientes_configura").Rows(0).Item("descricaogrupo2")
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception can occur after
            ' exibir_aguardando and before the normal close.
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function carregar_qtd_sms() As Boolean
        tbQtdSMS.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbQtdSMS = (CB_QtdSMSEnviadoMesCorrente(wn_wregcliente))
            Else
                Dim vWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vWeb = Rotinas.criar_obj_web(0)
                tbQtdSMS = (vWeb.CB_QtdSMSEnviadoMesCorrente(wn_wregcliente))
            End If
            Call Rotinas.fechar_aguardando()
            ' A table with no rows is treated as a failed load, so row 0 can be read safely below.
            If Rotinas.tb_Vazia(tbQtdSMS) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The result is limite minus the number of SMS sent this month. For example, with
            ' limite 1000, limitemaximo 1500 and qtde 1200, the result is -200, which is clamped
            ' to 0, and the extra credits become 1500 - 1200 = 300. With qtde 400, the credits are
            ' 600 and the extra credits stay at the full band of 1500 - 1000 = 500.
            wn_creditos = dsTabelas.Tables.Item("cb_parametros").Rows(0).Item("limite") - tbQtdSMS.Rows(0).Item("qtde")
            If wn_creditos < 0 Then
                wn_creditos = 0
                wn_creditosextras = dsTabelas.Tables.Item("cb_parametros").Rows(0).Item("limitemaximo") - tbQtdSMS.Rows(0).Item("qtde")
            Else
                wn_creditosextras = dsTabelas.Tables.Item("cb_parametros").Rows(0).Item("limitemaximo") - dsTabelas.Tables.Item("cb_parametros").Rows(0).Item("limite")
            End If
            ' The "n0" format shows the value with group separators and no decimals.
            lblLimite.Text = Format(wn_creditos, "n0")
            lblLimiteMaximo.Text = Format(wn_creditosextras, "n0")
            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
