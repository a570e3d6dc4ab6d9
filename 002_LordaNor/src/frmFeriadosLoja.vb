' Lets the user choose which stores a holiday applies to, for the holiday in the row focused in
' frmFeriados' grid. On load it queries func_feriadodet for that holiday's store links, either
' locally or through the web service depending on wc_tipoacesso. It then lists every store from
' frmFeriados.tbLoja with a checkbox, ticked where a link already exists. The mark and unmark
' links set every checkbox. Saving sends the ticked store codes to frmFuncFeriadoLoja and closes
' the form when the server reports success.
Imports DevExpress.Utils

Public Class frmFeriadosLoja
    ''' <summary>
    ''' Grid source with one row per store (ok checkbox, codigo, fantasia); bound to
    ''' LojamarcarBindingSource at the end of Load.
    ''' </summary>
    Dim tbLojas As New DataTable
    ''' <summary>
    ''' Holds the store links already saved for the holiday; only cod_loja is requested.
    ''' </summary>
    Dim tbFeriadoDet As New DataTable
    ''' <summary>
    ''' Set in Load before carregar_dataset runs, because the query filters on it and the save call
    ''' sends it.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmFeriadosLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dr As DataRow
        ' The row index comes from wn_linhadev over frmFeriados.GridView1, so frmFeriados must be
        ' open with tbFeriado loaded and a row focused.
        dr = frmFeriados.tbFeriado.Rows(wn_linhadev(frmFeriados.GridView1))
        wn_codigo = dr.Item("codigo")
        dr = Nothing
        ' If the query fails, the form is disposed before the grid is ever filled.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Adds the columns only the first time, so a repeated Load does not try to add duplicate
        ' columns.
        If tbLojas.Columns.Count = 0 Then
            tbLojas.Columns.Add("ok", GetType(Boolean))
            tbLojas.Columns.Add("codigo", GetType(Integer))
            tbLojas.Columns.Add("fantasia", GetType(String))
        End If
        tbLojas.Rows.Clear()

        ' Each pass appends one row, so index a in tbLojas matches index a in tbLoja. For example,
        ' store 5 with a detail row whose cod_loja is 5 gets ok True.
        For a = 0 To frmFeriados.tbLoja.Rows.Count - 1
            Dim dr_not As DataRow = frmFeriados.tbLoja.Rows(a)
            tbLojas.Rows.Add()
            tbLojas.Rows(a).Item("ok") = False
            tbLojas.Rows(a).Item("codigo") = dr_not.Item("codigo")
            tbLojas.Rows(a).Item("fantasia") = dr_not.Item("fantasia")
            For x = 0 To tbFeriadoDet.Rows.Count - 1
                ' Linear scan that stops at the first matching link.
                If dr_not.Item("codigo") = tbFeriadoDet.Rows(x).Item("cod_loja") Then
                    tbLojas.Rows(a).Item("ok") = True
                    Exit For
                End If
            Next
            dr_not = Nothing
        Next
        LojamarcarBindingSource.DataSource = tbLojas

    End Sub

    ''' <summary>
    ''' Builds the select descriptor tables, meaning table func_feriadodet, field cod_loja, and the
    ''' filter cod_cabec = wn_codigo as Int. It returns True only when rows come back, and shows the
    ''' error itself otherwise.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim _join As New DataTable("join")
        Dim _where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim _group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, _join, _where, order, _group)
        tabelas_SELECT_inserirtabela(tabelas, "func_feriadodet", "func_feriadodet", 0)

        tabelas_SELECT_inserircampos(campos, "func_feriadodet", "cod_loja")

        tabelas_SELECT_inserirwhere(_where, "func_feriadodet", "cod_cabec", "Int", wn_codigo, Today, "", 0.0F, False, "=")

        tbFeriadoDet.Rows.Clear()
        Try
            exibir_aguardando()
            ' With "D" the query runs through the local select_tabelas_padrao_unica; otherwise it
            ' goes through the client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbFeriadoDet = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, _where, _join, order, _group)
            Else
                Dim retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                retaguarda = criar_obj_web(0)
                tbFeriadoDet = retaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, _where, _join, order, _group)
            End If
            fechar_aguardando()
            ' An empty result is reported as a failure and returns False.
            If tb_Vazia(tbFeriadoDet) = True Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ' The waiting indicator is closed before the error message so it doesn't stay on
            ' screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' Save refuses to run unless at least one store is ticked.
        Dim selecionado As Boolean = False
        For x As Integer = 0 To tbLojas.Rows.Count - 1
            Dim dr As DataRow = tbLojas.Rows(x)
            If dr.Item("ok") = True Then
                selecionado = True
                Exit For
            End If
            dr = Nothing
        Next
        If selecionado = False Then
            mensagem("Atenção!", "Marque pelo menos uma loja para o feriado.")
            Exit Sub
        End If

        Dim msg As Boolean = confirma("Salvar", "Confirma lojas para o feriado ?")
        If msg = False Then
            Exit Sub
        End If

        ' The payload has one codigo column, with one row per ticked store in grid order.
        Dim dtw As New DataTable("envio")
        dtw.Columns.Add("codigo", GetType(Integer))
        For a = 0 To tbLojas.Rows.Count - 1
            Dim dr As DataRow = tbLojas.Rows(a)
            If dr.Item("ok") = True Then
                dtw.Rows.Add()
                dtw.Rows(dtw.Rows.Count - 1).Item("codigo") = dr.Item("codigo")

            End If
            dr = Nothing
        Next

        ' vf records only exceptions from the call itself; errors the server reports come back
        ' inside retw.
        Dim vf As Boolean = True
        Dim retw As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                retw = frmFuncFeriadoLoja(wn_wregcliente, wn_codigo, dtw)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                retaguarda = criar_obj_web(0)
                retw = retaguarda.frmFuncFeriadoLoja(wn_wregcliente, wn_codigo, dtw)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the result carries a vf flag and a mensagem; on failure the form stays
        ' open so the user can retry.
        If retw.Rows(0).Item("vf") = False Then
            erro_comum(retw.Rows(0).Item("mensagem"))
        Else
            Me.Dispose()
        End If

    End Sub


    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        marca_desmarca(True)

    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        marca_desmarca(False)
    End Sub

    ''' <summary>
    ''' Sets ok on every row to the given value, then AcceptChanges so the rows are no longer
    ''' flagged as modified; always returns True.
    ''' </summary>
    Function marca_desmarca(ByVal wl_marcacao As Boolean) As Boolean
        For i As Integer = 0 To tbLojas.Rows.Count - 1
            Dim dr As DataRow = tbLojas.Rows(i)
            dr.Item("ok") = wl_marcacao
            dr = Nothing
        Next
        tbLojas.AcceptChanges()
        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
