''' <summary>
''' Lists the receipts released for printing in stores. The rows come from func_liberaimpressao
''' joined to loja and are ordered by store name, year, month and receipt type. On load, the form
''' fills the receipt-type and month lookup tables in DsFolha and then fetches the list; if the
''' fetch fails, the form disposes itself. Every server call goes through WebServiceLocal when
''' wc_tipoacesso is "D" and through a SOAP client otherwise. Deletions change tbRecibos only after
''' the server's reply reports success in its "vf" column.
''' </summary>
Public Class frmFolhaVerRecibosLiberados
    ''' <summary>
    ''' Holds the list shown in the grid. Each load replaces it, and the delete handlers use it to
    ''' find and remove rows by grid position.
    ''' </summary>
    Public tbRecibos As New DataTable
    ''' <summary>
    ''' Lookups are filled before loading. carrega_dataset has already shown its error when it
    ''' returns False, so the form just closes.
    ''' </summary>
    Private Sub frmFolhaVerRecibosLiberados_Load(sender As Object, e As EventArgs) Handles Me.Load
        tipo_recibo_mes()

        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Fills each lookup only while it is empty, so calling it again adds no duplicate rows. It
    ''' always returns True.
    ''' </summary>
    Public Function tipo_recibo_mes() As Boolean
        'tiporecibo
        If DsFolha.tiporecibopagto.Rows.Count = 0 Then
            ' Rows.Add() appends a row with default values and fills it by index, which works only
            ' because the empty check guarantees that rows 0 to 3 are the new ones.
            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(0).Item("codigo") = 1
            DsFolha.tiporecibopagto.Rows(0).Item("descricao") = "PAGAMENTO"
            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(1).Item("codigo") = 2
            DsFolha.tiporecibopagto.Rows(1).Item("descricao") = "VALE"
            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(2).Item("codigo") = 3
            DsFolha.tiporecibopagto.Rows(2).Item("descricao") = "13º SALÁRIO"
            DsFolha.tiporecibopagto.Rows.Add()
            DsFolha.tiporecibopagto.Rows(3).Item("codigo") = 4
            DsFolha.tiporecibopagto.Rows(3).Item("descricao") = "DIF. 13º SALÁRIO"
        End If

        'meses
        If DsFolha.meses.Rows.Count = 0 Then
            ' Row index is one less than the month code; for example wn_indice 3 goes to row 2
            ' with codigo 3 and mes_completo(3).
            For wn_indice As Integer = 1 To 12
                DsFolha.meses.Rows.Add()
                DsFolha.meses.Rows(wn_indice - 1).Item("codigo") = wn_indice
                DsFolha.meses.Rows(wn_indice - 1).Item("descricao") = mes_completo(wn_indice)
            Next
        End If

        Return True
    End Function
    ''' <summary>
    ''' Builds a SELECT description from tables and sends it to the server. It returns True only
    ''' when at least one row comes back, so an empty result shows the same message as a server
    ''' failure.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        'carregar dataset
        tbRecibos.Rows.Clear()
        ' tbWhere and tbGroup are never filled, so every release row is requested without
        ' grouping.
        Dim tbTabelas As New DataTable("tabelas"), tbCampos As New DataTable("campos"), tbJoin As New DataTable("join"), tbWhere As New DataTable("where"), tbOrder As New DataTable("order"), tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "func_liberaimpressao", "func_liberaimpressao", 0)
        tabelas_SELECT_inserircampos(tbCampos, "func_liberaimpressao", "func_liberaimpressao.*")
        tabelas_SELECT_inserircampos(tbCampos, "func_liberaimpressao", "loja.fantasia")
        tabelas_SELECT_inserirjoin(tbJoin, "func_liberaimpressao", "inner join loja on func_liberaimpressao.cod_loja=loja.codigo")
        tabelas_SELECT_inserirorder(tbOrder, "func_liberaimpressao", "loja.fantasia")
        tabelas_SELECT_inserirorder(tbOrder, "func_liberaimpressao", "anoref")
        tabelas_SELECT_inserirorder(tbOrder, "func_liberaimpressao", "mesref")
        tabelas_SELECT_inserirorder(tbOrder, "func_liberaimpressao", "tiporecibo")

        ' exibir_aguardando is paired with fechar_aguardando on both the normal path and the
        ' exception path, so the waiting indicator is closed either way.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRecibos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbRecibos = objWS.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            ' Only a non-empty result is bound to the grid through the binding source.
            If Not tb_Vazia(tbRecibos) Then
                LiberarimpressaoBindingSource.DataSource = tbRecibos
                Return True
            End If
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navLiberar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLiberar.LinkClicked

        ' Reset before the dialog opens, so the list reloads only when the dialog sets confirma to
        ' True.
        stFolha.confirma = False

        frmLiberarReciboLoja.ShowDialog()

        If stFolha.confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navBloquear_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBloquear.LinkClicked

        ' Exits when no grid row is valid, because the delete below needs a row index.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Bloquear", "Pode excluir recibo da lista de recibos liberados para impressão na loja ?") Then
            Exit Sub
        End If

        ' wn_linhadev turns the grid's current row into the tbRecibos row index, and that row's
        ' codigo is the key sent for deletion.
        Dim wn_tbRegCodigo As Integer = tbRecibos.Rows(wn_linhadev(GridView1))("codigo")

        Dim tbTabelas As New DataTable("tabelas"), tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "delete", "func_liberaimpressao", "codigo", wn_tbRegCodigo)

        ' Separates "server not reached" (an exception) from "server refused" (vf False in the
        ' reply), which get different messages.
        Dim vc_conectado As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                vc_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbRetorno = objWS.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                vc_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vc_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Reads only the first reply row, whose "vf" flag and "mensagem" text report the outcome.
        If (tbRetorno.Rows(0)("vf") = False) Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Delete followed by AcceptChanges removes the row from the table outright instead of
        ' leaving it marked Deleted.
        tbRecibos.Rows(wn_linhadev(GridView1)).Delete()
        tbRecibos.AcceptChanges()

    End Sub

    Private Sub navTudo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTudo.LinkClicked

        ' With nothing listed, the handler asks nothing and sends nothing.
        If tbRecibos.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not confirma("Bloquear", "Pode bloquear a impressão de todos os recibos ?") Then
            Exit Sub
        End If

        Dim tbTabelas As New DataTable("tabelas"), tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        ' Unlike the single delete, this passes an empty key column and 0 instead of a codigo.
        tabelas_IUD_inserirtabela(tbTabelas, "delete", "func_liberaimpressao", "", 0)

        Dim vc_conectado As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                vc_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                tbRetorno = objWS.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                vc_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vc_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If (tbRetorno.Rows(0)("vf") = False) Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The local list is emptied without reloading from the server, on the assumption that
        ' every release was removed.
        tbRecibos.Rows.Clear()
        tbRecibos.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without a confirmation step.
        Dispose()
    End Sub

End Class
