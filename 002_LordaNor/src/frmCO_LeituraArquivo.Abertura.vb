' On load, restores the grid layout, shows navWBuy for one client registration only, sets default
' options and a today-to-today range, then calls carrega_arquivos.
Partial Public Class frmCO_LeituraArquivo
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCO_LeituraArquivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        navWBuy.Visible = False
        If wn_registrocliente = 2054000 Then navWBuy.Visible = True

        optData.EditValue = 1
        optAdm.EditValue = 0

        ' A False result disposes the form before the dates are set or carrega_arquivos runs.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        dtInicio.DateTime = Today
        dtFinal.DateTime = Today
        carrega_arquivos()

    End Sub


End Class
