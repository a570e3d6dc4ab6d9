' The model's photos: the digital-document screen on the photo folder, files named M + model code.
Public Class frmDigitalFotos
    Inherits frmDigitalPagar

    ''' <summary>
    ''' Runs before the base Load, so only the window's name and title change; the folder, listing,
    ''' preview and buttons all come from frmDigitalPagar.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.Name = "frmDigitalFotos"
        Me.Text = "Fotos do Modelo"
    End Sub

    ''' <summary>
    ''' The base Load calls this in place of the base version before any listing. Only this model's
    ''' files are shown, those whose names start with "M" and strzeron(cod_modelo, 10).
    ''' </summary>
    Protected Overrides Sub definir_pasta()
        wc_pasta = stDigital.pasta_fotos
        wc_prefixo = "M" & strzeron(stModelo.cod_modelo, 10)
    End Sub

    ' Modelos e Fotos shows "Tem Foto" from the model's row in digital_fotos.
    Protected Overrides Sub registrar_arquivos()
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbcampos)
        ' The model's digital_fotos row is always deleted first. It is re-inserted only when
        ' listar_arquivos has just found at least one file with the prefix, so the table follows
        ' the folder after each add or delete.
        tabelas_IUD_inserirtabela(tbTabelas, "delete", "digital_fotos", "cod_modelo", stModelo.cod_modelo)
        If stDigital.temfoto Then
            tabelas_IUD_inserirtabela(tbTabelas, "insert", "digital_fotos", "", 0)
            tabelas_IUD_inserircampo(tbcampos, "digital_fotos", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False)
        End If
        Dim vTb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                vTb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbcampos, "", "", 0)
            Else
                Dim WebServiceSQL As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceSQL = criar_obj_web(0)
                vTb = WebServiceSQL.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbcampos, "", "", 0)
            End If
            fechar_aguardando()
            ' The first result row carries vf and mensagem, and a False vf shows the server's
            ' message. A result with no rows throws and is reported through the Catch.
            If vTb.Rows(0).Item("vf") = False Then erro_comum(vTb.Rows(0).Item("mensagem"))
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

End Class
