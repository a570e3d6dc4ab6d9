' Loads one employee's record into this form, fetching it either through a local function or a web
' service client depending on the access type. It binds lookup tables from the registration form's
' dataset, then either starts blank fields for an insert or fills the fields and a photo. The Load
' handler calls carrega_dataset first because the photo loaders and the field fill read the
' form-level ds that it replaces. When no photo row exists or loading fails, a placeholder image
' is shown.
Partial Public Class frmFichaFuncionario
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmFichaFuncionario_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Whether the button frame shows comes from a flag on the shared stFuncionario state,
        ' which is set before the form opens.
        fraBotoes.Visible = stFuncionario.verbotoes

        ' The extra-hours frame is shown only for the three listed client registration numbers.
        Select Case wn_registrocliente
            Case 1234567, 2041960, 5001609
                fraHRExtra.Visible = True
            Case Else
                fraHRExtra.Visible = False
        End Select

        ' On failure the form is disposed and the rest of Load is skipped, so no binding runs
        ' against a missing record.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' The lookup lists reuse tables already held by frmCadastroFuncionarios, not the dataset
        ' just fetched.
        With frmCadastroFuncionarios.dsTabelas
            LojaBindingSource.DataSource = .Tables("loja")
            FuncfuncaoBindingSource.DataSource = .Tables("func_funcao")
            FunchorarioBindingSource.DataSource = .Tables("func_horario")
            FunctipoBindingSource.DataSource = .Tables("func_tipo")
            FuncstatusBindingSource.DataSource = .Tables("func_status")
            AsexoBindingSource.DataSource = .Tables("a_sexo")
            AecivilBindingSource.DataSource = .Tables("a_ecivil")
            FuncescolaridadeBindingSource.DataSource = .Tables("func_escolaridade")
        End With

        carrega_combo_tipo_logradouro(cmbTipoLogradouro)

        ' Operation "I" starts a new record, so fields are initialized and no photo is loaded.
        If stFuncionario.operacao = "I" Then
            iniciar_campos()
        Else
            If stDigital.arquivosonline = True Then
                Me.Text = "Ficha do Funcionário - (Online)"
                carrega_foto_funcionario_online()
            Else
                Me.Text = "Ficha do Funcionário"
                carrega_foto_funcionario()
            End If
            preencher_campos()
        End If

    End Sub

    Function carrega_dataset() As Boolean

        ds.Tables.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls the fetch function directly; any other value goes through the
            ' client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                ds = frmFichaFuncionario_carregarficha(wn_wregcliente, stFuncionario.codigo)
            Else
                Dim wslordanor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wslordanor = criar_obj_web(0)
                ds = wslordanor.frmFichaFuncionario_carregarficha(wn_wregcliente, stFuncionario.codigo)
            End If
            fechar_aguardando()

            ' A dataset with no tables is reported as a server failure.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            FunccadastroBindingSource.DataSource = ds.Tables("func_cadastro")
            CpcontacorrenteBindingSource.DataSource = ds.Tables("cp_contacorrente")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Function carrega_foto_funcionario() As Boolean

        verifica_nomes_pastas_digitais()

        ' An empty folder setting means no photo folder is configured, so the placeholder is used.
        If stDigital.pasta_funcionarios = "" Then
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If

        If ds.Tables("func_foto").Rows.Count = 0 Then
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If

        Dim wnome_arquivo$

        With ds.Tables("func_foto").Rows(0)
            ' The file name is "F", then the code formatted by strzeron to width 10, then a dot
            ' and the trimmed extension.
            wnome_arquivo = "F" & strzeron(.Item("codigo"), 10) & "." & Trim(.Item("extensao"))
        End With

        ' Load errors are swallowed, leaving the picture box unchanged, and the method still
        ' returns True.
        Try
            pctLogoImp.Load(stDigital.pasta_funcionarios + "\" + wnome_arquivo)
        Catch ex As Exception
        End Try

        Return True

    End Function

    Function carrega_foto_funcionario_online() As Boolean

        If ds.Tables("func_foto").Rows.Count = 0 Then
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If

        ' If authentication fails, the method returns False without setting any image.
        If AutenticarGoogleDrive(True) = False Then
            Return False
        End If

        Dim wnome_arquivo As String
        Dim wextensao As String
        Dim wendereco_temp As String

        With ds.Tables("func_foto").Rows(0)

            wextensao = Trim(.Item("extensao"))

            wnome_arquivo = "F" & strzeron(.Item("codigo"), 10) & "." & wextensao

            ' The download goes to a fixed temp name under the current directory, so each call
            ' overwrites the previous file.
            wendereco_temp = CurDir() + "\tempdigital\tempfuncionario001." & wextensao

        End With

        Dim fiinf As New IO.FileInfo(wendereco_temp)

        If DownloadGoogleDrive(wnome_arquivo, wendereco_temp) = True Then
            Try
                ' The bitmap is built from an in-memory copy of the bytes, so the file is not held
                ' open and can be deleted right after.
                Dim wbyte() As Byte = retorna_byte(wendereco_temp)
                Dim mstream As New IO.MemoryStream(wbyte)
                Dim bm As New Bitmap(mstream)
                pctLogoImp.Image = bm
                Try
                    fiinf.Delete()
                Catch ex As Exception
                End Try
            Catch ex As Exception
                erro_comum(Err.Description)
                pctLogoImp.Image = My.Resources.fotovazio2
                Return False
            End Try
        Else
            pctLogoImp.Image = My.Resources.fotovazio2
            Return False
        End If

        Return True

    End Function

End Class
