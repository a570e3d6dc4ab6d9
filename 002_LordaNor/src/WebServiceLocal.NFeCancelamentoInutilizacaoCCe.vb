' Records NF-e outcomes in the SQL Server database chosen by wn_registro. An inutilização creates
' a new nfe_cabec header. A cancelamento or CCe attaches an event to an existing header, and an
' emission result updates the header, storing link and XML rows only when cstat is 100. Each save
' function first builds its commands, then opens the connection through abrir_cnSQL and runs the
' commands in one transaction. It reports through a one-row dsRetornoWeb retorno table whose vf is
' True only after a commit. Link rows are always inserted before XML rows, because each
' nfe_cabecxml row stores the identity returned by its nfe_cabeclinks insert.
Imports System.Data.SqlClient

Partial Module WebServiceLocal
#Region "WSNotaFiscal"

#Region "NFE-ConsultaWS"

    ''' <summary>
    ''' Creates a header with status 3, then a link row and an XML row that both use tipo 3 and
    ''' point at that header. On success, codigo in the result row is the new header's identity; on
    ''' any failure it is 0.
    ''' </summary>
    Function frmNFE_NotaSalvar_Inutilizacao(wn_registro As Integer, wn_emissor As Integer, wn_serie As Integer, wn_nota As Integer, wc_xmlsat As String, wc_linkpublico As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure (vf False, codigo 0), so every early return or caught
        ' error only needs to fill in the message.
        Dim ln As New dsRetornoWeb.retornoDataTable
        ln.Rows.Add()
        ln.Rows(0)("mensagem") = ""
        ln.Rows(0)("vf") = False
        ln.Rows(0)("codigo") = 0

        Dim c1a As New SqlCommand
        c1a.Connection = cn
        ' The insert and the scope_identity select run as one batch, so ExecuteScalar returns the
        ' identity created by this insert and not one created by a trigger or another session.
        c1a.CommandText = "insert into nfe_cabec (cod_emissor,serie,nota,dtemissao,cod_status,natop,mensagemsefaz) values (@pcod_emissor,@pserie,@pnota,@pdtemissao,@pcod_status,@pnatop,@pmensagemsefaz); select cast(scope_identity() as int)"
        c1a.Parameters.Add("pcod_emissor", SqlDbType.Int)
        c1a.Parameters.Add("pserie", SqlDbType.Int)
        c1a.Parameters.Add("pnota", SqlDbType.Int)
        c1a.Parameters.Add("pdtemissao", SqlDbType.Date)
        c1a.Parameters.Add("pcod_status", SqlDbType.Int)
        c1a.Parameters.Add("pnatop", SqlDbType.VarChar)
        c1a.Parameters.Add("pmensagemsefaz", SqlDbType.VarChar)
        c1a.Parameters("pcod_emissor").Value = wn_emissor
        c1a.Parameters("pserie").Value = wn_serie
        c1a.Parameters("pnota").Value = wn_nota
        ' Today has no time part, which matches the Date parameter type.
        c1a.Parameters("pdtemissao").Value = Today
        c1a.Parameters("pcod_status").Value = 3
        c1a.Parameters("pnatop").Value = "INUTILIZAÇÃO"
        c1a.Parameters("pmensagemsefaz").Value = "Inutilização de número homologado"

        Dim c1c As New SqlCommand
        c1c.Connection = cn
        ' The parameter values are not filled here, because pcod_cabec needs the header identity
        ' that exists only after c1a has run.
        c1c.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link) values (@pdata,@pcod_cabec,@pcod_tipo,@plink); select cast(scope_identity() as int)"
        c1c.Parameters.Add("pdata", SqlDbType.DateTime)
        c1c.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1c.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c1c.Parameters.Add("plink", SqlDbType.VarChar)

        Dim c1e As New SqlCommand
        c1e.Connection = cn
        c1e.CommandText = "insert into nfe_cabecxml (cod_cabec,cod_link,cod_tipo,xmlsat) values (@pcod_cabec,@pcod_link,@pcod_tipo,@pxmlsat)"
        c1e.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1e.Parameters.Add("pcod_link", SqlDbType.Int)
        c1e.Parameters.Add("pcod_tipo", SqlDbType.Int)
        ' A size of -1 maps the parameter to varchar(max), so a long XML document is sent without
        ' being cut to a default length.
        c1e.Parameters.Add("pxmlsat", SqlDbType.VarChar, -1)

        Dim trans As SqlTransaction
        Dim wn_cabec As Integer = 0
        Dim wn_link As Integer = 0

        ' Opening the connection and starting the transaction get their own Try. A connection
        ' failure then returns a fixed message and never reaches Rollback on a transaction that
        ' was never created.
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            ' SqlClient rejects a command on a connection with a pending local transaction unless
            ' the command's Transaction is set, so all three commands are enlisted before any of
            ' them runs.
            c1a.Transaction = trans
            c1e.Transaction = trans
            c1c.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ln.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ln.Rows(0)("vf") = False
            ln.Rows(0)("codigo") = 0
            Return ln
        End Try

        Try
            ' The insert returns the new header's codigo as its scalar result, converted to
            ' Integer.
            wn_cabec = c1a.ExecuteScalar

            ' The order is fixed: header identity, then link identity, then the XML row that
            ' references both.
            c1c.Parameters("pdata").Value = Today
            c1c.Parameters("pcod_cabec").Value = wn_cabec
            c1c.Parameters("pcod_tipo").Value = 3
            c1c.Parameters("plink").Value = wc_linkpublico
            wn_link = c1c.ExecuteScalar

            c1e.Parameters("pcod_cabec").Value = wn_cabec
            c1e.Parameters("pcod_link").Value = wn_link
            c1e.Parameters("pcod_tipo").Value = 3
            c1e.Parameters("pxmlsat").Value = wc_xmlsat
            c1e.ExecuteNonQuery()

            trans.Commit()

            fechar_cn(cn)
            ln.Rows(0)("mensagem") = ""
            ln.Rows(0)("vf") = True
            ' Only this path writes a non-zero codigo, so callers can use it as the identifier of
            ' the inutilização header.
            ln.Rows(0)("codigo") = wn_cabec
        Catch ex As Exception
            ' Rollback can throw too, for example when the connection has already dropped. The
            ' inner Catch then replaces the message from mensagem_erro_comum with a generic
            ' communication message.
            Try
                ' When control reaches here, trans was assigned, because the first Try returns
                ' whenever opening or BeginTransaction fails.
                trans.Rollback()
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ln.Rows(0)("vf") = False
                ln.Rows(0)("codigo") = 0
            Catch exx As Exception
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ln.Rows(0)("vf") = False
                ln.Rows(0)("codigo") = 0
            End Try
        End Try
        Return ln
    End Function

    ''' <summary>
    ''' Marks the existing header wn_codnota with status 4 and the fixed SEFAZ message, then adds a
    ''' link row and an XML row with tipo 2. The result row carries only mensagem and vf; codigo is
    ''' not set here.
    ''' </summary>
    Function frmNFE_NotaSalvar_Cancelamento(wn_registro As Integer, wn_codnota As Integer, wc_xmlsat As String, wc_linkpublico As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ln As New dsRetornoWeb.retornoDataTable
        ln.Rows.Add()
        ln.Rows(0)("mensagem") = ""
        ln.Rows(0)("vf") = False

        Dim c1a As New SqlCommand
        c1a.Connection = cn
        ' ExecuteNonQuery's row count is ignored. If no header has codigo wn_codnota, the update
        ' changes nothing and the link and XML inserts still run and commit.
        c1a.CommandText = "update nfe_cabec set cod_status=@pcod_status,mensagemsefaz=@pmensagemsefaz where codigo=@pcodigo"
        c1a.Parameters.Add("pcod_status", SqlDbType.Int)
        c1a.Parameters.Add("pmensagemsefaz", SqlDbType.VarChar)
        c1a.Parameters.Add("pcodigo", SqlDbType.Int)
        c1a.Parameters("pcod_status").Value = 4
        c1a.Parameters("pmensagemsefaz").Value = "Evento registrado e vinculado a NF-e"
        c1a.Parameters("pcodigo").Value = wn_codnota

        Dim c1b As New SqlCommand
        c1b.Connection = cn
        c1b.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link) values (@pdata,@pcod_cabec,@pcod_tipo,@plink); select cast(scope_identity() as int)"
        c1b.Parameters.Add("pdata", SqlDbType.DateTime)
        c1b.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1b.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c1b.Parameters.Add("plink", SqlDbType.VarChar)
        c1b.Parameters("pdata").Value = Today
        ' The link points straight at wn_codnota because the header already exists, so no header
        ' identity has to be read first.
        c1b.Parameters("pcod_cabec").Value = wn_codnota
        c1b.Parameters("pcod_tipo").Value = 2
        c1b.Parameters("plink").Value = wc_linkpublico

        Dim c2a As New SqlCommand
        c2a.Connection = cn
        c2a.CommandText = "insert into nfe_cabecxml (cod_cabec,cod_link,cod_tipo,xmlsat) values (@pcod_cabec,@pcod_link,@pcod_tipo,@pxmlsat)"
        c2a.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c2a.Parameters.Add("pcod_link", SqlDbType.Int)
        c2a.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c2a.Parameters.Add("pxmlsat", SqlDbType.VarChar, -1)
        ' Every parameter except pcod_link is known in advance; pcod_link is set after c1b returns
        ' the link identity.
        c2a.Parameters("pcod_cabec").Value = wn_codnota
        c2a.Parameters("pcod_tipo").Value = 2
        c2a.Parameters("pxmlsat").Value = wc_xmlsat

        Dim trans As SqlTransaction
        Dim wn_link As Integer = 0

        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            c1a.Transaction = trans
            c2a.Transaction = trans
            c1b.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ln.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ln.Rows(0)("vf") = False
            Return ln
        End Try

        Try
            ' The sequence is status update, link insert, then XML insert. A failure in any of
            ' them rolls back all three.
            c1a.ExecuteNonQuery()
            wn_link = c1b.ExecuteScalar

            c2a.Parameters("pcod_link").Value = wn_link
            c2a.ExecuteNonQuery()

            trans.Commit()

            fechar_cn(cn)
            ln.Rows(0)("mensagem") = ""
            ln.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ln.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ln.Rows(0)("vf") = False
            End Try
        End Try
        Return ln
    End Function

    ''' <summary>
    ''' Adds a correction event to an existing header without changing the header. It inserts a tipo
    ''' 4 link row that stores wn_seq in cceseq, then a tipo 4 XML row tied to that link.
    ''' </summary>
    Function frmNFE_NotaSalvar_CCe(wn_registro As Integer, wn_codnota As Integer, wc_xmlsat As String, wc_linkpublico As String, wn_seq As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ln As New dsRetornoWeb.retornoDataTable
        ln.Rows.Add()
        ln.Rows(0)("mensagem") = ""
        ln.Rows(0)("vf") = False

        Dim c1a As New SqlCommand
        c1a.Connection = cn
        c1a.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link,cceseq) values (@pdata,@pcod_cabec,@pcod_tipo,@plink,@pcceseq); select cast(scope_identity() as int)"
        c1a.Parameters.Add("pdata", SqlDbType.DateTime)
        c1a.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1a.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c1a.Parameters.Add("plink", SqlDbType.VarChar)
        c1a.Parameters.Add("pcceseq", SqlDbType.Int)
        c1a.Parameters("pdata").Value = Today
        c1a.Parameters("pcod_cabec").Value = wn_codnota
        c1a.Parameters("pcod_tipo").Value = 4
        c1a.Parameters("plink").Value = wc_linkpublico
        c1a.Parameters("pcceseq").Value = wn_seq

        Dim c1c As New SqlCommand
        c1c.Connection = cn
        c1c.CommandText = "insert into nfe_cabecxml (cod_cabec,cod_link,cod_tipo,xmlsat) values (@pcod_cabec,@pcod_link,@pcod_tipo,@pxmlsat)"
        c1c.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1c.Parameters.Add("pcod_link", SqlDbType.Int)
        c1c.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c1c.Parameters.Add("pxmlsat", SqlDbType.VarChar, -1)
        c1c.Parameters("pcod_cabec").Value = wn_codnota
        c1c.Parameters("pcod_tipo").Value = 4
        c1c.Parameters("pxmlsat").Value = wc_xmlsat

        Dim trans As SqlTransaction
        Dim wn_link As Integer = 0

        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            ' Only two commands exist on this path, and both are enlisted before either runs.
            c1c.Transaction = trans
            c1a.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ln.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ln.Rows(0)("vf") = False
            Return ln
        End Try

        Try
            ' The link id is returned by its insert and must be known before c1c runs, because
            ' the XML row references it.
            wn_link = c1a.ExecuteScalar

            c1c.Parameters("pcod_link").Value = wn_link
            c1c.ExecuteNonQuery()

            trans.Commit()

            fechar_cn(cn)
            ln.Rows(0)("mensagem") = ""
            ln.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ln.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ln.Rows(0)("vf") = False
            End Try
        End Try
        Return ln
    End Function

    ''' <summary>
    ''' Reads only the first row of tb, which supplies codnota, codstatus, chaveacesso, cstat,
    ''' XMotivo, linkxml and xmlsat; any other rows are ignored. An empty tb throws at the first
    ''' Rows(0) access, before any Try, so the exception goes to the caller.
    ''' </summary>
    Function frmNFE_NotaSalvar_Emissao(wn_registro As Integer, tb As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ln As New dsRetornoWeb.retornoDataTable
        ln.Rows.Add()
        ln.Rows(0)("mensagem") = ""
        ln.Rows(0)("vf") = False

        Dim c1a As New SqlCommand
        c1a.Connection = cn
        ' The header is always updated with the returned status and access key, whatever cstat
        ' holds.
        c1a.CommandText = "update nfe_cabec set cod_status=@pcod_status,chaveacesso=@pchaveacesso,codigosefaz=@pcodigosefaz,mensagemsefaz=@pmensagemsefaz,dtemissao=@pdtemissao where codigo=@pcodigo"
        c1a.Parameters.Add("pcod_status", SqlDbType.Int)
        c1a.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        c1a.Parameters.Add("pcodigosefaz", SqlDbType.VarChar)
        c1a.Parameters.Add("pmensagemsefaz", SqlDbType.VarChar)
        ' dtemissao is overwritten with Today, so the stored DateTime carries a midnight time.
        c1a.Parameters.Add("pdtemissao", SqlDbType.DateTime)
        c1a.Parameters.Add("pcodigo", SqlDbType.Int)
        c1a.Parameters("pcod_status").Value = tb.Rows(0)("codstatus")
        c1a.Parameters("pchaveacesso").Value = tb.Rows(0)("chaveacesso")
        ' The cstat column is stored in codigosefaz and XMotivo in mensagemsefaz.
        c1a.Parameters("pcodigosefaz").Value = tb.Rows(0)("cstat")
        c1a.Parameters("pmensagemsefaz").Value = tb.Rows(0)("XMotivo")
        c1a.Parameters("pdtemissao").Value = Today
        c1a.Parameters("pcodigo").Value = tb.Rows(0)("codnota")

        Dim c1b As New SqlCommand
        c1b.Connection = cn
        ' Built in advance but run only in the cstat = 100 branch below.
        c1b.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link) values (@pdata,@pcod_cabec,@pcod_tipo,@plink); select cast(scope_identity() as int)"
        c1b.Parameters.Add("pdata", SqlDbType.DateTime)
        c1b.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1b.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c1b.Parameters.Add("plink", SqlDbType.VarChar)
        c1b.Parameters("pdata").Value = Today
        c1b.Parameters("pcod_cabec").Value = tb.Rows(0)("codnota")
        c1b.Parameters("pcod_tipo").Value = 1
        c1b.Parameters("plink").Value = tb.Rows(0)("linkxml")

        Dim c2a As New SqlCommand
        c2a.Connection = cn
        c2a.CommandText = "insert into nfe_cabecxml (cod_cabec,cod_link,cod_tipo,xmlsat) values (@pcod_cabec,@pcod_link,@pcod_tipo,@pxmlsat)"
        c2a.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c2a.Parameters.Add("pcod_link", SqlDbType.Int)
        c2a.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c2a.Parameters.Add("pxmlsat", SqlDbType.VarChar, -1)
        c2a.Parameters("pcod_cabec").Value = tb.Rows(0)("codnota")
        c2a.Parameters("pcod_tipo").Value = 1
        c2a.Parameters("pxmlsat").Value = tb.Rows(0)("xmlsat")

        Dim trans As SqlTransaction
        Dim wn_link As Integer = 0

        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            c1a.Transaction = trans
            c2a.Transaction = trans
            c1b.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ln.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ln.Rows(0)("vf") = False
            Return ln
        End Try

        Try
            c1a.ExecuteNonQuery()

            ' For example, with cstat 100 the update, the tipo 1 link and the XML row all commit.
            ' With any other value only the header update commits, and vf is still True.
            If tb.Rows(0)("cstat") = 100 Then
                wn_link = c1b.ExecuteScalar

                ' pcod_link is set only inside the branch, so c2a never runs without the link
                ' identity it references.
                c2a.Parameters("pcod_link").Value = wn_link
                c2a.ExecuteNonQuery()
            End If

            trans.Commit()

            fechar_cn(cn)
            ln.Rows(0)("mensagem") = ""
            ln.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ln.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                ln.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ln.Rows(0)("vf") = False
            End Try
        End Try
        Return ln
    End Function

    ''' <summary>
    ''' Counts the nfe_itens rows whose cod_cabec is wn_codnota, which gives 0 for a note with no
    ''' items.
    ''' </summary>
    Function dsNFE_quantidade_itens(wn_registro As Integer, wn_codnota As Integer) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' 20 is the value returned when the connection or the query fails, so callers cannot tell
        ' a failure from a note that has exactly 20 items.
        Dim ln As Integer = 20

        Dim c1a As New SqlCommand
        c1a.Connection = cn
        c1a.CommandText = "Select count(codigo) as qtditens from nfe_itens where cod_cabec=@pcod_cabec"
        c1a.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c1a.Parameters("pcod_cabec").Value = wn_codnota

        Try
            abrir_cnSQL(cn)
            ' The count comes back as an Object and is converted to Integer on assignment.
            ln = c1a.ExecuteScalar

            fechar_cn(cn)
        Catch ex As Exception
            ' The exception is dropped after closing; the default from above is returned instead.
            fechar_cn(cn)
        End Try

        Return ln
    End Function

#End Region

#End Region

End Module
