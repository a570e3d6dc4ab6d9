''' <summary>
''' Lets the user view, rebuild, save or delete the installment settings of one payment method for
''' the current store in stLoja. On load it reads the payment record selected in frmVendaPagto's
''' grid, then fetches that record's installment rows, either directly when wc_tipoacesso is "D" or
''' through the web service, and keeps only the current store's rows. The grid is bound to
''' tbVendaPagtoParcelas. The confirm button regenerates it from the spin count, and the save link
''' copies three of its columns into a new table for the store-save routine. Save and delete close
''' the form only when the first returned row has vf true.
''' </summary>
Public Class frmVendaPagtoConciliacaoLoja
    ''' <summary>
    ''' Holds the current store's installment rows bound to the grid; carregar_dataset replaces the
    ''' instance with the one returned by the load call.
    ''' </summary>
    Dim tbVendaPagtoParcelas As New DataTable
    Dim wn_codvendapagto As Integer
    Private Sub frmVendaPagtoConciliacaoLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblLoja.Text = stLoja.fantasia

        ' Reads the row under the current selection of frmVendaPagto.GridView1, so this form
        ' relies on that form being loaded with a payment record selected.
        With frmVendaPagto.tbvenda_pagto.Rows(wn_linhadev(frmVendaPagto.GridView1))
            wn_codvendapagto = .Item("codigo")
            lblPeriodicidade.Text = .Item("periodicidade")
        End With

        ' A failed load closes the form at once. Otherwise the spin starts at the number of rows
        ' kept for this store, for example 4 rows gives 4.
        If carregar_dataset() = False Then
            Me.Dispose()
        Else
            spQtdParcelas.Value = tbVendaPagtoParcelas.Rows.Count
        End If
    End Sub

    Function carregar_dataset() As Boolean
        tbVendaPagtoParcelas.Rows.Clear()
        Try
            exibir_aguardando()
            Dim n As Integer
            ' Both branches pass the same arguments. Only the caller differs: a local function for
            ' "D", or the SOAP client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbVendaPagtoParcelas = carrega_cadastro_padrao_int(wn_wregcliente, "venda_pagtoparcelasloja", "qtdparcelas", "cod_vendapagto", wn_codvendapagto)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbVendaPagtoParcelas = web.carrega_cadastro_padrao_int(wn_wregcliente, "venda_pagtoparcelasloja", "qtdparcelas", "cod_vendapagto", wn_codvendapagto)
            End If
            fechar_aguardando()
            ' An empty result counts as a load failure, and the load event then disposes the form.
            If tb_Vazia(tbVendaPagtoParcelas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Iterates backwards so row positions stay valid while rows are marked deleted. With
            ' rows for stores 1, 2, 1 and current store 1, only the middle row is deleted, and
            ' AcceptChanges then removes it.
            For n = tbVendaPagtoParcelas.Rows.Count - 1 To 0 Step -1
                With tbVendaPagtoParcelas.Rows(n)
                    If .Item("cod_loja") <> stLoja.codigo Then
                        .Delete()
                    End If
                End With
            Next
            tbVendaPagtoParcelas.AcceptChanges()
            ' Binding happens after filtering, so the grid never shows other stores' rows.
            VendapagtoparcelasBindingSource.DataSource = tbVendaPagtoParcelas
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Only asks for confirmation when existing rows would be discarded.
        If tbVendaPagtoParcelas.Rows.Count <> 0 Then
            If confirma("Parcelas", "Deseja configurar parcelamento ?") = False Then
                Exit Sub
            End If
        End If
        ' Rebuilds the table from scratch: a spin value of 3 yields rows with qtdparcelas 1, 2 and
        ' 3, taxa 0 and antecipar False. Any other columns keep their defaults.
        tbVendaPagtoParcelas.Rows.Clear()
        Dim n As Integer
        For n = 1 To spQtdParcelas.Value
            tbVendaPagtoParcelas.Rows.Add()
            tbVendaPagtoParcelas.Rows(n - 1)("qtdparcelas") = n
            tbVendaPagtoParcelas.Rows(n - 1)("taxa") = 0
            tbVendaPagtoParcelas.Rows(n - 1)("antecipar") = False
        Next
        tbVendaPagtoParcelas.AcceptChanges()
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim n As Integer
        If confirma("Salvar", "Deseja salvar configuração ?") = False Then
            Exit Sub
        End If
        ' Sends only qtdparcelas, taxa and antecipar. The store and payment codes travel as
        ' separate arguments.
        Dim tbParcelas = New DataTable("parcelas")
        tbParcelas.Columns.Add("qtdparcelas", GetType(Integer))
        tbParcelas.Columns.Add("taxa", GetType(Single))
        tbParcelas.Columns.Add("antecipar", GetType(Boolean))
        For n = 0 To tbVendaPagtoParcelas.Rows.Count - 1 ' Clona dados do formulário
            tbParcelas.Rows.Add()
            tbParcelas.Rows(n)("qtdparcelas") = tbVendaPagtoParcelas.Rows(n)("qtdparcelas")
            tbParcelas.Rows(n)("taxa") = tbVendaPagtoParcelas.Rows(n)("taxa")
            tbParcelas.Rows(n)("antecipar") = tbVendaPagtoParcelas.Rows(n)("antecipar")
        Next
        tbParcelas.AcceptChanges()

        ' Becomes False only when the call throws. Business errors come back instead in the first
        ' row's vf and mensagem columns.
        Dim lb_vf As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = frmVendaPagtoParcelas_GravaLoja(wn_wregcliente, wn_codvendapagto, stLoja.codigo, tbParcelas)
            Catch ex As Exception
                lb_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tb = web.frmVendaPagtoParcelas_GravaLoja(wn_wregcliente, wn_codvendapagto, stLoja.codigo, tbParcelas)
            Catch ex As Exception
                lb_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If lb_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Assumes the result has at least one row with vf and mensagem columns.
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
            Else
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' Refuses to delete when no rows were loaded or generated for this store.
        If tbVendaPagtoParcelas.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existe configuração para esta LOJA/FORMA DE PAGAMENTO.")
            Exit Sub
        End If

        If confirma("Excluir", "Deseja excluir a configuração para esta LOJA/FORMA DE PAGAMENTO ?") = False Then
            Exit Sub
        End If
        Dim conectado As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = frmVendaPagtoParcelasLoja_Excluir(wn_wregcliente, stLoja.codigo, wn_codvendapagto)
            Catch ex As Exception
                conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tb = web.frmVendaPagtoParcelasLoja_Excluir(wn_wregcliente, stLoja.codigo, wn_codvendapagto)
            Catch ex As Exception
                conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If conectado = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
            Else
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposes the form without writing anything, so unsaved grid edits are lost.
        If confirma("Sair", "Deseja sair sem salvar ?") = False Then
            Exit Sub
        End If
        Me.Dispose()
    End Sub
End Class
