' Configures the folder paths of a digital filing feature. On load, a parameter table is fetched
' from the server, and flags in its first row hide three of the folder pickers. The pastadigital
' table is then read from pastadigital.xml in the current directory, or seeded with one blank row
' when the file is absent. Save writes that table back to the same file. If the fetch fails, the
' form disposes itself before use.
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography
Imports System.IO
Imports DevExpress.XtraReports.UI

Public Class frmPastaDigital

    ''' <summary>
    ''' Filled by carregar_dataset; Load reads only Rows(0), so an empty result must be rejected
    ''' before Load touches it.
    ''' </summary>
    Dim tbDigitalParametros As New DataTable
    Dim wl_botaosalvar As Boolean  'controla o enable e visable dos botoes

    Private Sub frmPastaDigital_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed fetch has already shown its message, so the form just disposes itself without
        ' showing.
        If Not carregar_dataset() Then
            Me.Dispose()
        Else

            wl_botaosalvar = False
            ' faz o show das tabelas que tem acesso.
            With tbDigitalParametros.Rows(0)
                ' A True flag hides the matching picker; ButtonEdit4 and ButtonEdit5 have no flag
                ' and stay visible.
                ButtonEdit1.Visible = Not (.Item("flagfotos"))
                ButtonEdit2.Visible = Not (.Item("flagpagar"))
                ButtonEdit3.Visible = Not (.Item("flagfuncionarios"))
                wl_botaosalvar = True
            End With

            If wl_botaosalvar = True Then

                Try
                    Dim arquivo As New FileInfo(CurDir() & "\pastadigital.xml")

                    ' Clearing first ensures the table holds only the file's rows rather than
                    ' adding them to earlier ones.
                    DsLocal.pastadigital.Rows.Clear()
                    If arquivo.Exists = True Then
                        DsLocal.pastadigital.ReadXml(CurDir() & "\pastadigital.xml")
                    Else
                        ' Seeds exactly one row and accepts it, so a first run still has a row to
                        ' edit and save.
                        DsLocal.pastadigital.Rows.Add()
                        DsLocal.pastadigital.AcceptChanges()
                    End If

                    ' Runs on the table whether it came from the file or from the seeded row.
                    verifica_corrige_pastadigital_xml(DsLocal.pastadigital)

                Catch ex As Exception
                    ' Any read error disables Save, so the unread file is not overwritten with an
                    ' empty or partial table.
                    erro_comum(Err.Description)
                    wl_botaosalvar = False
                End Try


                cmdSalvar.Enabled = wl_botaosalvar

            Else

                cmdSalvar.Enabled = False

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the server returned a non-empty parameter table; every failure shows
    ''' a message and returns False.
    ''' </summary>
    Public Function carregar_dataset()

        tbDigitalParametros.Rows.Clear()
        Try

            exibir_aguardando()
            ' Access type "D" uses the local web service; any other value goes through the SOAP
            ' client from criar_obj_web(0).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbDigitalParametros = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "digital_parametros", "codigo")
            Else
                Dim wsLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsLordaNor = criar_obj_web(0)
                tbDigitalParametros = wsLordaNor.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "digital_parametros", "codigo")

            End If
            fechar_aguardando()

            If tb_Vazia(tbDigitalParametros) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            ' The wait indicator must also close here, or it stays on screen after an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub ButtonEdit1_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.Properties.ButtonClick
        ' Each picker starts at C: and writes back only on OK; Cancel leaves the editor's value
        ' unchanged.
        FolderBrowserDialog1.SelectedPath = "C:"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ButtonEdit1.EditValue = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    Private Sub ButtonEdit2_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit2.Properties.ButtonClick
        FolderBrowserDialog1.SelectedPath = "C:"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ButtonEdit2.EditValue = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ButtonEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit3.Properties.ButtonClick
        FolderBrowserDialog1.SelectedPath = "C:"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ButtonEdit3.EditValue = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ButtonEdit4_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit4.Properties.ButtonClick
        FolderBrowserDialog1.SelectedPath = "C:"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ButtonEdit4.EditValue = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ButtonEdit5_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit5.Properties.ButtonClick
        FolderBrowserDialog1.SelectedPath = "C:"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ButtonEdit5.EditValue = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Writes to the same current-directory path that Load read from, then closes the form.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        DsLocal.pastadigital.WriteXml(CurDir() & "\pastadigital.xml")
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without writing, so changes made in the form are not saved to the file.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub
End Class
