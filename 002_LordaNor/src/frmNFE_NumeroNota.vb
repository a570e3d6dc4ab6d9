''' <summary>
''' Lists the invoices whose number matches the value already in stNFE.codtransferencia and lets the
''' user choose one. On confirm the form writes the chosen record's codigo back into that same
''' field. If loading fails or is cancelled, it sets the field to Nothing and then disposes itself.
''' </summary>
Public Class frmNFE_NumeroNota

    ''' <summary>
    ''' Holds the query rows; confirm reads the selected grid row from here.
    ''' </summary>
    Dim tbNota As New DataTable

    Private Sub frmNFE_NumeroNota_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() = False Then
            stNFE.codtransferencia = Nothing
            Me.Dispose()
            Exit Sub
        End If

        If tbNota.Rows.Count = 0 Then
            mensagem("Atenção!", "Não exite nota cadastrada com o número informado.")
            stNFE.codtransferencia = Nothing
            Me.Dispose()
            Exit Sub
        End If



    End Sub

    ''' <summary>
    ''' Returns True only when rows arrived and were bound to the grid. An empty result or any
    ''' exception shows an error and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        tbNota.Rows.Clear()
        Try
            exibir_aguardando()
            ' With "D" the query runs through WebServiceLocal; otherwise it runs through a client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbNota = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, "select nfe_cabec.codigo,nfe_cabec.dtemissao,nfe_cabec.natop,loja.fantasia from nfe_cabec inner join loja on nfe_cabec.cod_emissor=loja.codigo where nota=@pvalor order by dtemissao", stNFE.codtransferencia)
            Else
                Dim wlocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wlocal = criar_obj_web(0)

                tbNota = wlocal.carrega_cadastro_query_int(wn_wregcliente, "select nfe_cabec.codigo,nfe_cabec.dtemissao,nfe_cabec.natop,loja.fantasia from nfe_cabec inner join loja on nfe_cabec.cod_emissor=loja.codigo where nota=@pvalor order by dtemissao", stNFE.codtransferencia)
            End If
            fechar_aguardando()

            If Rotinas.tb_Vazia(tbNota) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                NfecopiaritensBindingSource.DataSource = tbNota
                Return True
            End If

        Catch ex As Exception
            ' Closes the wait indicator here as well, so it does not stay open after a failure.
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If linha_valida(GridView1) = False Then Exit Sub
        ' Replaces the searched number with the chosen record's codigo, which is what the caller
        ' reads back.
        stNFE.codtransferencia = tbNota.Rows(wn_linhadev(GridView1))("codigo")
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stNFE.codtransferencia = Nothing
        Me.Dispose()
    End Sub
End Class
