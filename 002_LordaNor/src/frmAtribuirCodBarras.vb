''' <summary>
''' Lists the products of the model in VariaveisPublicas.stModelo so a bar code (tipoatribuir "B")
''' or an old own code (tipoatribuir "P") can be assigned to them. On load, carregar_dataset fetches
''' the rows from the server and binds them to the grid through AtribuircodbarrasBindingSource. If
''' the fetch fails, the form is disposed. Double-clicking a row or the navAtribuirNovo link opens
''' frmAtribuirCodBarrasManutencao. The navUsarOriginal link derives an EAN-13 code from the product
''' code, sends an update of the produto table to the server and, only after the server confirms,
''' writes the code back into the grid row.
''' </summary>
Public Class frmAtribuirCodBarras
    ''' <summary>
    ''' Replaced on each successful fetch, and it is the grid's data. Rows are read from it by the
    ''' index wn_linhadev returns for GridView1.
    ''' </summary>
    Public tbatribuir_codbarras As New DataTable

    Private Sub frmAtribuirCodBarras_RightToLeftLayoutChanged(sender As Object, e As EventArgs) Handles Me.RightToLeftLayoutChanged
        GridControl1.Focus()
    End Sub

    Private Sub frmAtribuirCodBarras_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        GridControl1.Focus()
    End Sub

    Private Sub frmAtribuirCodBarras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any value other than "B" or "P" leaves the designer's title, link visibility and column
        ' visibility unchanged.
        Select Case VariaveisPublicas.stProduto.tipoatribuir
            Case "B"
                Me.Text = "Atribuir Código de Barras"
                navUsarOriginal.Visible = True
                GridView1.Columns.Item("codbarras").Visible = True
                GridView1.Columns.Item("codproprio").Visible = False
            Case "P"
                Me.Text = "Atribuir Código Antigo"
                navUsarOriginal.Visible = False
                GridView1.Columns.Item("codbarras").Visible = False
                GridView1.Columns.Item("codproprio").Visible = True
        End Select

        LabelControl1.Text = VariaveisPublicas.stModelo.descr_modelo
        LabelControl3.Text = VariaveisPublicas.stModelo.descr_marca

        ' A failed load disposes the form, so no empty grid is left on screen.
        If carregar_dataset() = False Then Me.Dispose()
        GridControl1.Focus()
    End Sub

    ''' <summary>
    ''' Returns True only when the server returned a non-empty table, which is then bound. On an
    ''' empty result or an exception it shows the error itself and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        ' This clears the previously bound table before the call. If the fetch then fails, the
        ' grid keeps pointing at that emptied table.
        tbatribuir_codbarras.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' An access type of "D" calls WebServiceLocal directly. Any other value goes through
            ' the SOAP client from criar_obj_web(0). Both take the same client and model
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbatribuir_codbarras = WebServiceLocal.dsProduto_atribuir_codbarras(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)
            Else
                Dim objRetaguardaX As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objRetaguardaX = criar_obj_web(0)
                tbatribuir_codbarras = objRetaguardaX.dsProduto_atribuir_codbarras(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stModelo.cod_modelo)
            End If
            ' On success the wait indicator is closed here, and the Catch closes it on failure.
            Call fechar_aguardando()

            If tb_Vazia(tbatribuir_codbarras) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AtribuircodbarrasBindingSource.DataSource = tbatribuir_codbarras

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Both this handler and navAtribuirNovo open the maintenance dialog modally, only when
    ''' linha_valida accepts the current row.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If linha_valida(GridView1) = False Then Exit Sub
        frmAtribuirCodBarrasManutencao.ShowDialog()
        GridControl1.Focus()
    End Sub

    Private Sub navAtribuirNovo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtribuirNovo.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        frmAtribuirCodBarrasManutencao.ShowDialog()
        GridControl1.Focus()
    End Sub

    Private Sub navUsarOriginal_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navUsarOriginal.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        If confirma("Código Original", "Pode atribuir código original ?") = False Then Exit Sub

        Dim wc_codbarras As String
        Dim wn_codproduto As String

        With tbatribuir_codbarras.Rows(wn_linhadev(GridView1))
            wc_codbarras = codigocompleto_ean13(.Item("codigo"))
            wn_codproduto = .Item("codigo")
        End With

        '''' atualizar
        Dim dsTabelas As New DataTable("tabelas")
        ' One row in dsTabelas describes the update of produto keyed by codigo. The rows in
        ' dsTabelasCampos give the new codbarras and atribuido values.
        Dim dsTabelasCampos As New DataTable("campos")
        tabelas_IUD_criar(dsTabelas, dsTabelasCampos)
        tabelas_IUD_inserirtabela(dsTabelas, "update", "produto", "codigo", wn_codproduto)
        tabelas_IUD_inserircampo(dsTabelasCampos, "produto", "codbarras", "String", 0, Today, wc_codbarras, 0, False)
        tabelas_IUD_inserircampo(dsTabelasCampos, "produto", "atribuido", "Bit", 0, Today, "", 0, False)
        ' This flag only records a failed call. A server-side refusal comes back instead as vf and
        ' mensagem in the first row of objRetorno.
        Dim wc_vf As Boolean = True
        Dim objRetorno As DataTable = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                objRetorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, dsTabelas, dsTabelasCampos, "", "", 0)
            Catch ex As Exception
                wc_vf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim objRetaguardaX As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objRetaguardaX = criar_obj_web(0)
                objRetorno = objRetaguardaX.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, dsTabelas, dsTabelasCampos, "", "", 0)
            Catch ex As Exception
                wc_vf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If wc_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            If objRetorno.Rows(0).Item("vf") = False Then
                erro_comum(objRetorno.Rows(0).Item("mensagem"))
                Exit Sub
            Else
                ' The local row changes only after the server reports vf = True. AcceptChanges
                ' then marks the edit as committed so it is not left pending.
                With tbatribuir_codbarras.Rows(wn_linhadev(GridView1))
                    .Item("codbarras") = wc_codbarras
                End With
                tbatribuir_codbarras.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing just disposes the form; the table is not saved again.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
