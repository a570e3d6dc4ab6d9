' Toolbar actions for the payable-titles form: flipping the back-office check status of the
' selected grid rows through a web service, opening a totals dialog, saving or deleting the grid
' layout, and closing the form. The status flip collects codes and target statuses into a small
' table and sends it to a local service object or a SOAP client, depending on access type. It
' writes the new statuses into tbTitulo only after the server replies with success.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdConferidoRetaguarda_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConferidoRetaguarda.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If GridView1.SelectedRowsCount > 1 Then
            If Confirma("Conferido Retaguarda", "Pode alterar status de conferência de " + GridView1.SelectedRowsCount.ToString + " lançamentos ?") = False Then
                Exit Sub
            End If
        End If

        'Prepara tabela para enviar
        Dim i, Q As Integer
        Dim tbTituloMultiplo As New DataTable("listatitulos")
        tbTituloMultiplo.Columns.Add("codigo", GetType(Integer))
        tbTituloMultiplo.Columns.Add("novostatus", GetType(Integer))

        For i = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(i) = False Then
                Continue For
            End If
            Dim NovoTitulo As DataRow
            ' GetDataSourceRowIndex turns the grid's visible row position into the tbTitulo row
            ' index, so a sorted or filtered grid still reads the right record.
            NovoTitulo = tbTitulo.Rows(GridView1.GetDataSourceRowIndex(i))
            tbTituloMultiplo.Rows.Add()
            tbTituloMultiplo.Rows(tbTituloMultiplo.Rows.Count - 1).Item("codigo") = NovoTitulo("codigo")
            ' Flips the status: 0 becomes 1, and any other value, such as 1 or 2, becomes 0.
            tbTituloMultiplo.Rows(tbTituloMultiplo.Rows.Count - 1).Item("novostatus") = IIf(NovoTitulo("cod_statusconferenciatitulo") = 0, 1, 0)
            NovoTitulo = Nothing
        Next

        'Executar comando no servidor
        Dim vf As Boolean
        Dim tb_vf As New DataTable

        vf = True
        ' Access type "D" calls WebServiceLocal directly. Other types use the SOAP client returned
        ' by criar_obj_web(0). Any exception from either path is reported as a connection failure.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_vf = WebServiceLocal.frmTitulos_Alterar_StatusConferencia_Multiplo(wn_wregcliente, tbTituloMultiplo)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tb_vf = svc.frmTitulos_Alterar_StatusConferencia_Multiplo(wn_wregcliente, tbTituloMultiplo)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            Mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a "vf" success flag and a "mensagem" text. On failure the
        ' local table is left unchanged.
        If tb_vf.Rows(0).Item("vf") = False Then
            Dim wmsg As String = tb_vf.Rows(0).Item("mensagem")
            erro_comum(wmsg)
            Exit Sub
        End If

        For i = 0 To tbTituloMultiplo.Rows.Count - 1
            Dim AlterarStatus As DataRow
            AlterarStatus = tbTituloMultiplo.Rows(i)
            ' Does a linear search of tbTitulo for each sent code and stops at the first match.
            For Q = 0 To tbTitulo.Rows.Count - 1
                If AlterarStatus("codigo") = tbTitulo.Rows(Q).Item("codigo") Then
                    tbTitulo.Rows(Q).Item("cod_statusconferenciatitulo") = AlterarStatus("novostatus")
                    Exit For
                End If
            Next
            AlterarStatus = Nothing
        Next

        ' Marks the status edits as unchanged, so they are not treated as pending row
        ' modifications.
        tbTitulo.AcceptChanges()

    End Sub

    Private Sub cmdSomatoria_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSomatoria.ItemClick
        frmTitulo_Somatoria.ShowDialog()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        Call Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form also closes it.
        Me.Dispose()
    End Sub
End Class
