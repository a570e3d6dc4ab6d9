''' <summary>
''' Lets the user edit the header and item rows of the note identified by stNFE.codnota, then send
''' them back to the server. On load, carrega_dataset fetches both tables and binds them to the
''' grids. If loading fails, the form disposes itself. The save link sends both tables together and
''' closes the form only when the server reports success.
''' </summary>
Public Class frmNFE_EditarValoresLivre

    ''' <summary>
    ''' Replaced by the tables the service returns on each load. The binding sources and the save
    ''' call use whichever instances were loaded last.
    ''' </summary>
    Private tbCabec As New DataTable("cabec")
    Private tbItens As New DataTable("itens")

    Private Sub frmNFE_EditarValoresLivre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing during Load keeps the form from staying open with empty grids when the server
        ' data could not be read.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbCabec.Rows.Clear()
        tbItens.Rows.Clear()
        Try
            exibir_aguardando()
            ' Both branches run the same two queries, with the header filtered by codigo and the
            ' items by cod_cabec, both equal to stNFE.codnota. Only the client differs.
            If wc_tipoacesso = "D" Then
                tbCabec = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "*", "codigo", "", "codigo", stNFE.codnota)
                tbItens = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_itens", "*", "codigo", "", "cod_cabec", stNFE.codnota)
            Else
                Dim vfrmLocalInterna As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vfrmLocalInterna = criar_obj_web(0)
                tbCabec = vfrmLocalInterna.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "*", "codigo", "", "codigo", stNFE.codnota)
                tbItens = vfrmLocalInterna.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_itens", "*", "codigo", "", "cod_cabec", stNFE.codnota)
            End If
            fechar_aguardando()
            ' Or evaluates both checks, so a note whose header or item table comes back empty
            ' cannot be edited here.
            If tb_Vazia(tbCabec) Or tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                NfecabeceditarlivreBindingSource.DataSource = tbCabec
                NfeitenseditarlivreBindingSource.DataSource = tbItens
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Pushes pending grid and binding edits into tbCabec and tbItens before they are sent.
        ' Without this, the cell still being edited would be left out.
        NfecabeceditarlivreBindingSource.EndEdit()
        NfeitenseditarlivreBindingSource.EndEdit()
        GridView1.PostEditor()
        GridView3.PostEditor()
        If confirma("Salvar", "Pode salvar alterações ?") = True Then
            Dim vf As Boolean = True
            Dim dt As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    dt = WebServiceLocal.frmNFE_EditarLivre(wn_wregcliente, stNFE.codnota, tbCabec, tbItens)
                Catch ex As Exception
                    vf = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim vfrmLocalInterna As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    vfrmLocalInterna = criar_obj_web(0)
                    dt = vfrmLocalInterna.frmNFE_EditarLivre(wn_wregcliente, stNFE.codnota, tbCabec, tbItens)
                Catch ex As Exception
                    vf = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            ' Any exception from the call shows a generic connection message instead of the
            ' exception text.
            If vf = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The reply's first row carries a vf flag and a mensagem. When vf is false, the
                ' message is shown and the form stays open.
                If dt.Rows(0)("vf") = False Then
                    erro_comum(dt.Rows(0)("mensagem"))
                Else
                    Me.Dispose()
                End If
            End If
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Confirming disposes the form, so unsaved edits are discarded.
        If confirma("Sair", "Pode sair sem salvar ?") = True Then
            Me.Dispose()
        End If
    End Sub
End Class
