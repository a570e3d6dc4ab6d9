' Handles toolbar and panel actions for two grids: saving and deleting their layouts, toggling row
' wrapping on GridView1, and editing lblObsConta's note via a dialog that shares stRepositorioXML.
Partial Public Class frmCompraXML_Conciliar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvarLayoutDuplo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayoutDuplo.ItemClick

        ' Suffixes 1 and 2 give each grid its own layout key under the form name, matching the
        ' keys used for deletion.
        Rotinas.salvar_layout_grid(Me.GridView1, Me.Name & "1", False)
        Rotinas.salvar_layout_grid(Me.GridView4, Me.Name & "2", True)

    End Sub

    Private Sub cmdExcluirLayoutduplo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayoutduplo.ItemClick

        Rotinas.excluir_layout_grid(Me.Name & "1", False)
        Rotinas.excluir_layout_grid(Me.Name & "2", True)

    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem30.ItemClick
        quebrar_linhas()
    End Sub

    Public Function quebrar_linhas() As Boolean
        ' Applies the flag before flipping it, so each call alternates, starting from wl_quebra's
        ' initial value.
        Me.GridView1.OptionsView.RowAutoHeight = wl_quebra
        Me.GridView1.RowHeight = 24
        Me.GridView1.RefreshData()
        wl_quebra = Not (wl_quebra)
        Return True
    End Function
    Private Sub fraObsConta_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraObsConta.CustomButtonClick
        stRepositorioXML.obscontaspagar = lblObsConta.Text
        ' Cleared first so a True left by an earlier edit cannot copy back an unconfirmed note.
        stRepositorioXML.confirmaobscontaspagar = False
        frmCompraXML_ObsContasPagar.ShowDialog()
        If stRepositorioXML.confirmaobscontaspagar = True Then
            lblObsConta.Text = stRepositorioXML.obscontaspagar
        End If
    End Sub
End Class
