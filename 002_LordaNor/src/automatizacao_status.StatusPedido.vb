' Wraps marketplace order lookups and status changes around a back-office web service. Every
' function picks between the in-process WebServiceLocal object when wc_tipoacesso is "D" and a
' SOAP client obtained from Rotinas.criar_obj_web(0) otherwise. Both branches pass identical
' arguments, so a change to one branch must be mirrored in the other. Reads return DataTables and
' absorb errors by returning an empty or default table, while writes report a Boolean. The shared
' values wc_tipoacesso, wn_wregcliente and stUsuario must be set before any call, and two nested
' classes give the shapes for an authentication token and an authentication error.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Web
Imports System.Xml.Serialization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RestSharp


Partial Module automatizacao_status

    ''' <summary>
    ''' Returns False only when the service call throws. The returned table is never inspected, so
    ''' any call that completes counts as success. wn_codstatus is sent in two argument positions.
    ''' </summary>
    Public Function mp_ocorrencia_erro(ByVal wn_codigopedido As Integer, ByVal wn_codstatus As Integer, ByVal wc_obs As String) As Boolean

        Dim wlogico As Boolean = True

        Dim wdt As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                wdt = WebServiceLocal.mp_ocorrencia_erro_web(wn_wregcliente, wn_codigopedido, stUsuario.codigo, wn_codstatus, wn_codstatus, wc_obs)
            Catch ex As Exception
                wlogico = False
            Finally

            End Try
        Else
            Try
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the object returned by criar_obj_web(0), cast to the
                ' SOAP client type. A failed cast raises an exception that the surrounding Catch
                ' handles like a service error.
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdt = ws.mp_ocorrencia_erro_web(wn_wregcliente, wn_codigopedido, stUsuario.codigo, wn_codstatus, wn_codstatus, wc_obs)
            Catch ex As Exception
                wlogico = False
            Finally

            End Try
        End If

        Return wlogico
    End Function

    ''' <summary>
    ''' Loads every column of mp_parametros ordered by codigo. If the call fails, the caller gets a
    ''' DataTable with no columns instead of Nothing, so callers should check Columns or Rows before
    ''' reading fields.
    ''' </summary>
    Public Function carregar_mp_parametros() As DataTable
        Dim wdt As DataTable = New DataTable
        Try
            If wc_tipoacesso = "D" Then
                wdt = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "*", "codigo", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdt = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "*", "codigo", "")
            End If
        Catch ex As Exception
            wdt.Columns.Clear()
        End Try
        Return wdt
    End Function

    ''' <summary>
    ''' Builds a one-row result from defaults and overlays values from the order and its channel.
    ''' For example, if order 10 has cod_canal 3 and channel 3 has enviararquivoxml False, the row
    ''' holds that order's cod_status and nao_automatizar plus False. If no order is found, the row
    ''' stays at 0, False, True.
    ''' </summary>
    Public Function carregar_mp_status_atual_pedido(ByVal wn_codigopedido As Integer) As DataTable
        Dim w_codstatus = 0

        Dim wdtPedido As New DataTable

        Dim wdtCanal As New DataTable

        Dim wdt As New DataTable
        wdt.Columns.Add("cod_status", GetType(Integer))
        wdt.Columns.Add("nao_automatizar", GetType(Boolean))
        wdt.Columns.Add("enviararquivoxml", GetType(Boolean))
        wdt.Rows.Add()
        wdt.Rows(0).Item("cod_status") = 0
        wdt.Rows(0).Item("nao_automatizar") = False
        wdt.Rows(0).Item("enviararquivoxml") = True
        Try
            If wc_tipoacesso = "D" Then
                wdtPedido = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedido", "cod_status,nao_automatizar,cod_canal", "codigo", "", "codigo", wn_codigopedido)
                If wdtPedido.Rows.Count <> 0 Then
                    ' The channel is queried only when an order row exists. A DBNull cod_canal
                    ' makes CInt throw, which sends control to the Catch with the defaults in
                    ' place.
                    wdtCanal = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_canal", "enviararquivoxml", "codigo", "", "codigo", CInt(wdtPedido.Rows(0).Item("cod_canal")))
                End If
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdtPedido = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedido", "cod_status,nao_automatizar,cod_canal", "codigo", "", "codigo", wn_codigopedido)
                If wdtPedido.Rows.Count <> 0 Then
                    wdtCanal = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_canal", "enviararquivoxml", "codigo", "", "codigo", CInt(wdtPedido.Rows(0).Item("cod_canal")))
                End If
            End If
            If wdtPedido.Rows.Count <> 0 Then
                wdt.Rows(0).Item("cod_status") = wdtPedido.Rows(0).Item("cod_status")
                wdt.Rows(0).Item("nao_automatizar") = wdtPedido.Rows(0).Item("nao_automatizar")
                If wdtCanal.Rows.Count <> 0 Then
                    wdt.Rows(0).Item("enviararquivoxml") = wdtCanal.Rows(0).Item("enviararquivoxml")
                End If
            End If
        Catch ex As Exception
            ' Only cod_status and nao_automatizar are reset here. enviararquivoxml keeps its
            ' current value, which is True unless the channel value was already copied.
            wdt.Rows(0).Item("cod_status") = 0
            wdt.Rows(0).Item("nao_automatizar") = False
        End Try
        Return wdt
    End Function

    ''' <summary>
    ''' Returns cod_produto and qtd for the items whose cod_pedido matches the order, ordered by
    ''' codigo. On failure it returns a table with no columns.
    ''' </summary>
    Public Function carregar_mp_itenspedido(ByVal wn_codigopedido As Integer) As DataTable
        Dim wdt As New DataTable
        Try
            If wc_tipoacesso = "D" Then
                wdt = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedidoitem", "cod_produto,qtd", "codigo", "", "cod_pedido", wn_codigopedido)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdt = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedidoitem", "cod_produto,qtd", "codigo", "", "cod_pedido", wn_codigopedido)
            End If
        Catch ex As Exception
            wdt.Columns.Clear()
        End Try
        Return wdt
    End Function

#Region "Automatizacao de pedidos + avancado"

    ''' <summary>
    ''' Normalises text for comparison by trimming it, upper-casing it and passing it through
    ''' RotinasTexto.acentos. In advanced mode it also collapses double spaces and applies
    ''' Rotinas.tira_enter.
    ''' </summary>
    Public Function wcp(wc_string As String, Optional wl_avancado As Boolean = False) As String
        Dim wc_ret As String = Trim(wc_string)
        wc_ret = UCase(wc_ret)
        wc_ret = RotinasTexto.acentos(wc_ret, True)
        If wl_avancado Then
            ' A single Replace pass halves each run of spaces rather than reducing it to one. For
            ' example, four spaces become two, and three spaces become two.
            wc_ret = wc_ret.Replace("  ", " ")
            wc_ret = Trim(wc_ret)
            wc_ret = Rotinas.tira_enter(wc_ret, False)
        End If

        Return wc_ret
    End Function

    ''' <summary>
    ''' Moves an order from wn_statusde to wn_statuspara through the service. It returns False if
    ''' the call throws or if the service reports failure in its result.
    ''' </summary>
    Public Function mp_auto_troca_status_pedido(ByVal wn_codpedido As Integer, ByVal wn_statusde As Integer, ByVal wn_statuspara As Integer, ByVal wc_obs As String) As Boolean

        Dim wlogico As Boolean = True

        Dim wdt As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                wdt = WebServiceLocal.frmMP_Auto_MudaStatus(wn_wregcliente, wn_codpedido, wn_statusde, wn_statuspara, stUsuario.codigo, wc_obs)
            Catch ex As Exception
                wlogico = False
            Finally

            End Try
        Else
            Try
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdt = ws.frmMP_Auto_MudaStatus(wn_wregcliente, wn_codpedido, wn_statusde, wn_statuspara, stUsuario.codigo, wc_obs)
            Catch ex As Exception
                wlogico = False
            Finally

            End Try
        End If

        If wlogico = False Then
            Return False
        End If

        ' Success also requires the first returned row to have a true vf column. The comparison
        ' relies on late-bound conversion of that column value.
        If wdt.Rows(0).Item("vf") = False Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Reads only the sincro_pedido_ativo and sincro_estoque_ativo flags from mp_parametros.
    ''' Callers receive a column-less table on failure.
    ''' </summary>
    Public Function mp_auto_status_automatico() As DataTable
        Dim wdt As DataTable = New DataTable
        Try
            If wc_tipoacesso = "D" Then
                wdt = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "sincro_pedido_ativo,sincro_estoque_ativo", "codigo", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdt = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "sincro_pedido_ativo,sincro_estoque_ativo", "codigo", "")
            End If
        Catch ex As Exception
            wdt.Columns.Clear()
        End Try
        Return wdt
    End Function

    ''' <summary>
    ''' The service call takes only the client registration. Whatever it returns is passed through
    ''' unchanged, or a column-less table is returned if the call fails.
    ''' </summary>
    Public Function mp_auto_atualizar_status_comunicacao_pedido() As DataTable
        Dim wdt As DataTable = New DataTable
        Try
            If wc_tipoacesso = "D" Then
                wdt = WebServiceLocal.frmMP_Auto_DataSincroPedidos(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                wdt = ws.frmMP_Auto_DataSincroPedidos(wn_wregcliente)
            End If
        Catch ex As Exception
            wdt.Columns.Clear()
        End Try
        Return wdt
    End Function

#End Region
End Module

Public Class AutenticacaoPlugg

    ''' <summary>
    ''' Property names match the JSON keys of a bearer token response, so Newtonsoft can fill this
    ''' class by name. Renaming a property breaks that binding.
    ''' </summary>
    Public Class Token
        Public Property token_type As String
        Public Property access_token As String
        Public Property expires_in As Integer
        Public Property refresh_token As String
    End Class

    Public Class ErroAutenticacao
        Public Property _error As Boolean
        Public Property type As String
        Public Property message As String
    End Class
End Class
