' Edits one func_horario record made of a description and three text lines, either as a new record
' or as the row selected in frmFuncHorario's grid. On load it blanks the boxes for operation "I"
' or copies the selected row into them. On confirm it trims and checks the input and describes the
' change with the tabelas_IUD_* helpers. It then sends that change to atualizar_tabelas_padrao,
' locally or through a SOAP client depending on wc_tipoacesso. The shared wc_operacao, wn_linhadev
' and wl_confirma values tie this form to the calling form.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text.Encoding
Imports LordaNor.webLordaNorRetaguarda

Public Class frmFuncHorarioManutencao
    Private Sub frmFuncHorarioManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any value other than "I" is treated as editing, so the grid must have a selected row
        ' before this form opens.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            txtLinha1.Text = ""
            txtLinha2.Text = ""
            txtLinha3.Text = ""
        Else
            With frmFuncHorario.tbHorario.Rows(wn_linhadev(frmFuncHorario.GridView1))
                txtDescricao.Text = .Item("descricao")
                txtLinha1.Text = .Item("linha1")
                txtLinha2.Text = .Item("linha2")
                txtLinha3.Text = .Item("linha3")
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming writes back into the boxes, so a description made only of spaces becomes empty
        ' and is rejected below.
        txtDescricao.Text = Trim(txtDescricao.Text)
        txtLinha1.Text = Trim(txtLinha1.Text)
        txtLinha2.Text = Trim(txtLinha2.Text)
        txtLinha3.Text = Trim(txtLinha3.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim obj_nid_entidade As Integer
        If wc_operacao = "I" Then
            obj_nid_entidade = 0
        Else
            obj_nid_entidade = frmFuncHorario.tbHorario.Rows(wn_linhadev(frmFuncHorario.GridView1)).Item("codigo")
        End If

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)

        ' The key decides between insert and update, not wc_operacao. A new record has key 0 and
        ' is inserted with no key column, while an edited row with codigo 7 becomes an update of
        ' func_horario where codigo = 7.
        If obj_nid_entidade <> 0 Then
            tabelas_IUD_inserirtabela(tbTabelas, "update", "func_horario", "codigo", obj_nid_entidade)
        Else
            tabelas_IUD_inserirtabela(tbTabelas, "insert", "func_horario", "", 0)
        End If

        ' Each column is sent as type String and carries the box's trimmed text.
        tabelas_IUD_inserircampo(tbCampos, "func_horario", "descricao", "String", 0, Today, txtDescricao.Text, 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_horario", "linha1", "String", 0, Today, txtLinha1.Text, 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_horario", "linha2", "String", 0, Today, txtLinha2.Text, 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_horario", "linha3", "String", 0, Today, txtLinha3.Text, 0.0F, False)

        Dim vl_conexaoOK As Boolean = True
        Dim tb_retorno As New DataTable
        ' "D" calls WebServiceLocal directly, and any other value goes through the client from
        ' criar_obj_web(0). Either way an exception only clears vl_conexaoOK, and Finally always
        ' closes the waiting indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                vl_conexaoOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim conexao_Retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                conexao_Retaguarda = criar_obj_web(0)
                tb_retorno = conexao_Retaguarda.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                vl_conexaoOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vl_conexaoOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first returned row holds the outcome; when vf is False, its mensagem is shown and
        ' nothing is saved locally.
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Only edits refresh the grid row in memory, and AcceptChanges marks it as unchanged.
        ' Inserts leave tbHorario untouched here.
        If wc_operacao = "A" Then

            With frmFuncHorario.tbHorario.Rows(wn_linhadev(frmFuncHorario.GridView1))
                .Item("descricao") = txtDescricao.Text
                .Item("linha1") = txtLinha1.Text
                .Item("linha2") = txtLinha2.Text
                .Item("linha3") = txtLinha3.Text
                .AcceptChanges()
            End With
        End If

        ' wl_confirma tells the caller that the save succeeded; cancelling never sets it.
        wl_confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
