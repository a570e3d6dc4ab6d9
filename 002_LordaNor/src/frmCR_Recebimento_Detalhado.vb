''' <summary>
''' Lists receipts for a date range, from the first day of the current month to today, in
''' GridControl1, and builds per-date totals of valornf in tbParcelamentoOrden. Loading works only
''' when wc_tipoacesso is "D". On first load a failure disposes the form. wn_codigocabec is public
''' and is set from the selected row just before the expand dialog opens.
''' </summary>
Public Class frmCR_Recebimento_Detalhado

    Public wn_codigocabec As Integer
    Public tbParcelamentoOrden As New DataTable
    Dim tbRecebimento As New DataTable

    Private Sub frmCR_Recebimento_Detalhado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' Any access type other than "D" returns False without querying, so the load handler
            ' closes the form.
            If wc_tipoacesso <> "D" Then
                fechar_aguardando()
                mensagem("Atenção!", "Consulta disponível apenas com acesso direto ao banco de dados.")
                Return False
            End If
            ' The dates are read when the call runs, so a refresh uses whatever range the user has
            ' set.
            tbRecebimento = WebServiceLocal.frmCR_Recebimento_Detalhado_carregar(wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime)
            fechar_aguardando()
            GridControl1.DataSource = tbRecebimento
            montar_parcelamento()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ' Valor recebido por data, na ordem das datas.
    Sub montar_parcelamento()
        ' A new table on each call means a refresh never adds to earlier totals.
        tbParcelamentoOrden = New DataTable
        tbParcelamentoOrden.Columns.Add("data", GetType(Date))
        tbParcelamentoOrden.Columns.Add("valor", GetType(Decimal))
        For Each dr As DataRow In tbRecebimento.Rows
            ' Rows with a null date are left out of the totals.
            If IsDBNull(dr.Item("data")) Then Continue For
            Dim wd_data As Date = CDate(dr.Item("data")).Date
            ' .Date drops the time, so same-day rows merge. For example, 10.00 and 5.50 on one day
            ' give a single row of 15.50.
            Dim achou() As DataRow = tbParcelamentoOrden.Select("data='" & Format(wd_data, "yyyy-MM-dd") & "'")
            ' A null valornf counts as 0.
            Dim wn_valor As Decimal = If(IsDBNull(dr.Item("valornf")), 0, dr.Item("valornf"))
            If achou.Length = 0 Then
                tbParcelamentoOrden.Rows.Add(wd_data, wn_valor)
            Else
                achou(0).Item("valor") += wn_valor
            End If
        Next
    End Sub

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' The result is ignored here, so a failed refresh keeps the form open.
        carrega_dataset()
    End Sub

    Private Sub navExpandir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExpandir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The grid row is mapped to its table row through wn_linhadev before codigo is read.
        wn_codigocabec = tbRecebimento.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmCR_Recebimento_Detalhado_Expandir.ShowDialog()
    End Sub

    Private Sub navParcelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navParcelar.LinkClicked
        frmCR_Recebimento_Detalhado_Parcelar.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, Me.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
