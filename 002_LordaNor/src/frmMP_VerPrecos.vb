''' <summary>
''' Shows the prices of each colour of a model. On load it writes the current model's description
''' into the caption label and calls carrega_dataset. If that call returns False, the form disposes
''' itself. carrega_dataset describes a SELECT through Rotinas helper tables and runs it through a
''' local or a SOAP service. It then fills two text columns on each row and binds the result, held
''' in tbPrecos, to VerprecoBindingSource.
''' </summary>
Public Class frmMP_VerPrecos


    ''' <summary>
    ''' Replaced by the query result in carrega_dataset and then used as the binding source's data.
    ''' </summary>
    Private tbPrecos As New DataTable

#Region " Eventos do Formulário "

    Private Sub frmMP_VerPrecos_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        LabelControl1.Text = VariaveisPublicas.stModelo.descr_modelo

        ' A failed load closes the form from inside its own Load event.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

#End Region

#Region " Funções e Métodos Auxiliares do Form "

    ' ***********************************************************
    ' carrega dataset --- 
    ' ***********************************************************

    Public Function carrega_dataset() As Boolean

        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")
        Dim tbJOIN As New DataTable("join")
        Dim tbWHERE As New DataTable("where")
        Dim tbORDER As New DataTable("order")
        Dim tbGROUP As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(tbTABELAS, tbCAMPOS, tbJOIN, tbWHERE, tbORDER, tbGROUP)

        Rotinas.tabelas_SELECT_inserirtabela(tbTABELAS, "modelo_cor", "modelo_cor", 0)

        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "cor_aux")
        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "precovenda")
        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "precocusto")
        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "preco")
        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "precoesp")
        ' These empty string columns give the client writable str_ columns, which the loop below
        ' fills with formatted prices.
        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "cast('' as varchar) as str_preco")
        Rotinas.tabelas_SELECT_inserircampos(tbCAMPOS, "modelo_cor", "cast('' as varchar) as str_precoesp")

        ' The left join keeps every modelo_cor row even when no mp_modelo_cor row matches.
        Rotinas.tabelas_SELECT_inserirjoin(tbJOIN, "modelo_cor", "left join mp_modelo_cor on modelo_cor.codigo=mp_modelo_cor.cod_modelocor")

        ' Rows are filtered by stMarketPlace.codmodelo, compared as Int with "=".
        Rotinas.tabelas_SELECT_inserirwhere(tbWHERE, "modelo_cor", "modelo_cor.cod_modelo", "Int", VariaveisPublicas.stMarketPlace.codmodelo, Today, "", 0, False, "=")

        Rotinas.tabelas_SELECT_inserirorder(tbORDER, "modelo_cor", "cor_aux")

        tbPrecos.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Access type "D" runs the query in-process; any other value goes through a SOAP
            ' client built by criar_obj_web(0) with the same tables.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPrecos = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            Else
                Dim wserv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wserv = Rotinas.criar_obj_web(0)
                tbPrecos = wserv.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            End If

            Rotinas.fechar_aguardando()

            ' An empty result counts as failure, so a model with no colour rows closes the form.
            If Rotinas.tb_Vazia(tbPrecos) Then
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Return False
            Else
                For intLinha As Integer = 0 To tbPrecos.Rows.Count - 1 Step 1
                    With tbPrecos.Rows(intLinha)
                        ' A null price shows "-". Otherwise "n2" gives two decimals with culture
                        ' grouping, e.g. 1234.5 becomes "1,234.50" under en-US.
                        If IsDBNull(.Item("preco")) = True Then
                            .Item("str_preco") = "-"
                        Else
                            .Item("str_preco") = Format(.Item("preco"), "n2")
                        End If
                        If IsDBNull(.Item("precoesp")) = True Then
                            .Item("str_precoesp") = "-"
                        Else
                            .Item("str_precoesp") = Format(.Item("precoesp"), "n2")
                        End If
                    End With
                Next

                VerprecoBindingSource.DataSource = tbPrecos

                Return True

            End If

        Catch ex As Exception
            ' The waiting indicator is closed on the error path too, so it is not left open behind
            ' the message.
            Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region " Eventos dos Controles do Form "

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

#End Region


End Class
