' Shows the detail of one stored repositorio_nfe record, identified by
' VariaveisPublicas.stRepositorioXML.codigo. On Load the address labels and info memo are blanked,
' then carregar_dataset queues four select requests (prod, dup, info, emitente) and sends them
' through WebServiceLocal or a SOAP client, depending on the access type. Prod and dup rows are
' bound to binding sources, and the first info and emitente rows fill the memo and labels. A
' failed load, or the exit link, disposes the form.
Imports DevExpress.XtraEditors

Public Class frmRepositorioNFE_Detalhes

    Private Sub frmRepositorioNFE_Detalhes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Blanking first keeps design-time text from showing when the info or emitente table comes
        ' back with no rows.
        memoInfo.Text = ""
        lblCEP.Text = ""
        lblTipo.Text = ""
        lblLogradouro.Text = ""
        lblNumero.Text = ""
        lblComplemento.Text = ""
        lblBairro.Text = ""
        lblCidade.Text = ""
        lblEstado.Text = ""
        lblIBGE.Text = ""
        lblIE.Text = ""
        ' carregar_dataset has already reported the error when it returns False, so Load only
        ' disposes the form.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Until a server call replaces it, ds stays an empty but non-null DataSet.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    Public Function carregar_dataset() As Boolean
        Dim dtsel As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable
        ' Each request reads all columns where cod_cabec equals the current record's code. The
        ' table name passed here is the name later looked up in ds.Tables(...).
        Rotinas.inserir_pedido_select(dtsel, "repositorio_nfe_prod", "repositorio_nfe_prod", "*", "cod_cabec", VariaveisPublicas.stRepositorioXML.codigo, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dtsel, "repositorio_nfe_dup", "repositorio_nfe_dup", "*", "cod_cabec", VariaveisPublicas.stRepositorioXML.codigo, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dtsel, "repositorio_nfe_info", "repositorio_nfe_info", "*", "cod_cabec", VariaveisPublicas.stRepositorioXML.codigo, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(dtsel, "repositorio_nfe_emitente", "repositorio_nfe_emitente", "*", "cod_cabec", VariaveisPublicas.stRepositorioXML.codigo, "", 0, "codigo", "", "")
        Try
            Call Rotinas.exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal. Any other value uses the client
            ' returned by criar_obj_web(0), which replaces the object created on the next line.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, dtsel)
            Else
                Dim wss As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = Rotinas.criar_obj_web(0)
                ds = wss.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, dtsel)
            End If
            Call Rotinas.fechar_aguardando()
            ' A result with no tables is treated as a failed server load.
            If ds.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            RepositorionfeprodBindingSource.DataSource = ds.Tables("repositorio_nfe_prod")
            RepositorionfedupBindingSource.DataSource = ds.Tables("repositorio_nfe_dup")
            ' Only the first info row and the first emitente row are shown.
            If ds.Tables("repositorio_nfe_info").Rows.Count <> 0 Then
                memoInfo.Text = ds.Tables("repositorio_nfe_info").Rows(0).Item("infcpl").ToString()
            End If
            If ds.Tables("repositorio_nfe_emitente").Rows.Count <> 0 Then
                With ds.Tables("repositorio_nfe_emitente").Rows(0)
                    lblCEP.Text = .Item("cep").ToString()
                    lblTipo.Text = .Item("tipologradouro").ToString()
                    lblLogradouro.Text = .Item("logradouro").ToString()
                    lblNumero.Text = .Item("numero").ToString()
                    lblComplemento.Text = .Item("complemento").ToString()
                    lblBairro.Text = .Item("bairro").ToString()
                    lblCidade.Text = .Item("cidade").ToString()
                    lblEstado.Text = .Item("estado").ToString()
                    lblIBGE.Text = .Item("cidadeibge").ToString()
                    lblIE.Text = .Item("ie").ToString()

                End With
            End If


            Return True
        Catch ex As Exception
            ' Any exception is shown to the user and turned into False, which makes Load dispose
            ' the form.
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
