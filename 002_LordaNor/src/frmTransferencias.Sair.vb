' Closes the form when the cmdSair2 bar item is clicked by disposing it.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSair2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair2.ItemClick
        ' Disposing releases the form's window and controls, so this instance cannot be shown
        ' again.
        Me.Dispose()
    End Sub

End Class
