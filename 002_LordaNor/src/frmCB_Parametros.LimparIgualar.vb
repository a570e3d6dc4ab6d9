' Handlers on the parameters form edit the in-memory "loja" table. One clears the automatic-send
' message type and instance from every row, another copies the selected row's values to all rows,
' and a third closes the form. Both edits end with AcceptChanges, so the rows carry no
' pending-change state afterwards.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class frmCB_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navLimpaTodas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimpaTodas.LinkClicked
        If Not confirma("Limpar", "Desja limpar a configuração de envio automático ? ") Then
            Exit Sub
        End If
        ' Every row gets DBNull in both columns, whatever it held before.
        For x = 0 To dsTabelas.Tables("loja").Rows.Count - 1
            With dsTabelas.Tables("loja").Rows(x)
                .Item("cod_tipomsg") = DBNull.Value
                .Item("cod_wa") = DBNull.Value
            End With
        Next
        dsTabelas.Tables("loja").AcceptChanges()
    End Sub


    Private Sub navIgualar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIgualar.LinkClicked
        If Not linha_valida(GridView3) Then
            Exit Sub
        End If
        Dim tipomsg As Integer
        Dim wa As Integer
        ' The source row must have a message type, because that is the value being copied.
        If IsDBNull(dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_tipomsg")) Then
            mensagem("Atenção!", "Loja selecionada não tem uma mensagem incial.")
            Exit Sub
        End If
        ' An instance is required only when optcanalpadrao is 2. Otherwise the source may have
        ' none.
        If optcanalpadrao.EditValue = 2 Then
            If IsDBNull(dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_wa")) Then
                mensagem("Atenção!", "Loja selecionada não tem uma instância indicada.")
                Exit Sub
            End If
        End If
        tipomsg = dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_tipomsg")
        ' When the source instance is null, wa stays 0, which leaves each row's own cod_wa as it
        ' was. For example, a source with cod_tipomsg 5 and a null cod_wa sets every row's type to
        ' 5 but keeps their instances.
        wa = 0
        If Not IsDBNull(dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_wa")) Then
            wa = dsTabelas.Tables("loja").Rows(wn_linhadev(GridView3)).Item("cod_wa")
        End If
        For x = 0 To dsTabelas.Tables("loja").Rows.Count - 1
            With dsTabelas.Tables("loja").Rows(x)
                .Item("cod_tipomsg") = tipomsg
                If wa <> 0 Then
                    .Item("cod_wa") = wa
                End If
            End With
        Next
        dsTabelas.Tables("loja").AcceptChanges()
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

End Class
