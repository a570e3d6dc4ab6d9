''' <summary>
''' Edits one sales-channel account record in a dialog driven by the shared flags and tables of
''' frmMP_ContaCanal. On load it binds its lookups to that form's store and channel tables, then
''' either blanks the fields when wc_operacao is "I" or copies the row selected in that form's grid.
''' On confirm it validates the description and describes the insert or update as a table list plus
''' a field list. It sends both to a web service chosen by wc_tipoacesso and reports the outcome
''' through wl_confirma before disposing itself.
''' </summary>
Public Class frmMP_ContaCanalManutencao
    Private Sub frmMP_ContaCanalManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.LojaBindingSource.DataSource = frmMP_ContaCanal.tbLoja
        Me.MpcanalBindingSource.DataSource = frmMP_ContaCanal.tbCanal

        If wc_operacao = "I" Then
            ' The channel defaults to the first row of tbCanal, so this needs at least one channel
            ' row; Rows(0) throws on an empty table.
            Me.cmbCanal.EditValue = frmMP_ContaCanal.tbCanal.Rows(0)("codigo")
            Me.txtDescricao.Text = ""
            Me.cmbEmissor.EditValue = DBNull.Value
            Me.txtExcluirString.Text = ""
            Me.optautomatizarsomenteprioridade.EditValue = False
        Else
            Dim wt_tabela As DataTable = frmMP_ContaCanal.tbContaCanal
            ' The index from wn_linhadev is used directly as a row position in tbContaCanal.
            Dim wn_linhas As Integer = wn_linhadev(frmMP_ContaCanal.GridView1)

            Dim wr_linha As DataRow
            wr_linha = wt_tabela.Rows(wn_linhas)

            Me.cmbCanal.EditValue = wr_linha("cod_canal")
            Me.txtDescricao.Text = wr_linha("descricao")
            If IsDBNull(wr_linha("cod_lojaemissaonfe")) = True Then
                cmbEmissor.EditValue = DBNull.Value
            Else
                Me.cmbEmissor.EditValue = wr_linha("cod_lojaemissaonfe")
            End If
            Me.txtExcluirString.Text = wr_linha("excluir_string")
            Me.optautomatizarsomenteprioridade.EditValue = wr_linha("automatizarsomenteprioridade")
            wr_linha = Nothing
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Me.txtDescricao.Text = Trim(Me.txtDescricao.Text)
        Me.txtExcluirString.Text = Trim(Me.txtExcluirString.Text)

        If Me.txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da conta no canal de venda.")
            Me.txtDescricao.Focus()
            Exit Sub
        End If

        Dim wn_codigoemissor As Integer
        If IsDBNull(Me.cmbEmissor.EditValue) = True Then
            ' An empty emitter combo is sent as this fixed integer in cod_lojaemissaonfe, since
            ' the field list carries integers rather than DBNull.
            wn_codigoemissor = -123456789
        Else
            wn_codigoemissor = Me.cmbEmissor.EditValue
        End If

        Dim wt_tabela As DataTable
        Dim wt_campo As DataTable
        wt_tabela = New DataTable("tabelas")
        wt_campo = New DataTable("campos")
        ' Both tables must get their columns here before any table or field row is added.
        tabelas_IUD_criar(wt_tabela, wt_campo)

        If wc_operacao = "I" Then
            ' An insert has no key column or key value.
            tabelas_IUD_inserirtabela(wt_tabela, "insert", "mp_contacanal", "", 0)
        Else
            Dim wn_codigo As Integer
            ' The key is read again from the current grid selection at confirm time rather than
            ' kept from Load.
            wn_codigo = frmMP_ContaCanal.tbContaCanal.Rows(wn_linhadev(frmMP_ContaCanal.GridView1))("codigo")
            tabelas_IUD_inserirtabela(wt_tabela, "update", "mp_contacanal", "codigo", wn_codigo)
        End If
        ' Each field row fills only the value slot matching its type name: integer for "Int", text
        ' for "String", boolean for "Bit". The other slots get filler values.
        tabelas_IUD_inserircampo(wt_campo, "mp_contacanal", "descricao", "String", 0, Today, Me.txtDescricao.Text, 0, False)
        tabelas_IUD_inserircampo(wt_campo, "mp_contacanal", "cod_canal", "Int", CInt(Me.cmbCanal.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(wt_campo, "mp_contacanal", "cod_lojaemissaonfe", "Int", wn_codigoemissor, Today, "", 0, False)
        tabelas_IUD_inserircampo(wt_campo, "mp_contacanal", "excluir_string", "String", 0, Today, Me.txtExcluirString.Text, 0, False)
        tabelas_IUD_inserircampo(wt_campo, "mp_contacanal", "automatizarsomenteprioridade", "Bit", 0, Today, "", 0, CBool(Me.optautomatizarsomenteprioridade.EditValue))

        Dim wl_vf As Boolean = True
        Dim wt_ret As New DataTable
        ' With "D" the call goes through WebServiceLocal; any other access type uses a SOAP client
        ' from criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_ret = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wt_tabela, wt_campo, "", "", 0)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim nv_ret As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web
                ' returns.
                nv_ret = criar_obj_web(0)
                wt_ret = nv_ret.atualizar_tabelas_padrao(wn_wregcliente, wt_tabela, wt_campo, "", "", 0)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Any exception from either call ends up as this single connection message.
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row holds a vf success flag and, on failure, the message to show.
        If wt_ret.Rows(0)("vf") = False Then
            erro_comum(wt_ret.Rows(0)("mensagem"))
            Exit Sub
        End If

        wl_confirma = True
        Me.Dispose()

    End Sub

    Private Sub GroupControl6_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        ' Clearing the emitter here makes confirm send the fixed no-emitter value.
        Me.cmbEmissor.EditValue = DBNull.Value
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' The caller sees cancellation through wl_confirma being False.
        wl_confirma = False
        Me.Dispose()
    End Sub

End Class
