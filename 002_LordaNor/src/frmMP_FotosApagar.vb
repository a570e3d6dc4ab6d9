' Shows the up to ten photos stored for the color row currently selected in frmMP_SelecionarCor
' and lets the user delete one. On load it reads that row's model-color code, fetches the product
' rows for that code into tbSKU, and previews each linkimgNN link in its PictureBox. Deleting a
' photo confirms with the user, authenticates with the marketplace, and removes the image link
' from the marketplace for every SKU in tbSKU. Only then does it clear the column in the server
' table modelo_cor_fotos, in the shared tbFotos row and in the PictureBox. Every method re-reads
' the selected row of frmMP_SelecionarCor, so that form's selection must not change while this one
' is open.
Imports DevExpress.XtraBars.Docking2010
Public Class frmMP_FotosApagar
    ''' <summary>
    ''' Model-color code of the selected row. It is the filter for the product query and the key of
    ''' the server update.
    ''' </summary>
    Dim wn_codmodelocor As Integer
    Dim wn_codmodelocormp As Integer
    ''' <summary>
    ''' Product rows for the model color. limpar_imagem later appends one extra row carrying only a
    ''' codbarras value.
    ''' </summary>
    Dim tbSKU As New DataTable
    Private Sub frmMP_FotosApagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.wn_codmodelocor = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("cod_modelocor")
        Me.wn_codmodelocormp = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("codigo")
        ' If the product list cannot be loaded, the form is disposed before any photo is
        ' previewed.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        With frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))
            Rotinas.exibir_aguardando()
            preview_foto(.Item("linkimg01"), PictureBox1)
            preview_foto(.Item("linkimg02"), PictureBox2)
            preview_foto(.Item("linkimg03"), PictureBox3)
            preview_foto(.Item("linkimg04"), PictureBox4)
            preview_foto(.Item("linkimg05"), PictureBox5)
            preview_foto(.Item("linkimg06"), PictureBox6)
            preview_foto(.Item("linkimg07"), PictureBox7)
            preview_foto(.Item("linkimg08"), PictureBox8)
            preview_foto(.Item("linkimg09"), PictureBox9)
            preview_foto(.Item("linkimg10"), PictureBox10)
            Rotinas.fechar_aguardando()
        End With
    End Sub

    ''' <summary>
    ''' Replaces tbSKU with all product rows whose cod_modelocor equals wn_codmodelocor. Returns
    ''' False, after showing a message, when the call throws or the result is empty.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbSKU.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access mode "D" calls WebServiceLocal directly. Any other mode goes through the SOAP
            ' client returned by criar_obj_web(0), which replaces the freshly constructed one.
            If wc_tipoacesso = "D" Then
                tbSKU = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "produto", "*", "codigo", "", "cod_modelocor", Me.wn_codmodelocor)
            Else
                Dim wse As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wse = Rotinas.criar_obj_web(0)
                tbSKU = wse.carrega_cadastro_padrao_int_2order(wn_wregcliente, "produto", "*", "codigo", "", "cod_modelocor", Me.wn_codmodelocor)
            End If

            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbSKU) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the image synchronously from the link. A blank or whitespace-only link, or any load
    ''' failure, leaves the box empty instead of raising. The result is always True.
    ''' </summary>
    Public Function preview_foto(wc_link As String, wc_picuture As System.Windows.Forms.PictureBox) As Boolean
        If Trim(wc_link) = "" Then
            wc_picuture.Image = Nothing
        Else
            Try
                wc_picuture.ImageLocation = wc_link
                wc_picuture.Load()
            Catch ex As System.Exception
                wc_picuture.Image = Nothing
            End Try
        End If
        Return True
    End Function

    Private Sub fraFoto01_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto01.CustomButtonClick
        limpar_imagem(1)
    End Sub
    Private Sub fraFoto02_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto02.CustomButtonClick
        limpar_imagem(2)
    End Sub
    Private Sub fraFoto03_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto03.CustomButtonClick
        limpar_imagem(3)
    End Sub
    Private Sub fraFoto04_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto04.CustomButtonClick
        limpar_imagem(4)
    End Sub
    Private Sub fraFoto05_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto05.CustomButtonClick
        limpar_imagem(5)
    End Sub
    Private Sub fraFoto06_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto06.CustomButtonClick
        limpar_imagem(6)
    End Sub
    Private Sub fraFoto07_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto07.CustomButtonClick
        limpar_imagem(7)
    End Sub
    Private Sub fraFoto08_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto08.CustomButtonClick
        limpar_imagem(8)
    End Sub
    Private Sub fraFoto09_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto09.CustomButtonClick
        limpar_imagem(9)
    End Sub
    Private Sub fraFoto10_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFoto10.CustomButtonClick
        limpar_imagem(10)
    End Sub
    ''' <summary>
    ''' Deletes photo wn_numero (1 to 10). Returns False when the slot has no link, the user
    ''' declines, authentication fails, or any marketplace deletion returns False or throws.
    ''' </summary>
    Public Function limpar_imagem(wn_numero As Integer) As Boolean
        Dim wc_campo, wc_link As String
        wc_link = ""
        wc_campo = "Confirma exclusão da Foto " & Rotinas.strzeron(wn_numero, 2) & " ?"
        ' Reads the current link of the chosen slot. Any number outside 1 to 10 leaves the link
        ' empty, so the function returns False at the next check.
        Select Case wn_numero
            Case Is = 1 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg01")
            Case Is = 2 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg02")
            Case Is = 3 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg03")
            Case Is = 4 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg04")
            Case Is = 5 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg05")
            Case Is = 6 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg06")
            Case Is = 7 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg07")
            Case Is = 8 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg08")
            Case Is = 9 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg09")
            Case Is = 10 : wc_link = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("linkimg10")
        End Select
        If wc_link = "" Then Return False
        If Rotinas.confirma("Excluir", wc_campo) = False Then Return False
        Dim wc_sku As String

        ' Chooses the SKU for the extra row. By default it is the model code. If the old-SKU
        ' setting is on, it is either the row's own skucorantigo (when skuantigo is
        ' "NETV_COR_DIFERENTE") or the fixed skuantigo value.
        wc_sku = stMarketPlace.codmodelo.ToString
        If stMarketPlace.usarskuantigo Then
            If stMarketPlace.skuantigo = "NETV_COR_DIFERENTE" Then
                wc_sku = frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))("skucorantigo")
            Else
                wc_sku = stMarketPlace.skuantigo
            End If
        End If

        ' The appended row makes the loop below also delete the image under this model-level SKU,
        ' besides each product's own codbarras.
        tbSKU.Rows.Add()
        tbSKU.Rows(tbSKU.Rows.Count - 1)("codbarras") = wc_sku
        ' The flag is reset first so that only a successful authentication call can set it True
        ' again.
        stMarketPlace.autenticacao_ok = False

        Call autenticar_pluggto(True, True, False)
        If stMarketPlace.autenticacao_ok = False Then
            Rotinas.mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.")
            Return False
        End If
        Rotinas.exibir_aguardando_marketplace()
        ' Row indexes run from 0 to Count-1. With 3 products plus the appended row, the loop
        ' covers indexes 0 to 3.
        For i As Integer = 0 To tbSKU.Rows.Count - 1
            With tbSKU.Rows(i)
                Try
                    If apagar_imagem_pluggto(.Item("codbarras"), wc_link) = True Then
                        ' A 401 status from a call that returned True means the session expired.
                        ' The code authenticates again, and i -= 1 makes the For loop revisit the
                        ' same row, so that SKU is deleted again with the new session.
                        If stMarketPlace.StatusCode = 401 Then
                            stMarketPlace.autenticacao_ok = False
                            Call autenticar_pluggto(True, True, False)
                            If stMarketPlace.autenticacao_ok = False Then
                                Rotinas.fechar_aguardando()
                                Rotinas.mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.")
                                Return False
                            End If
                            i -= 1
                        End If
                    Else
                        Rotinas.fechar_aguardando()
                        Return False
                    End If
                Catch ex As Exception
                    Rotinas.fechar_aguardando()
                    Rotinas.erro_comum(Err.Description)
                    Return False
                End Try
            End With
        Next
        Rotinas.fechar_aguardando()

        Dim wc_campolink As String
        ' Builds the column name from the slot number, so it must match the linkimg01 to linkimg10
        ' names read in the Select Case above. For photo 3 that is linkimg03.
        wc_campolink = "linkimg" & Rotinas.strzeron(wn_numero, 2)
        ' The local record is cleared only after every SKU has been handled on the marketplace. If
        ' this update fails, tbFotos and the PictureBox keep the old link, yet the function still
        ' returns True.
        If apagar_imagem_lordanor(wn_codmodelocor, wc_campolink) Then
            With frmMP_SelecionarCor.tbFotos.Rows(Rotinas.wn_linhadev(frmMP_SelecionarCor.GridView1))
                ' Clearing the column in the shared tbFotos row keeps frmMP_SelecionarCor in step.
                ' A later click on the same slot then finds an empty link and returns False.
                .Item(wc_campolink) = ""

                Select Case wn_numero
                    Case Is = 1 : PictureBox1.Image = Nothing
                    Case Is = 2 : PictureBox2.Image = Nothing
                    Case Is = 3 : PictureBox3.Image = Nothing
                    Case Is = 4 : PictureBox4.Image = Nothing
                    Case Is = 5 : PictureBox5.Image = Nothing
                    Case Is = 6 : PictureBox6.Image = Nothing
                    Case Is = 7 : PictureBox7.Image = Nothing
                    Case Is = 8 : PictureBox8.Image = Nothing
                    Case Is = 9 : PictureBox9.Image = Nothing
                    Case Is = 10 : PictureBox10.Image = Nothing
                End Select
            End With
            Rotinas.mensagem("Apagar", "Imagem apagada com sucesso.")
        End If
        Return True
    End Function

    ''' <summary>
    ''' Sends a one-table, one-field update to the server. It sets column wc_campolink of
    ''' modelo_cor_fotos, for the row whose cod_modelocor equals wn_codigo, to the empty string
    ''' passed as its value.
    ''' </summary>
    Public Function apagar_imagem_lordanor(ByVal wn_codigo As Integer, ByVal wc_campolink As String) As Boolean
        '===============================================================================
        Dim tbtabelas1 As New DataTable("tabelas")
        Dim tbcampos1 As New DataTable("campos")
        Call tabelas_IUD_criar(tbtabelas1, tbcampos1)
        Call tabelas_IUD_inserirtabela(tbtabelas1, "update", "modelo_cor_fotos", "cod_modelocor", wn_codigo)
        Call tabelas_IUD_inserircampo(tbcampos1, "modelo_cor_fotos", wc_campolink, "String", 0, Today, "", 0, False)
        '===============================================================================
        Dim wvf As Boolean = True
        Dim tbtabelas As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbtabelas = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas1, tbcampos1, "", "", 0)
            Catch ex As Exception
                wvf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wse As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wse = Rotinas.criar_obj_web(0)
                tbtabelas = wse.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas1, tbcampos1, "", "", 0)
            Catch ex As Exception
                wvf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wvf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server reports its outcome in the first row of the returned table. vf False means
        ' the update was refused, and mensagem holds the text shown to the user.
        If tbtabelas.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbtabelas.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function
End Class
