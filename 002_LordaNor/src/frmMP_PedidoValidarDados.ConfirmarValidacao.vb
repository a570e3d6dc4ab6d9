' Checks the billing and shipping data typed for the order selected in the orders grid, sends it
' to the server as one packed row, and on success copies the same values back into that grid row.
' The confirm handler first calls valida_dados, which trims the text boxes in place and checks
' required fields, formats and lengths, stopping at the first failure with a message and focus on
' the field. The handler then fills a one-row DataTable, calls either a local routine or a SOAP
' client depending on the access type, and reads the verdict from the first row of the reply. Each
' lookup of the order row goes through Rotinas.wn_linhadev on the orders grid, so all of them
' assume the same selection. The form is disposed on a successful confirm or on cancel, and
' otherwise stays open.
Partial Public Class frmMP_PedidoValidarDados
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Validation runs first because it also trims the text boxes, so both the server row and the
    ''' local row receive the trimmed values.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not valida_dados() Then Exit Sub

        ' The order key and its current status come from the mp_pedido row that
        ' Rotinas.wn_linhadev picks from the grid; the same lookup is repeated for the write-back
        ' and the cod_contafull check.
        Dim wn_codigo As Integer = CInt(frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(Rotinas.wn_linhadev(frmMP_Pedidos.GridView1))("codigo"))
        Dim wn_statusde As Integer = CInt(frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(Rotinas.wn_linhadev(frmMP_Pedidos.GridView1))("cod_status"))
        ' Target status is always sent to the server, but it is copied into the local row only
        ' when the validation type is not 2.
        Dim wn_statuspara As Integer = 2


        ' Single-row payload; the address, name and document columns use the same names as the
        ' mp_pedido columns written back on success, so a field added here has to be added in both
        ' places.
        Dim pai As New DataTable("pai")

        pai.Columns.Add("codigo", GetType(Integer))
        pai.Columns.Add("tipofatura", GetType(String))

        pai.Columns.Add("cod_usuario", GetType(Integer))
        pai.Columns.Add("cod_statusde", GetType(Integer))
        pai.Columns.Add("cod_statuspara", GetType(Integer))

        pai.Columns.Add("fcpf", GetType(String))
        pai.Columns.Add("fnome", GetType(String))
        pai.Columns.Add("fendereco", GetType(String))
        pai.Columns.Add("fnumero", GetType(String))
        pai.Columns.Add("fcomplemento", GetType(String))
        pai.Columns.Add("fbairro", GetType(String))
        pai.Columns.Add("fcidade", GetType(String))
        pai.Columns.Add("festado", GetType(String))
        pai.Columns.Add("fcep", GetType(String))
        pai.Columns.Add("fibge", GetType(Integer))
        pai.Columns.Add("enome", GetType(String))
        pai.Columns.Add("eendereco", GetType(String))
        pai.Columns.Add("enumero", GetType(String))
        pai.Columns.Add("ecomplemento", GetType(String))
        pai.Columns.Add("ebairro", GetType(String))
        pai.Columns.Add("ecidade", GetType(String))
        pai.Columns.Add("eestado", GetType(String))
        pai.Columns.Add("ecep", GetType(String))
        pai.Columns.Add("cnpj", GetType(String))
        pai.Columns.Add("ie", GetType(String))

        ' Rows.Add() with no arguments creates the one row that every assignment below reaches as
        ' Rows(0).
        pai.Rows.Add()

        pai.Rows(0)("codigo") = wn_codigo
        pai.Rows(0)("tipofatura") = opttipofatura.EditValue
        pai.Rows(0)("cod_usuario") = stUsuario.codigo
        pai.Rows(0)("cod_statusde") = wn_statusde
        pai.Rows(0)("cod_statuspara") = wn_statuspara

        ' "F" sends the CPF and the person-name box; any other value is treated as a company and
        ' sends the company-name box, CNPJ and IE, and the columns of the other kind are blanked.
        If wc_pessoa = "F" Then
            pai.Rows(0)("fcpf") = txtfcpf.Text
            pai.Rows(0)("fnome") = txtfnome.Text
            pai.Rows(0)("cnpj") = ""
            pai.Rows(0)("ie") = ""
        Else
            pai.Rows(0)("fcpf") = ""
            pai.Rows(0)("fnome") = txtfnomej.Text
            pai.Rows(0)("cnpj") = txtCNPJ.Text
            pai.Rows(0)("ie") = txtIE.Text
        End If

        pai.Rows(0)("fendereco") = txtfendereco.Text
        pai.Rows(0)("fnumero") = txtfnumero.Text
        pai.Rows(0)("fcomplemento") = txtfcomplemento.Text
        pai.Rows(0)("fbairro") = txtfbairro.Text
        pai.Rows(0)("fcidade") = txtfcidade.Text
        pai.Rows(0)("festado") = txtfestado.Text
        pai.Rows(0)("fcep") = txtfcep.Text
        ' valida_dados rejects zero here, except when lblFull is visible, where all checks are
        ' skipped.
        pai.Rows(0)("fibge") = spfibge.Value
        pai.Rows(0)("enome") = txtenome.Text
        pai.Rows(0)("eendereco") = txteendereco.Text
        pai.Rows(0)("enumero") = txtenumero.Text
        pai.Rows(0)("ecomplemento") = txtecomplemento.Text
        pai.Rows(0)("ebairro") = txtebairro.Text
        pai.Rows(0)("ecidade") = txtecidade.Text
        pai.Rows(0)("eestado") = txteestado.Text
        pai.Rows(0)("ecep") = txtecep.Text

        ' True only when stMarketPlace.tipovalidacaodados is 2; it is passed to the server and,
        ' when True, skips the local status change and the automation step below.
        Dim wl_tipovalidacaodados As Boolean = False
        If stMarketPlace.tipovalidacaodados = 2 Then wl_tipovalidacaodados = True

        ' Starts True and is cleared by any exception from either call, so every server error
        ' shows the same connection message; dt stays empty until a call returns.
        Dim wl_conectar_servidor As Boolean = True
        Dim dt As New DataTable

        ' "D" calls WebServiceLocal directly; every other access type uses the SOAP client. In
        ' both paths Finally closes the waiting indicator, even when the call throws.
        Select Case wc_tipoacesso
            Case "D"
                Try
                    exibir_aguardando()
                    dt = WebServiceLocal.frmMP_ValidarDadosPedido(wn_wregcliente, wl_tipovalidacaodados, pai)

                Catch ex As Exception
                    wl_conectar_servidor = False
                Finally
                    fechar_aguardando()
                End Try
            Case Else
                Try
                    exibir_aguardando()

                    ' The new instance is replaced on the next line by the client that
                    ' criar_obj_web(0) returns.
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    dt = ws.frmMP_ValidarDadosPedido(wn_wregcliente, wl_tipovalidacaodados, pai)

                Catch ex As Exception
                    wl_conectar_servidor = False

                Finally
                    fechar_aguardando()
                End Try

        End Select

        If Not wl_conectar_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply must have at least one row with a boolean vf and a text mensagem; when vf is
        ' False the server's message is shown and the form stays open for correction.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
        Else
            ' The grid's bound row receives the values that were sent, so the orders list shows
            ' them without a reload.
            Dim dr As DataRow = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(Rotinas.wn_linhadev(frmMP_Pedidos.GridView1))
            dr.Item("tipofatura") = opttipofatura.EditValue

            If Not wl_tipovalidacaodados Then
                dr.Item("cod_status") = wn_statuspara
            End If

            If wc_pessoa = "F" Then
                dr.Item("fcpf") = txtfcpf.Text
                dr.Item("fnome") = txtfnome.Text
                dr.Item("cnpj") = ""
                dr.Item("ie") = ""
            Else
                dr.Item("fcpf") = ""
                dr.Item("fnome") = txtfnomej.Text
                dr.Item("cnpj") = txtCNPJ.Text
                dr.Item("ie") = txtIE.Text
            End If

            dr.Item("fendereco") = txtfendereco.Text
            dr.Item("fnumero") = txtfnumero.Text
            dr.Item("fcomplemento") = txtfcomplemento.Text
            dr.Item("fbairro") = txtfbairro.Text
            dr.Item("fcidade") = txtfcidade.Text
            dr.Item("festado") = txtfestado.Text
            dr.Item("fcep") = txtfcep.Text
            dr.Item("fibge") = spfibge.Value
            dr.Item("enome") = txtenome.Text
            dr.Item("eendereco") = txteendereco.Text
            dr.Item("enumero") = txtenumero.Text
            dr.Item("ecomplemento") = txtecomplemento.Text
            dr.Item("ebairro") = txtebairro.Text
            dr.Item("ecidade") = txtecidade.Text
            dr.Item("eestado") = txteestado.Text
            dr.Item("ecep") = txtecep.Text

            ' Set only on this success path, before the form is disposed.
            stMarketPlace.confirmapedido = True

            If Not wl_tipovalidacaodados Then
                ' Automation runs only when the validation type is not 2 and the marketplace is
                ' advanced; wl_contafull is True when the order row has a non-null cod_contafull.
                If stMarketPlace.marketplaceavancado Then
                    Dim wl_contafull As Boolean = False
                    If Not IsDBNull(frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(Rotinas.wn_linhadev(frmMP_Pedidos.GridView1))("cod_contafull")) Then
                        wl_contafull = True
                    End If

                    automatizar_pedidos_markeplace(wn_codigo, wl_contafull, opttipofatura.EditValue)
                End If
            End If

            ' Reached only after the server accepts; every earlier exit leaves the form open.
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Trims the name, address, CNPJ and IE boxes in place before any check, so a value of only
    ''' spaces counts as empty.
    ''' </summary>
    Public Function valida_dados() As Boolean
        txtfnome.Text = Trim(txtfnome.Text)
        txtfendereco.Text = Trim(txtfendereco.Text)
        txtfnumero.Text = Trim(txtfnumero.Text)
        txtfcomplemento.Text = Trim(txtfcomplemento.Text)
        txtfbairro.Text = Trim(txtfbairro.Text)
        txtfcidade.Text = Trim(txtfcidade.Text)
        txtfestado.Text = Trim(txtfestado.Text)
        txtfcep.Text = Trim(txtfcep.Text)

        txtenome.Text = Trim(txtenome.Text)
        txteendereco.Text = Trim(txteendereco.Text)
        txtenumero.Text = Trim(txtenumero.Text)
        txtecomplemento.Text = Trim(txtecomplemento.Text)
        txtebairro.Text = Trim(txtebairro.Text)
        txtecidade.Text = Trim(txtecidade.Text)
        txteestado.Text = Trim(txteestado.Text)
        txtecep.Text = Trim(txtecep.Text)

        txtfnomej.Text = Trim(txtfnomej.Text)
        txtCNPJ.Text = Trim(txtCNPJ.Text)
        txtIE.Text = Trim(txtIE.Text)

        ' When lblFull is visible, only the trimming above takes effect and every check below is
        ' skipped.
        If lblFull.Visible Then
            Return True
        End If

        ' Checks stop at the first failure; each shows a message, puts focus on the field and
        ' returns False. A company also needs a non-empty IE.
        If wc_pessoa = "F" Then
            If txtfnome.Text = "" Then
                mensagem("Atenção!", "Informe o nome do cliente para faturamento.")
                txtfnome.Focus()
                Return False
            End If

            If Not Valida_CPF(txtfcpf.Text) Then
                mensagem("Atenção!", "CPF inválido")
                txtfcpf.Focus()
                Return False
            End If
        Else
            If txtfnomej.Text = "" Then
                mensagem("Atenção!", "Informe a Razão Social do nome do cliente para faturamento.")
                txtfnomej.Focus()
                Return False
            End If

            If Not Valida_CNPJ(txtCNPJ.Text) Then
                mensagem("Atenção!", "CNPJ inválido")
                txtCNPJ.Focus()
                Return False
            End If

            If txtIE.Text = "" Then
                mensagem("Atenção!", "Informe a Inscrição Estadual do nome do cliente para faturamento.")
                txtIE.Focus()
                Return False
            End If
        End If

        ' Only the length is checked after trimming: "01310-100" has 9 characters and passes,
        ' while "01310100" has 8 and fails.
        If Len(txtfcep.Text) <> 9 Then
            mensagem("Atenção!", "CEP de faturamento em formato inválido.")
            txtfcep.Focus()
            Return False
        End If

        If txtfendereco.Text = "" Then
            mensagem("Atenção!", "Informe o endereço do cliente para faturamento.")
            txtfendereco.Focus()
            Return False
        End If

        If txtfnumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do endereço do cliente para faturamento.")
            txtfnumero.Focus()
            Return False
        End If

        If txtfbairro.Text = "" Then
            mensagem("Atenção!", "Informe o bairro do cliente para faturamento.")
            txtfbairro.Focus()
            Return False
        End If

        If txtfcidade.Text = "" Then
            mensagem("Atenção!", "Informe a cidade do cliente para faturamento.")
            txtfcidade.Focus()
            Return False
        End If

        If txtfestado.Text = "" Then
            mensagem("Atenção!", "Informe o estado do cliente para faturamento.")
            txtfestado.Focus()
            Return False
        End If

        If spfibge.Value = 0 Then
            mensagem("Atenção!", "Código da Cidade do IBGE inválido.")
            spfibge.Focus()
            Return False
        End If

        ' The shipping checks mirror the billing ones but have no IBGE code check and no length
        ' limits.
        If txtenome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do cliente para envio.")
            txtenome.Focus()
            Return False
        End If
        If Len(txtecep.Text) <> 9 Then
            mensagem("Atenção!", "CEP de envio em formato inválido.")
            txtecep.Focus()
            Return False
        End If
        If txteendereco.Text = "" Then
            mensagem("Atenção!", "Informe o endereço do cliente para envio.")
            txteendereco.Focus()
            Return False
        End If
        If txtenumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do endereço do cliente para envio.")
            txtenumero.Focus()
            Return False
        End If
        If txtebairro.Text = "" Then
            mensagem("Atenção!", "Informe o bairro do cliente para envio.")
            txtebairro.Focus()
            Return False
        End If
        If txtecidade.Text = "" Then
            mensagem("Atenção!", "Informe a cidade do cliente para envio.")
            txtecidade.Focus()
            Return False
        End If
        If txteestado.Text = "" Then
            mensagem("Atenção!", "Informe o estado do cliente para envio.")
            txteestado.Focus()
            Return False
        End If

        ' Length limits apply only to billing fields: 60 for the name or company name and the
        ' street, 10 for the number, 150 for the complement, 40 for the district and city.
        If wc_pessoa = "F" Then
            If Not verifica_limite(txtfnome, 60, "Nome do Cliente de Faturamento") Then Return False
        Else
            If Not verifica_limite(txtfnomej, 60, "Razão Social do Cliente de Faturamento") Then Return False
        End If

        If Not verifica_limite(txtfendereco, 60, "Logradouro de Faturamento") Then Return False
        If Not verifica_limite(txtfnumero, 10, "Númento do Endereço de Faturamento") Then Return False
        If Not verifica_limite(txtfcomplemento, 150, "Complemento do Endereço de Faturamento") Then Return False
        If Not verifica_limite(txtfbairro, 40, "Bairro do Endereço de Faturamento") Then Return False
        If Not verifica_limite(txtfcidade, 40, "Cidade do Endereço de Faturamento") Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Fails only when the trimmed text is longer than the limit: with a limit of 60, a
    ''' 60-character name passes and a 61-character one fails. The limit is shown with "n0"
    ''' formatting, and focus moves to the box.
    ''' </summary>
    Public Function verifica_limite(wc_texto As DevExpress.XtraEditors.TextEdit, wn_limite As Integer, wc_campo As String) As Boolean
        If Len(wc_texto.Text) > wn_limite Then
            Rotinas.mensagem("Atenção!", wc_campo & " deve ter no máximo " & Format(wn_limite, "n0") & " caracteres.")
            wc_texto.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Closes without changing the grid row or stMarketPlace.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
