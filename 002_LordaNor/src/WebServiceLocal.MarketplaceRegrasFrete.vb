' Database routines over the mp_ tables, grouped into writers and readers. The writers are
' frmMP_AtribuirRegras, frmMP_LancarFretePedidosInternos and frmMP_Auto_StatusConferidoLoja, and
' they share one pattern. Each opens a connection through abrir_cnSQL, starts one transaction and
' enlists every command in it. It then runs one parameterized statement per input row, commits and
' closes, and reports the outcome in a one-row table with mensagem and vf columns. The readers
' fill a DataTable or DataSet through SqlDataAdapter, and on any error they hand back an emptied
' structure instead of throwing.
Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Writes cod_regra for each row of tbCanal, tbContaCanal and tbContaFull into mp_canal,
    ''' mp_contacanal and mp_contafull, matching on codigo. A cod_regra of 0 clears the column to
    ''' NULL instead of storing 0. Every update across the three tables runs in one transaction, so
    ''' a failing row undoes the rows already written.
    ''' </summary>
    Public Function frmMP_AtribuirRegras(wn_registro As Integer, tbCanal As DataTable, tbContaCanal As DataTable, tbContaFull As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' vf starts False, so any early return reports failure unless the commit below is reached.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim x As Integer
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "update mp_canal set cod_regra=@pcod_regra where codigo=@pcodigo"
        cm1.Parameters.Add("pcod_regra", SqlDbType.Int)
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "update mp_contacanal set cod_regra=@pcod_regra where codigo=@pcodigo"
        cm2.Parameters.Add("pcod_regra", SqlDbType.Int)
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "update mp_contafull set cod_regra=@pcod_regra where codigo=@pcodigo"
        cm3.Parameters.Add("pcod_regra", SqlDbType.Int)
        cm3.Parameters.Add("pcodigo", SqlDbType.Int)
        ' These clearing commands exist so that a 0 from the caller becomes SQL NULL rather than
        ' rule code 0.
        Dim cmRemoveRegraCanal As New SqlCommand
        cmRemoveRegraCanal.Connection = cn
        cmRemoveRegraCanal.CommandText = "update mp_canal set cod_regra=null where codigo=@pcodigo"
        cmRemoveRegraCanal.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmRemoveRegraCanal2 As New SqlCommand
        cmRemoveRegraCanal2.Connection = cn
        cmRemoveRegraCanal2.CommandText = "update mp_contacanal set cod_regra=null where codigo=@pcodigo"
        cmRemoveRegraCanal2.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmRemoveRegraCanal3 As New SqlCommand
        cmRemoveRegraCanal3.Connection = cn
        cmRemoveRegraCanal3.CommandText = "update mp_contafull set cod_regra=null where codigo=@pcodigo"
        cmRemoveRegraCanal3.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim tr As SqlTransaction
        ' Opening the connection and starting the transaction sit in their own Try. A connection
        ' failure returns a fixed message before any update runs.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            ' SqlClient refuses to execute a command on a connection with a pending local
            ' transaction unless the command's Transaction is set. Every command used below
            ' therefore has to be enlisted here.
            cm1.Transaction = tr
            cm2.Transaction = tr
            cm3.Transaction = tr
            cmRemoveRegraCanal.Transaction = tr
            cmRemoveRegraCanal2.Transaction = tr
            cmRemoveRegraCanal3.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            For x = 0 To tbCanal.Rows.Count - 1
                Dim row = tbCanal.Rows(x)
                ' Example: a row with codigo 5 and cod_regra 0 runs "set cod_regra=null where
                ' codigo=5". A row with cod_regra 3 instead runs cm1, which sets 3 on codigo 5.
                If row("cod_regra") = 0 Then
                    cmRemoveRegraCanal.Parameters("pcodigo").Value = row("codigo")
                    cmRemoveRegraCanal.ExecuteNonQuery()
                Else
                    cm1.Parameters("pcod_regra").Value = row("cod_regra")
                    cm1.Parameters("pcodigo").Value = row("codigo")
                    cm1.ExecuteNonQuery()
                End If
            Next
            For x = 0 To tbContaCanal.Rows.Count - 1
                Dim row = tbContaCanal.Rows(x)
                If row("cod_regra") = 0 Then
                    cmRemoveRegraCanal2.Parameters("pcodigo").Value = row("codigo")
                    cmRemoveRegraCanal2.ExecuteNonQuery()
                Else
                    cm2.Parameters("pcod_regra").Value = row("cod_regra")
                    cm2.Parameters("pcodigo").Value = row("codigo")
                    cm2.ExecuteNonQuery()
                End If
            Next
            For x = 0 To tbContaFull.Rows.Count - 1
                Dim row = tbContaFull.Rows(x)
                If row("cod_regra") = 0 Then
                    cmRemoveRegraCanal3.Parameters("pcodigo").Value = row("codigo")
                    cmRemoveRegraCanal3.ExecuteNonQuery()
                Else
                    cm3.Parameters("pcod_regra").Value = row("cod_regra")
                    cm3.Parameters("pcodigo").Value = row("codigo")
                    cm3.ExecuteNonQuery()
                End If
            Next
            ' vf becomes True only after the commit for all three tables has succeeded.
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            ' The nested Try covers a rollback that itself throws, for example on a lost
            ' connection. In that case the generic communication message replaces the formatted
            ' error.
            Try
                tr.Rollback()
                fechar_cn(cn)
                ' mensagem_erro_comum receives the message of the original failure, not of the
                ' rollback.
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Returns the mp_contacanal rows whose cod_canal equals wn_codcanal and whose descricao equals
    ''' wc_contacanal. The connection is never opened here; SqlDataAdapter.Fill opens a closed
    ''' connection and closes it again itself.
    ''' </summary>
    Public Function frmMP_AutoTipoDirecionamentoContaCanal(wn_registro As Integer, wn_codcanal As Integer, wc_contacanal As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select * from mp_contacanal where cod_canal = @pcod_canal and descricao=@pdescricao"
        cm.Parameters.Add("pcod_canal", SqlDbType.Int)
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters("pcod_canal").Value = wn_codcanal
        cm.Parameters("pdescricao").Value = wc_contacanal
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' On failure the columns are cleared, so the caller gets a table named "retorno" with
            ' no columns rather than an exception.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Replaces the whole contents of mp_fretepedidointerno with the rows of tbFaixas, each giving
    ''' faixainicio, faixafinal and valorfrete. The delete and the inserts share one transaction, so
    ''' a failing insert restores the previous rows. An empty tbFaixas commits an empty table with
    ''' vf True.
    ''' </summary>
    Public Function frmMP_LancarFretePedidosInternos(wn_registro As Integer, tbFaixas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim x As Integer
        Dim cmdelete As New SqlCommand
        cmdelete.Connection = cn
        cmdelete.CommandText = "delete from mp_fretepedidointerno"
        Dim cminsert As New SqlCommand
        cminsert.Connection = cn
        cminsert.CommandText = "insert into mp_fretepedidointerno (faixainicio,faixafinal,valorfrete) values (@pfaixainicio,@pfaixafinal,@pvalorfrete)"
        cminsert.Parameters.Add("pfaixainicio", SqlDbType.Decimal)
        cminsert.Parameters.Add("pfaixafinal", SqlDbType.Decimal)
        cminsert.Parameters.Add("pvalorfrete", SqlDbType.Decimal)
        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdelete.Transaction = tr
            cminsert.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            ' The delete has no where clause and must run before the inserts, otherwise the new
            ' ranges would be added on top of the old ones.
            cmdelete.ExecuteNonQuery()
            For x = 0 To tbFaixas.Rows.Count - 1
                Dim row = tbFaixas.Rows(x)
                ' Values are copied from the row as they are; no check is made here that
                ' faixainicio is below faixafinal or that ranges do not overlap.
                cminsert.Parameters("pfaixainicio").Value = row("faixainicio")
                cminsert.Parameters("pfaixafinal").Value = row("faixafinal")
                cminsert.Parameters("pvalorfrete").Value = row("valorfrete")
                cminsert.ExecuteNonQuery()
            Next
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Sets conferidoloja=1 on mp_pedido for each codigo listed in tbPedidos, all in one
    ''' transaction. An empty tbPedidos commits nothing and still returns vf True. A repeated codigo
    ''' simply updates the same order again.
    ''' </summary>
    Public Function frmMP_Auto_StatusConferidoLoja(wn_registro As Integer, tbPedidos As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update mp_pedido set conferidoloja=1 where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            For x As Integer = 0 To tbPedidos.Rows.Count - 1
                Dim row = tbPedidos.Rows(x)
                ' Only the codigo column of each input row is read; other columns are ignored.
                cm.Parameters("pcodigo").Value = row("codigo")
                cm.ExecuteNonQuery()
            Next
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Loads, into tables prepared by criar_tabela, the orders with cod_status 14 and picking_ok 0
    ''' whose channel has naofazerpicking 0. It also loads their items and the item quantity summed
    ''' per order. If any of the three fills fails, all tables are removed from the DataSet.
    ''' </summary>
    Public Function frmMP_CarregaPedidosPicking(wn_registro As Integer, wn_codloja As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("mp_pedido", ds)
        criar_tabela("mp_pedidoitem", ds)
        criar_tabela("mp_qtditens", ds)
        Dim da As SqlDataAdapter
        Dim whereloja As String = ""
        ' wn_codloja 0 means no store filter. Any other value appends a cod_lojaacao condition to
        ' all three queries, and the value travels as a parameter rather than as text.
        If wn_codloja <> 0 Then
            whereloja = " and mp_pedido.cod_lojaacao =@plojaacao "
        End If
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' 600 seconds, applied to each of the three selects.
        cm.CommandTimeout = 600
        ' The left join keeps orders that have no nfe_cabec match, with nota NULL. qtditens and
        ' cormultipla come back as constant 0 columns, while the real per-order quantity is loaded
        ' separately into mp_qtditens.
        cm.CommandText = "select mp_pedido.*, mp_pedido.codigo as codigo2, mp_canal.logo, nfe_cabec.nota, cast(0 as int) as qtditens, cast(0 as int) as cormultipla from  mp_pedido  inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo  left join nfe_cabec on mp_pedido.cod_notavenda=nfe_cabec.codigo where mp_canal.naofazerpicking=0 and mp_pedido.cod_status=14 and mp_pedido.picking_ok=0 " + whereloja + "order by mp_pedido.dtcompra"
        If wn_codloja <> 0 Then
            ' Each command gets its own plojaacao parameter because one SqlParameter cannot belong
            ' to two commands' collections.
            cm.Parameters.Add("plojaacao", SqlDbType.Int)
            cm.Parameters("plojaacao").Value = wn_codloja
        End If
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandTimeout = 600
        ' The items query repeats the order filter through joins on mp_pedido and mp_canal, so it
        ' returns exactly the items of the orders loaded above. The inner joins to produto, modelo
        ' and marca drop any item lacking one of those matches.
        cm2.CommandText = "select mp_pedidoitem.*, produto.codproprio, modelo.descricao as descricao_modelo, marca.descricao as descricao_marca from  mp_pedidoitem  inner join produto on mp_pedidoitem.cod_produto=produto.codigo inner join mp_pedido on mp_pedidoitem.cod_pedido=mp_pedido.codigo inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo inner join modelo on mp_pedidoitem.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo where mp_canal.naofazerpicking=0 and mp_pedido.cod_status=14 and mp_pedido.picking_ok=0 " + whereloja + "order by mp_pedidoitem.descricao"
        If wn_codloja <> 0 Then
            cm2.Parameters.Add("plojaacao", SqlDbType.Int)
            cm2.Parameters("plojaacao").Value = wn_codloja
        End If
        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandTimeout = 600
        ' Example: an order 10 with items of qtd 2 and 3 yields one row with cod_pedido 10 and
        ' qtditens 5.
        cm3.CommandText = "select mp_pedidoitem.cod_pedido, sum(mp_pedidoitem.qtd) as qtditens from  mp_pedidoitem  inner join mp_pedido on mp_pedidoitem.cod_pedido=mp_pedido.codigo inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo where mp_canal.naofazerpicking=0 and mp_pedido.cod_status=14 and mp_pedido.picking_ok=0 " + whereloja + "group by mp_pedidoitem.cod_pedido"
        If wn_codloja <> 0 Then
            cm3.Parameters.Add("plojaacao", SqlDbType.Int)
            cm3.Parameters("plojaacao").Value = wn_codloja
        End If
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select codigo,fantasia,LojaMovEstoque from loja"
        Try
            da = New SqlDataAdapter(cm)
            ' The three fills run one after another as separate statements, each opening and
            ' closing the connection through its adapter.
            da.Fill(ds.Tables("mp_pedido"))
            da = New SqlDataAdapter(cm2)
            da.Fill(ds.Tables("mp_pedidoitem"))
            da = New SqlDataAdapter(cm3)
            da.Fill(ds.Tables("mp_qtditens"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try
        Return ds
    End Function


End Module
