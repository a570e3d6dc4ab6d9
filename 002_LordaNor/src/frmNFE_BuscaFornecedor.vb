' Lets the user search suppliers by part of their name and pick one as the NF-e destination. Enter
' in the text box or the button runs the search, which fetches rows through WebServiceLocal when
' wc_tipoacesso is "D" and otherwise through the SOAP client, then binds them to the grid.
' Selecting a row copies its fields into stNFEDestino, adds a phone number from a separate query,
' sets confirma and disposes the form. The tbfornecedor table is shared by loading and selection,
' so row lookups depend on the last successful load.
Imports DevExpress.XtraEditors

Public Class frmNFE_BuscaFornecedor
    ''' <summary>
    ''' Replaced by each search result and read back by row index through wn_linhadev(GridView1)
    ''' when a supplier is selected.
    ''' </summary>
    Dim tbfornecedor As New DataTable

    Private Sub frmNFE_BuscaFornecedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        filtrar_parte_nome_fornecedor()
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            filtrar_parte_nome_fornecedor()
        End If

    End Sub


    Function filtrar_parte_nome_fornecedor()
        ' Blank or whitespace-only text skips the query, so the grid keeps whatever rows it showed
        ' before.
        If Trim(TextEdit1.Text) = "" Then
            Return False
        End If
        ' The trimmed text is written back, so "  Silva " is both shown and searched as "Silva".
        TextEdit1.Text = Trim(TextEdit1.Text)
        carrega_dataset_partenome(TextEdit1.Text)
        Return True
    End Function

    Function carrega_dataset_partenome(wc_partenome As String) As Boolean
        ' Clearing first means a failed search leaves the previously bound table empty instead of
        ' showing stale suppliers.
        tbfornecedor.Rows.Clear()
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbfornecedor = WebServiceLocal.dsNFE_fornecedor_partenome(wn_wregcliente, wc_partenome)
            Else
                Dim objweb As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objweb = criar_obj_web(0)
                tbfornecedor = objweb.dsNFE_fornecedor_partenome(wn_wregcliente, wc_partenome)
            End If
            ' The wait indicator is closed before any error message so the message is not hidden
            ' behind it.
            fechar_aguardando()
            ' An empty result counts as a server failure; the binding source is left unchanged and
            ' False is returned.
            If tb_Vazia(tbfornecedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            BuscafornecedorBindingSource.DataSource = tbfornecedor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' The DBNull test must come before the Trim check below, because converting DBNull to
        ' String for Trim would throw.
        If IsDBNull(tbfornecedor.Rows(wn_linhadev(GridView1))("logradouro")) Then
            mensagem("Atenção!", "Fornecedor sem dados cadastrados.")
            Exit Sub
        End If

        If Trim(tbfornecedor.Rows(wn_linhadev(GridView1))("logradouro")) = "" Then
            mensagem("Atenção!", "Fornecedor sem dados cadastrados.")
            Exit Sub
        End If


        ' Looked up before filling stNFEDestino; any lookup failure yields an empty phone rather
        ' than stopping the selection.
        Dim wc_telfornecedor As String = retorna_telefone_fornecedor(tbfornecedor.Rows(wn_linhadev(GridView1))("cod_fornecedor"))
        stNFEDestino.confirma = True
        With tbfornecedor.Rows(wn_linhadev(GridView1))
            ' codigo is always reset to 0 here rather than read from the row.
            stNFEDestino.codigo = 0
            stNFEDestino.codpessoa = .Item("cod_pessoa")
            stNFEDestino.razao = .Item("razao")
            ' Fields read through ToString turn DBNull into an empty string.
            stNFEDestino.cnpj = .Item("cnpj").ToString()
            stNFEDestino.ie = .Item("ie").ToString()
            stNFEDestino.cpf = .Item("cpf").ToString()
            stNFEDestino.rg = .Item("rg").ToString()
            stNFEDestino.cep = .Item("cep").ToString()
            stNFEDestino.tipologradouro = .Item("tipologradouro").ToString()
            stNFEDestino.logradouro = .Item("logradouro")
            stNFEDestino.numero = .Item("numero").ToString()
            stNFEDestino.complemento = .Item("complemento").ToString()
            stNFEDestino.bairro = .Item("bairro").ToString()
            stNFEDestino.cidade = .Item("cidade").ToString()
            stNFEDestino.estado = .Item("estado").ToString()
            stNFEDestino.cidadeibge = .Item("cidadeibge").ToString()
            stNFEDestino.email = .Item("email").ToString()
            stNFEDestino.fone = wc_telfornecedor
        End With
        ' Disposing ends the dialog; the caller reads the filled stNFEDestino afterwards.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Describes a one-table SELECT through the six DataTables consumed by
    ''' select_tabelas_padrao_unica, filtering fornecedor_fone by supplier code and returning only
    ''' the telefone column.
    ''' </summary>
    Function retorna_telefone_fornecedor(wn_codfornecedor As Int32) As String
        Dim wc_telefoneultimo As String = ""

        Dim tbTabelas_Select As New DataTable("tabelas")
        Dim tbCampos_Select As New DataTable("campos")
        Dim tbJoin_Select As New DataTable("join")
        Dim tbWhere_Select As New DataTable("where")
        Dim tbOrder_Select As New DataTable("order")
        Dim tbGroup_Select As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas_Select, tbCampos_Select, tbJoin_Select, tbWhere_Select, tbOrder_Select, tbGroup_Select)

        tabelas_SELECT_inserirtabela(tbTabelas_Select, "fornecedor_fone", "fornecedor_fone", 0)
        tabelas_SELECT_inserircampos(tbCampos_Select, "fornecedor_fone", "fornecedor_fone.telefone")
        ' Compares cod_fornecedor as an Int with "=".
        tabelas_SELECT_inserirwhere(tbWhere_Select, "fornecedor_fone", "cod_fornecedor", "Int", wn_codfornecedor, Today, "", 0.0F, False, "=")

        Dim tbretorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbretorno = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_Select, tbCampos_Select, tbWhere_Select, tbJoin_Select, tbOrder_Select, tbGroup_Select)
            Else
                Dim objweb As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objweb = criar_obj_web(0)
                tbretorno = objweb.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_Select, tbCampos_Select, tbWhere_Select, tbJoin_Select, tbOrder_Select, tbGroup_Select)
            End If

            fechar_aguardando()

            ' Both an empty table and a table with zero rows give an empty phone.
            If tb_Vazia(tbretorno) Then
                fechar_aguardando()
                Return ""
            End If
            If tbretorno.Rows.Count = 0 Then
                fechar_aguardando()
                Return ""
            End If
            fechar_aguardando()
            ' Only the first returned row is used; no ordering is set, so with several phones the
            ' server decides which one comes first.
            wc_telefoneultimo = tbretorno.Rows(0)("telefone")

        Catch ex As Exception
            ' Exceptions are swallowed here so that a phone lookup never blocks selecting a
            ' supplier.
            fechar_aguardando()
            wc_telefoneultimo = ""
        End Try


        Return wc_telefoneultimo

    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the dialog without touching stNFEDestino, so confirma keeps whatever value it
        ' already had.
        Me.Dispose()
    End Sub
End Class
