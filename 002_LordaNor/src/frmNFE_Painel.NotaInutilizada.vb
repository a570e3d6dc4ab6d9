' Guards panel actions against invoice rows that have no CFOP code, and handles the ribbon
' commands that save or delete the grid layout under this form's name and close the panel.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmNFE_Painel
    Inherits DevExpress.XtraEditors.XtraForm

    'variaveis publicas



    Function nota_inutilizada(wn_linha) As Boolean

        Dim mRow As DataRow
        ' Starts as False, so a row with a CFOP value is reported as usable.
        nota_inutilizada = False

        mRow = tbNotas.Rows(wn_linha)

        ' A DBNull cod_cfop marks the row unusable: the warning is shown and the function returns
        ' True.
        If IsDBNull(mRow("cod_cfop")) Then
            mensagem("Atenção!", "Operação não disponível para essa NF-e.")
            nota_inutilizada = True
        End If

        mRow = Nothing

    End Function


    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub



End Class
