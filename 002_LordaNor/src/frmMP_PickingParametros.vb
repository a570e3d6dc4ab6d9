' Loads one row of picking parameters from the server, shows its eight values in option editors,
' and writes them back as a single update. Both loading and saving go through WebServiceLocal when
' wc_tipoacesso is "D" and through a SOAP client otherwise, with a waiting indicator around each
' call. The load handler needs carrega_dataset to succeed before it reads row 0. The confirm
' handler builds table and field descriptors, sends them, and closes the form only when the
' reply's "vf" flag is true.
Imports DevExpress.ChartRangeControlClient.Core
Imports DevExpress.XtraEditors

Public Class frmMP_PickingParametros
    ''' <summary>
    ''' Holds the parameter row; each load replaces the whole table with the server's result.
    ''' </summary>
    Dim tbParametros As New DataTable
    Private Sub frmMP_PickingParametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On failure the form is disposed before row 0 is read, since the table may have no rows.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


        ' Only the first row is used; any later rows are ignored.
        With tbParametros.Rows(0)

            optRativo.EditValue = .Item("r_ativo")
            optRimpressao.EditValue = .Item("r_impressao")
            optRstatus.EditValue = .Item("r_mudastatus")

            optLAtivo.EditValue = .Item("l_ativo")
            optLimpressao.EditValue = .Item("l_impressao")
            optLstatus.EditValue = .Item("l_mudastatus")

            optRrecusa.EditValue = .Item("r_recusa")
            optLrecusa.EditValue = .Item("l_recusa")

        End With
    End Sub

    ''' <summary>
    ''' Returns True only when the server gave back a non-empty table; an empty result or an
    ''' exception is reported through erro_comum and gives False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        tbParametros.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_pickparametros", "codigo")

            Else

                Dim wobj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobj = criar_obj_web(0)

                tbParametros = wobj.carrega_cadastro_padrao(wn_wregcliente, "mp_pickparametros", "codigo")

            End If

            fechar_aguardando()

            If tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
            Else
                carrega_dataset = True
            End If


        Catch ex As Exception

            ' The indicator is also closed on the exception path so it does not stay open after an
            ' error.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False

        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' One table names the target table and the operation, and the other lists each field with
        ' its type and value.
        Dim x_tabelaparam As New DataTable("tabelas")
        Dim x_camposparam As New DataTable("campos")
        tabelas_IUD_criar(x_tabelaparam, x_camposparam)

        tabelas_IUD_inserirtabela(x_tabelaparam, "update", "mp_pickparametros", "", 0)

        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "r_ativo", "Bit", 0, Today, "", 0, optRativo.EditValue)
        ' Int fields carry their value in the fifth argument with False as the last, while Bit
        ' fields carry it in the last argument with 0 in the fifth.
        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "r_impressao", "Int", optRimpressao.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "r_mudastatus", "Bit", 0, Today, "", 0, optRstatus.EditValue)

        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "l_ativo", "Bit", 0, Today, "", 0, optLAtivo.EditValue)
        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "l_impressao", "Int", optLimpressao.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "l_mudastatus", "Bit", 0, Today, "", 0, optLstatus.EditValue)

        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "r_recusa", "Bit", 0, Today, "", 0, optRrecusa.EditValue)
        tabelas_IUD_inserircampo(x_camposparam, "mp_pickparametros", "l_recusa", "Bit", 0, Today, "", 0, optLrecusa.EditValue)

        ' Stays True unless a server call throws; the exception text is dropped and shown as a
        ' connection failure below.
        Dim wobjtbret As Boolean = True

        Dim wobjtab As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wobjtab = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, x_tabelaparam, x_camposparam, "", "", 0)
            Catch ex As Exception
                wobjtbret = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim wobjws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjws = criar_obj_web(0)

                wobjtab = wobjws.atualizar_tabelas_padrao(wn_wregcliente, x_tabelaparam, x_camposparam, "", "", 0)
            Catch ex As Exception
                wobjtbret = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wobjtbret = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Row 0 of the reply holds the success flag "vf" and, on failure, a "mensagem" text; the
        ' form stays open so the values are not lost.
        If wobjtab.Rows(0).Item("vf") = False Then
            erro_comum(wobjtab.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without sending anything to the server.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub


End Class
