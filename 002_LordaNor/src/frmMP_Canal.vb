''' <summary>
''' Shows marketplace channels in a grid bound to tbCanal, with tbVendedor bound alongside. On load,
''' carrega_dataset fetches the parameters, the channels and the vendors. The vendors are filtered
''' by the store code in the first parameter row. If loading fails, the form disposes itself. The
''' navigation links open dialog forms: a confirmed include reloads all three tables, and the logo
''' dialog reloads only the channels through carrega_dataset_so_canal. Each fetch goes through
''' WebServiceLocal or a SOAP client, depending on wc_tipoacesso.
''' </summary>
Public Class frmMP_Canal
    ''' <summary>
    ''' Only row 0's cod_lojavirtual is read; it becomes the cod_loja filter for vendors.
    ''' </summary>
    Private tbParametros As New DataTable
    Public tbCanal As New DataTable
    Public tbVendedor As New DataTable
    Public wc_ultimapasta As String

    Private Sub frmMP_Canal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.wc_ultimapasta = ""

        ' A failed load has already shown its own message, so the form just disposes itself
        ' without a second notice.
        Dim resp As Boolean = carrega_dataset()
        If resp = False Then
            Me.Dispose()
            Exit Sub
        End If
        'pode incluir canal
        If stUsuario.descricao = "VELMEREX" Then
            ' The logo and include links appear only when stUsuario.descricao equals one fixed
            ' value; alter and exit stay available to every user.
            navLogo.Visible = True
            navIncluir.Visible = True
        Else
            navLogo.Visible = False
            navIncluir.Visible = False
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        ' If a fetch throws before reassignment, these tables are left cleared rather than holding
        ' the previous data.
        Me.tbParametros.Rows.Clear()
        Me.tbCanal.Rows.Clear()
        Me.tbVendedor.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()

            ' Both branches issue the same three calls: "D" goes through WebServiceLocal, and any
            ' other value uses a SOAP client obtained from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
                tbCanal = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_canal", "codigo")
                ' Only the first row is checked; an empty parameter table makes this line throw,
                ' so the Catch reports the exception instead of the emptiness message below.
                If IsDBNull(tbParametros.Rows(0).Item("cod_lojavirtual")) Then
                    Rotinas.mensagem("Atenção!", "É necessário definir a LOJA VIRTUAL nos parametros do Marketplace.")
                    Rotinas.fechar_aguardando()
                    Return False
                End If
                ' Vendors come back with codigo and descricao, ordered by descricao, limited to
                ' rows whose cod_loja equals the store code.
                tbVendedor = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "vendedor", "codigo,descricao", "descricao", "", "cod_loja", CInt(tbParametros.Rows(0).Item("cod_lojavirtual")))

            Else
                ' The newly constructed client is immediately replaced by the one criar_obj_web(0)
                ' returns.
                Dim ws_net As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_net = criar_obj_web(0)
                tbParametros = ws_net.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
                tbCanal = ws_net.carrega_cadastro_padrao(wn_wregcliente, "mp_canal", "codigo")
                If IsDBNull(tbParametros.Rows(0).Item("cod_lojavirtual")) Then
                    Rotinas.mensagem("Atenção!", "É necessário definir a LOJA VIRTUAL nos parametros do Marketplace.")
                    Rotinas.fechar_aguardando()
                    Return False
                End If
                tbVendedor = ws_net.carrega_cadastro_padrao_int_2order(wn_wregcliente, "vendedor", "codigo,descricao", "descricao", "", "cod_loja", CInt(tbParametros.Rows(0).Item("cod_lojavirtual")))
            End If

            Rotinas.fechar_aguardando()

            ' Or evaluates all three checks, and any single empty table fails the whole load.
            If Rotinas.tb_Vazia(tbParametros) Or Rotinas.tb_Vazia(tbCanal) Or Rotinas.tb_Vazia(tbVendedor) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            'alimenta data sources
            MpcanalBindingSource.DataSource = tbCanal
            VendedorBindingSource.DataSource = tbVendedor

            Return True
        Catch ex As Exception
            ' The wait indicator must be closed here because the normal close was skipped by the
            ' exception.
            Rotinas.fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Refreshes only tbCanal and its binding; tbParametros, tbVendedor and the vendor binding are
    ''' left as they were.
    ''' </summary>
    Public Function carrega_dataset_so_canal() As Boolean
        Me.tbCanal.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbCanal = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_canal", "codigo")
            Else
                Dim ws_net As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_net = criar_obj_web(0)
                tbCanal = ws_net.carrega_cadastro_padrao(wn_wregcliente, "mp_canal", "codigo")
            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbCanal) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            'alimenta data sources
            MpcanalBindingSource.DataSource = tbCanal


            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Resetting the flag first means the reload runs only when the include dialog itself sets
        ' confirma to True.
        stCanalMP.confirma = False
        frmMP_CanalIncluir.ShowDialog()
        If stCanalMP.confirma Then 'refresh no dataset
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Nothing opens unless Rotinas.linha_valida accepts GridView1's current row.
        Dim resp = Rotinas.linha_valida(GridView1)
        If resp = False Then
            Exit Sub
        End If
        ' No reload follows this dialog, unlike include and logo.
        frmMP_CanalManutencao.ShowDialog()
    End Sub

    Private Sub navLogo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLogo.LinkClicked
        Dim resp = Rotinas.linha_valida(GridView1)
        If resp = False Then
            Exit Sub
        End If
        frmMP_CanalLogo.ShowDialog()
        ' The channels are reloaded however the logo dialog was closed.
        carrega_dataset_so_canal()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub
End Class
