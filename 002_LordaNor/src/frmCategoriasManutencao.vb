' Form that edits one category record: description, approximate taxes, points and a default NCM.
' On load, when wc_operacao is "I" the fields start empty or zero; otherwise they are filled from
' the row selected in frmCategorias. On confirm, the fields are validated and sent to
' frmCategoriasManutencao_IU, either on WebServiceLocal or through a web client, depending on
' wc_tipoacesso. On success with "A", the grid row is updated in place, wl_confirma is set and the
' form is disposed.
Imports System.ServiceModel.Description
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.Utils.Frames
Imports System.Management
Imports System.Windows.Forms

Public Class frmCategoriasManutencao

    Private Sub frmCategoriasManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dr As DataRow
        Dim li_linha As Int32

        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            CalcEdit1.Value = 0
            SpinEdit1.Value = 0
            txtNCM.Text = ""
        Else
            ' The index from wn_linhadev is used directly on tbCategoria, so it must match that
            ' table's row order.
            li_linha = wn_linhadev(frmCategorias.GridView1)
            dr = frmCategorias.tbCategoria.Rows(li_linha)

            txtDescricao.Text = CStr(dr("descricao"))
            CalcEdit1.Value = CDec(dr("tributos_aproximados"))
            SpinEdit1.Value = CDec(dr("pontos"))
            txtNCM.Text = CStr(dr("ncmpadrao"))

            dr = Nothing

        End If

        ' Points can only be edited when the first parameters row enables controle_pontos.
        SpinEdit1.Enabled = frmCategorias.tbParametros.Rows(0)("controle_pontos")
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click


        Dim wt_Dados_por_metodo As New System.Data.DataTable
        Dim dr As DataRow
        Dim li_linha As Int32
        Dim ln_categoria As Int32
        Dim lb_dados_metodo As Boolean

        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da categoria.")
            txtDescricao.Focus()
        ElseIf CalcEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o valor aproximado dos tributos.")
            CalcEdit1.Focus()
        ElseIf txtNCM.Text = "" Then
            mensagem("Atenção!", "O NCM Padrão para a categoria deve ser informado.")
            txtNCM.Focus()
        ElseIf validar_ncm(txtNCM.Text) = False Then
            mensagem("Atenção!", "O NCM Padrão informado não é válido.")
            txtNCM.Focus()
        Else

            If wc_operacao = "I" Then
                ' Code 0 is sent for "I"; for any other operation the selected row's codigo is
                ' sent.
                ln_categoria = 0
            Else
                li_linha = wn_linhadev(frmCategorias.GridView1)
                dr = frmCategorias.tbCategoria.Rows(li_linha)
                ln_categoria = CInt(dr("codigo"))
                dr = Nothing
            End If


            ' Any exception in either call path clears this flag, which separates a connection
            ' failure from a refusal reported by the service.
            lb_dados_metodo = True
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    wt_Dados_por_metodo = WebServiceLocal.frmCategoriasManutencao_IU(wn_wregcliente, ln_categoria, txtDescricao.Text, CalcEdit1.Value, SpinEdit1.Value, txtNCM.Text)
                Catch ex As Exception
                    lb_dados_metodo = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim fwo_ServidorWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ' The client actually used is the one returned by criar_obj_web(0).
                    fwo_ServidorWeb = criar_obj_web(0)
                    wt_Dados_por_metodo = fwo_ServidorWeb.frmCategoriasManutencao_IU(wn_wregcliente, ln_categoria, txtDescricao.Text, CalcEdit1.Value, SpinEdit1.Value, txtNCM.Text)
                Catch ex As Exception
                    lb_dados_metodo = False
                Finally
                    fechar_aguardando()
                End Try
            End If

            If lb_dados_metodo = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The service answers with a table whose first row has a flag vf and a text
                ' mensagem that is shown when vf is False.
                If wt_Dados_por_metodo.Rows(0)("vf") = False Then
                    erro_comum(CStr(wt_Dados_por_metodo.Rows(0)("mensagem")))
                Else

                    If wc_operacao = "A" Then
                        li_linha = wn_linhadev(frmCategorias.GridView1)
                        dr = frmCategorias.tbCategoria.Rows(li_linha)
                        dr("descricao") = txtDescricao.Text
                        dr("tributos_aproximados") = CalcEdit1.Value
                        dr("pontos") = SpinEdit1.Value
                        dr("ncmpadrao") = txtNCM.Text
                        ' AcceptChanges leaves the local row unchanged, since the server already
                        ' holds the saved values.
                        dr.AcceptChanges()
                        dr = Nothing
                    End If

                    ' wl_confirma is set only on this success path; cancelling disposes the form
                    ' without setting it.
                    wl_confirma = True
                    Me.Dispose()
                End If
            End If

        End If


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
