''' <summary>
''' Edits the active, store, web, restricted-web and web-store status of the user row currently
''' selected in frmUsuarios.GridView1. On load it fetches the active stores into tbloja, either from
''' WebServiceLocal or from a SOAP client depending on wc_tipoacesso, and then copies the row's
''' flags into the radio groups. tbloja must be filled before verificar_combo_loja runs, because
''' that method reads its first row as the default store. On confirm, gravar_u sends the flags and
''' every store code to the same service. Only when the server accepts does it write the new values
''' back into frmUsuarios.tbusuario.
''' </summary>
Public Class frmUsuariosStatus

    ''' <summary>
    ''' Store table filled by carrega_datasets, later used as the combo default and as the store
    ''' list sent on save.
    ''' </summary>
    Dim tbloja As New DataTable

    Private Sub frmUsuariosStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails the form disposes itself before reading the user row, so no control is
        ' filled.
        If carrega_datasets() = False Then
            Dispose()
            Exit Sub
        End If

        With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            LabelControl1.Text = .Item("descricao")
            RadioGroup1.EditValue = .Item("ativo")
            RadioGroup2.EditValue = .Item("ativoloja")
            RadioGroup3.EditValue = .Item("ativoweb")
            optWebRestrito.EditValue = .Item("webrestrita")
            optStatusWebLoja.EditValue = .Item("ativowebloja")

            ' Called after optStatusWebLoja is set, so the combo's enabled state follows the
            ' loaded value.
            verificar_combo_loja()
        End With
    End Sub

    Function carrega_datasets() As Boolean
        tbloja.Rows.Clear()
        Try

            exibir_aguardando()
            ' "D" calls WebServiceLocal directly; any other value uses the client returned by
            ' criar_obj_web(0), which replaces the instance created on the line above.
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbloja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If
            fechar_aguardando()

            ' When tb_Vazia holds for the result, loading counts as failed; passing this check is
            ' what lets verificar_combo_loja read tbloja.Rows(0).
            If tb_Vazia(tbloja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbloja

            Return True

        Catch ex As Exception
            ' Repeated here because an exception can skip the call made after the service request.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If gravar_u() = False Then Exit Sub
        Dispose()
    End Sub

    Function gravar_u() As Boolean
        If confirma("Salvar", "Pode alterar STATUS do usuário ?") = False Then Return False

        Dim wn_cod As Integer = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("codigo")
        Dim i As Integer
        Dim vf As Boolean = True
        Dim tb As New DataTable
        Dim tbl As New DataTable("lojas")
        tbl.Columns.Add("codigo", GetType(Integer))
        Dim wn_codLojaWeb As Integer

        ' Copies only the codigo column into a one-column "lojas" table; AcceptChanges leaves the
        ' added rows marked unchanged before they are sent.
        For i = 0 To tbloja.Rows.Count - 1
            tbl.Rows.Add()
            tbl.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")
        Next
        tbl.AcceptChanges()

        wn_codLojaWeb = 0
        ' A web-store code is sent only when optStatusWebLoja is True; otherwise 0 goes.
        If optStatusWebLoja.EditValue = True Then wn_codLojaWeb = cmbLoja.EditValue

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmUsuarioStatus_Gravar_U(wn_wregcliente, RadioGroup1.EditValue, RadioGroup2.EditValue, RadioGroup3.EditValue, optWebRestrito.EditValue, wn_cod, optStatusWebLoja.EditValue, wn_codLojaWeb, tbl)
            Catch ex As Exception
                ' Any exception becomes vf = False and is reported below as a connection failure;
                ' Finally hides the waiting indicator either way.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmUsuarioStatus_Gravar_U(wn_wregcliente, RadioGroup1.EditValue, RadioGroup2.EditValue, RadioGroup3.EditValue, optWebRestrito.EditValue, wn_cod, optStatusWebLoja.EditValue, wn_codLojaWeb, tbl)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The reply's first row carries a "vf" flag and, on refusal, a "mensagem" shown to the
        ' user.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        wl_confirma = True
        With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            .Item("ativo") = RadioGroup1.EditValue
            .Item("ativoloja") = RadioGroup2.EditValue
            .Item("ativoweb") = RadioGroup3.EditValue
            .Item("webrestrita") = optWebRestrito.EditValue
            .Item("ativowebloja") = optStatusWebLoja.EditValue

            ' Mirrors what was sent: with the web-store option off, cod_lojaweb is cleared to
            ' DBNull rather than 0.
            If optStatusWebLoja.EditValue = True Then
                .Item("cod_lojaweb") = cmbLoja.EditValue
            Else
                .Item("cod_lojaweb") = DBNull.Value
            End If
            ' Commits the edits so the grid's table shows no pending changes.
            frmUsuarios.tbusuario.AcceptChanges()
        End With
        Return True
    End Function

    Private Sub optStatusWebLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatusWebLoja.SelectedIndexChanged
        verificar_combo_loja()
    End Sub

    Function verificar_combo_loja() As Boolean
        ' A user with a cod_loja has that store locked in the combo. Otherwise, if cod_loja and
        ' cod_lojaweb are both DBNull, the combo takes the first tbloja codigo and is enabled only
        ' while optStatusWebLoja is True.
        If Not IsDBNull(frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("cod_loja")) Then
            cmbLoja.EditValue = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("cod_loja")
            cmbLoja.Enabled = False

        Else
            If IsDBNull(frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("cod_lojaweb")) Then
                cmbLoja.EditValue = tbloja.Rows(0).Item("codigo")
            Else
                cmbLoja.EditValue = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("cod_lojaweb")
            End If
            cmbLoja.Enabled = optStatusWebLoja.EditValue
        End If
        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub

End Class
