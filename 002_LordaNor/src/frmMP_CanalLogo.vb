' Lets the user view, replace or clear the logo of the channel selected in frmMP_Canal's grid,
' then sends the result to a server. On load, the channel code and description are taken from the
' grid's current row, and the stored logo bytes are decoded into the picture box. txtLogoImp holds
' the pending action: empty means nothing chosen yet, "X" means clear the logo, and any other text
' is the path of a new image file. Saving first turns that state into wo_logo through
' consiste_logo, then calls salvar_logo, and closes the form only when the server reports success.
Imports System.Data.SqlClient
Imports System.IO

Public Class frmMP_CanalLogo
    Private wn_codigocanal As Integer
    Private wo_logo As Object
    Private Sub frmMP_CanalLogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The code and the description both come from the row that Rotinas.wn_linhadev returns for
        ' the parent form's grid.
        wn_codigocanal = frmMP_Canal.tbCanal.Rows(Rotinas.wn_linhadev(frmMP_Canal.GridView1))("codigo")
        LabelControl6.Text = frmMP_Canal.tbCanal.Rows(Rotinas.wn_linhadev(frmMP_Canal.GridView1))("descricao")
        carregar_logo()
        ' With this field cleared, Save refuses to run until the user picks a file or presses the
        ' clear button.
        txtLogoImp.Text = ""
    End Sub
    Public Function carregar_logo() As Boolean
        Try
            ' A missing, DBNull or undecodable logo raises an exception, and the Catch leaves the
            ' picture empty, so the result is True in every case.
            Dim img As Byte() = frmMP_Canal.tbCanal.Rows(Rotinas.wn_linhadev(frmMP_Canal.GridView1))("logo")
            Dim ms As New IO.MemoryStream(img)
            Dim ab As New Bitmap(ms)
            pctLogo80x30.Image = ab
        Catch ex As Exception
            pctLogo80x30.Image = Nothing
            pctLogo80x30.Refresh()
        End Try
        Return True
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        ' The last folder used is kept on frmMP_Canal, so it is still there the next time this
        ' form opens.
        If frmMP_Canal.wc_ultimapasta = "" Then
            OpenFileDialog1.InitialDirectory = "c:\"
        Else
            OpenFileDialog1.InitialDirectory = frmMP_Canal.wc_ultimapasta
        End If

        OpenFileDialog1.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.PNG;*.bmp;*.jpg;*.gif;*.png)"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        ' FileName was reset to empty just above, so cancelling the dialog leaves the form
        ' unchanged.
        If OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If
        Me.pctLogo80x30.Load(OpenFileDialog1.FileName)
        Me.txtLogoImp.Text = OpenFileDialog1.FileName
        frmMP_Canal.wc_ultimapasta = RotinasTexto.conteudo_linha_antestexto(OpenFileDialog1.FileName, OpenFileDialog1.SafeFileName, False)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' consiste_logo fills wo_logo; if it were skipped, salvar_logo would send whatever value
        ' wo_logo held before.
        If Not consiste_logo() Then
            Exit Sub
        End If
        If salvar_logo(wn_codigocanal) = True Then
            Me.Dispose()
        End If
    End Sub
    Public Function salvar_logo(wn_codigo As Integer) As Boolean
        Dim vf As Boolean = True
        Dim tb As New DataTable
        ' Access type "D" calls the local WebServiceLocal wrapper; any other value goes through
        ' the SOAP client from Rotinas.criar_obj_web(0). Both send the same arguments.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tb = WebServiceLocal.frmMP_CanalLogoAtualiza(VariaveisPublicas.wn_wregcliente, wn_codigo, wo_logo)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tb = ws.frmMP_CanalLogoAtualiza(VariaveisPublicas.wn_wregcliente, wn_codigo, wo_logo)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        ' vf is False only when one of the calls above threw an exception.
        If Not vf Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server replies with a table whose first row carries a success flag (vf) and a
        ' message to show.
        If tb.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If
        Return True
    End Function
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        'Limpar Logo
        pctLogo80x30.Image = Nothing
        ' "X" is the marker that makes consiste_logo send DBNull.Value.
        Me.txtLogoImp.Text = "X"
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
    Public Function consiste_logo() As Boolean
        If Trim(Me.txtLogoImp.Text) = "" Then
            Rotinas.mensagem("Atenção!", "Selecione o logotipo antes de salvar.")
            Return False
        End If
        Dim vb_arquivo As FileInfo
        If Trim(Me.txtLogoImp.Text) <> "" And Trim(Me.txtLogoImp.Text) <> "X" Then
            'verificar se existe o arquivo
            vb_arquivo = New FileInfo(Trim(Me.txtLogoImp.Text))
            If vb_arquivo.Exists = False Then
                Rotinas.mensagem("Atenção!", "O arquivo selecionado para logotipo não foi encontrado. Selecione outro arquivo.")
                Return False
            End If
            wo_logo = retorna_byte(Me.txtLogoImp.Text)
        ElseIf Trim(Me.txtLogoImp.Text) = "X" Then
            ' Sending DBNull.Value to the server stands for the removed logo.
            wo_logo = DBNull.Value
        End If
        Return True
    End Function
    Public Function retorna_byte(ByVal wc_nomearquivo) As System.Object
        Dim filestream As New System.IO.FileStream(wc_nomearquivo, FileMode.Open, FileAccess.Read)
        Dim localfileinfo As New System.IO.FileInfo(wc_nomearquivo)
        Dim filelength As Long = localfileinfo.Length
        ' Convert.ToInt32 throws for files larger than Int32.MaxValue bytes.
        Dim tamanho As Long = Convert.ToInt32(filelength)
        ' The upper bound is the length minus one. A 2048-byte file gives indices 0 to 2047, and
        ' an empty file gives an empty array.
        Dim bytedata(CInt(tamanho) - 1) As Byte
        filestream.Read(bytedata, 0, CInt(tamanho))
        filestream.Close()
        Return bytedata
    End Function
End Class
