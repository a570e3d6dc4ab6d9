' Lists the colour variants of the current marketplace model, with their photo link columns, in a
' grid so the user can pick one. On load, carrega_dataset describes a query as small tables and
' fetches both the variants and the model's base record. It fetches through either a local service
' or a SOAP client, and the form disposes itself if loading fails. Selecting a row copies
' base-record fields into stMarketPlace and then opens frmMP_FotosApagar.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMP_SelecionarCor
    ''' <summary>
    ''' Holds the variant rows bound to the grid through MpmodelocorBindingSource; each load
    ''' replaces it with the server's result.
    ''' </summary>
    Public tbFotos As New DataTable
    Dim tbModelo As New DataTable

    Private Sub frmMP_SelecionarCor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when neither server result is reported empty by tb_Vazia and no exception
    ''' occurred.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbFotos.Rows.Clear()
        tbModelo.Rows.Clear()

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "mp_modelo_cor", "mp_modelo_cor", 0)

        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "mp_modelo_cor.*")
        ' Each linkimg column is selected again with nulls turned into empty text. The left join
        ' below yields nulls for variants that have no modelo_cor_fotos row.
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(tbcampos, "mp_modelo_cor", "isnull(linkimg10,'') as linkimg10")

        tabelas_SELECT_inserirjoin(tbjoin, "mp_modelo_cor", "left join modelo_cor_fotos on mp_modelo_cor.cod_modelocor=modelo_cor_fotos.cod_modelocor")

        ' Restricts variants to the model whose code is held in stMarketPlace.codmodelomp.
        tabelas_SELECT_inserirwhere(tbwhere, "mp_modelo_cor", "cod_modelomp", "Int", stMarketPlace.codmodelomp, Today, "", 0.0F, False, "=")

        tabelas_SELECT_inserirorder(tborder, "mp_modelo_cor", "mp_modelo_cor.codigo")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbFotos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                ' Reads a single mp_modelo record, keyed by codigo, which supplies the values
                ' copied out on selection.
                tbModelo = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_modelo", "cod_modelo,usarskuantigo,skuantigo", "codigo", "", "codigo", stMarketPlace.codmodelomp)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' Replaces the instance created on the line above with the configured client.
                ws = criar_obj_web(0)
                tbFotos = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbModelo = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_modelo", "cod_modelo,usarskuantigo,skuantigo", "codigo", "", "codigo", stMarketPlace.codmodelomp)
            End If
            fechar_aguardando()

            ' Or evaluates both checks, and an empty result in either table aborts the load.
            If tb_Vazia(tbFotos) Or tb_Vazia(tbModelo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpmodelocorBindingSource.DataSource = tbFotos

            Return True
        Catch ex As Exception
            ' Closes the waiting indicator here too, since the exception skipped the earlier call.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) Then
            ' These values come from the model's base record, not from the selected grid row. Only
            ' the check above depends on the grid.
            stMarketPlace.codmodelo = CInt(tbModelo.Rows(0)("cod_modelo"))
            stMarketPlace.usarskuantigo = CBool(tbModelo.Rows(0)("usarskuantigo"))
            stMarketPlace.skuantigo = CStr(tbModelo.Rows(0)("skuantigo"))

            frmMP_FotosApagar.ShowDialog()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form without returning any selection.
        Me.Dispose()
    End Sub
End Class
