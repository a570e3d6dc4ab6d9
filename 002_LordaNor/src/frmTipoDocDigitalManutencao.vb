''' <summary>
''' Edits a digital document type record through a dialog. On load it shows the mandatory option
''' only for tipo 3, and it starts with empty fields for "I" or copies them from the row selected in
''' frmTipoDocDigital otherwise. Confirm builds table and field descriptors for an insert or update
''' on digital_tipodoc and sends them to atualizar_tabelas_padrao, using WebServiceLocal when
''' wc_tipoacesso is "D" or a retaguarda SOAP client otherwise. It then checks the returned status
''' row. The caller must set wc_operacao and stDigital before the form loads.
''' </summary>
Public Class frmTipoDocDigitalManutencao
    Private Sub frmTipoDocDigitalManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Tipo 1 and 2 hide the mandatory frame and tipo 3 shows it; any other value leaves the
        ' designer's visibility.
        Select Case stDigital.tipo
            Case 1, 2 : fraObrigatorio.Visible = False
            Case 3 : fraObrigatorio.Visible = True
        End Select

        ' Every operation other than "I" reads the grid's selected row, so a row must be selected
        ' in frmTipoDocDigital.GridView1.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            optObrigatorio.EditValue = False
        Else
            With frmTipoDocDigital.tbTipoDoc.Rows(wn_linhadev(frmTipoDocDigital.GridView1))
                txtDescricao.Text = .Item("descricao")
                optObrigatorio.EditValue = .Item("obrigatorio")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        '------------------------------------------------------------------------------------------------------
        txtDescricao.Text = Trim$(txtDescricao.Text)
        '------------------------------------------------------------------------------------------------------
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim tbt As New DataTable("tabelas")
        Dim tbc As New DataTable("campos")
        Dim wn_codtuda As Integer
        Dim vf As Boolean
        Dim wtabela As DataTable

        ' tbt holds the target table and action, and tbc holds one entry per column with its type
        ' and value.
        tabelas_IUD_criar(tbt, tbc)
        If wc_operacao = "I" Then
            wn_codtuda = 0
            ' An insert has no key field and code 0, and its tipo comes from stDigital; an update
            ' keys on codigo and leaves tipo unchanged.
            tabelas_IUD_inserirtabela(tbt, "insert", "digital_tipodoc", "", 0)
            tabelas_IUD_inserircampo(tbc, "digital_tipodoc", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            tabelas_IUD_inserircampo(tbc, "digital_tipodoc", "tipo", "Int", stDigital.tipo, Today, "", 0, False)
            tabelas_IUD_inserircampo(tbc, "digital_tipodoc", "obrigatorio", "Bit", 0, Today, "", 0, optObrigatorio.EditValue)
        Else
            wn_codtuda = frmTipoDocDigital.tbTipoDoc.Rows(wn_linhadev(frmTipoDocDigital.GridView1)).Item("codigo")
            tabelas_IUD_inserirtabela(tbt, "update", "digital_tipodoc", "codigo", wn_codtuda)
            tabelas_IUD_inserircampo(tbc, "digital_tipodoc", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            tabelas_IUD_inserircampo(tbc, "digital_tipodoc", "obrigatorio", "Bit", 0, Today, "", 0, optObrigatorio.EditValue)
        End If
        '----------------------------------------------------------------------------------------------------------------------------------------------------------------
        vf = True
        wtabela = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Any exception only clears vf, so one message covers every failure after the wait
                ' indicator is closed.
                wtabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbt, tbc, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim oRetagarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created with New is replaced by the one returned from
                ' criar_obj_web(0).
                oRetagarda = criar_obj_web(0)
                wtabela = oRetagarda.atualizar_tabelas_padrao(wn_wregcliente, tbt, tbc, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports success in column vf of the first returned row; when it is False, its
        ' mensagem is shown and the form stays open.
        If wtabela.Rows(0).Item("vf") = False Then
            erro_comum(wtabela.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        '------------------------------------------------------------------------------------------------------
        If wc_operacao = "A" Then
            With frmTipoDocDigital.tbTipoDoc.Rows(wn_linhadev(frmTipoDocDigital.GridView1))
                .Item("descricao") = txtDescricao.Text
                .Item("obrigatorio") = optObrigatorio.EditValue
                .AcceptChanges()
            End With
        End If

        ' wl_confirma is set only on this success path; cancelling disposes the form without
        ' touching it.
        wl_confirma = True
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
