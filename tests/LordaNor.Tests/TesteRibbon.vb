' The ribbon-driving part that the tests of screens opened from the main window share.
Imports System.Windows.Forms
Imports LordaNor

Public MustInherit Class TesteRibbon

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.stUsuario.cod_loja = 0
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
        VariaveisPublicas.wc_cnWebVelmerex = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/admservicenv.asmx"
    End Sub

    Protected Function consulta(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    ' One value of a parameterized statement (@p0, @p1... from wo) on the tests' database.
    Protected Function sql(wc_sql As String, ParamArray wo() As Object) As Object
        Using cn As New SqlClient.SqlConnection(BancoTeste.conexao_direta())
            cn.Open()
            Using cm As New SqlClient.SqlCommand(wc_sql, cn)
                For i As Integer = 0 To wo.Length - 1
                    cm.Parameters.AddWithValue("p" & i, wo(i))
                Next
                Return cm.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Runs an insert and returns the table's newest code.
    Protected Function novo(wc_sql As String, wc_tabela As String, ParamArray wo() As Object) As Integer
        sql(wc_sql, wo)
        Return sql("select max(codigo) from " & wc_tabela)
    End Function

    ' A valid CPF, masked as the customer form writes it.
    Protected Function cpf() As String
        Dim d As New List(Of Integer)
        Dim r As New Random
        For i = 1 To 9 : d.Add(r.Next(10)) : Next
        For n = 0 To 1
            Dim s As Integer = 0
            For i = 0 To d.Count - 1 : s += d(i) * (d.Count + 1 - i) : Next
            d.Add(If(s Mod 11 < 2, 0, 11 - s Mod 11))
        Next
        Dim c As String = String.Join("", d)
        Return c.Substring(0, 3) & "." & c.Substring(3, 3) & "." & c.Substring(6, 3) & "-" & c.Substring(9)
    End Function

    ' The controle row that licence activation writes (client code, registration, licence), where none is there yet.
    Protected Sub controle_ativado()
        If consulta("select codigo from controle").Rows.Count = 0 Then consulta("insert into controle (codigocliente,registro,licenca) values (2026570,'2026570','')")
    End Sub

    ' A model listed in the marketplace (mp_modelo, mp_modelo_cor) with one product a quantity, its sku wc_sku and the
    ' quantity, in stock in store 1; the colour's code.
    Protected Function modelo_anunciado(wc_sku As String, ParamArray wn_qtdes() As Integer) As Integer
        Dim wn_modelo As Integer = novo("insert into modelo (descricao) values ('MODELO ESTOQUE GERAL')", "modelo")
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux) values (@p0, 'AZUL')", "modelo_cor", wn_modelo)
        Dim wn_mp As Integer = novo("insert into mp_modelo (cod_modelo, produtomp) values (@p0, 'MODELO ESTOQUE GERAL')", "mp_modelo", wn_modelo)
        sql("insert into mp_modelo_cor (cod_modelocor, cod_modelomp, cormp) values (@p0, @p1, 'AZUL')", wn_cor, wn_mp)
        For Each wn_qtde As Integer In wn_qtdes
            Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, codbarras) values (@p0, @p1)", "produto", wn_cor, wc_sku & wn_qtde)
            sql("insert into estoque (cod_loja, cod_modelo, cod_produto, qtde) values (1, @p0, @p1, @p2)", wn_modelo, wn_produto, wn_qtde)
        Next
        Return wn_cor
    End Function

    ' A request to the hub stand-in as a channel or a client makes it (JSON written with ' for "), with the token of the
    ' last sign-in; the answer's JSON.
    Protected Function hub(wc_caminho As String, Optional wc_metodo As String = "GET", Optional wc_json As String = Nothing) As Newtonsoft.Json.Linq.JObject
        Dim wc_url As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091") & "/plugg" & wc_caminho
        Using wc As New Net.WebClient
            wc.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            wc.Headers.Add("Content-Type", "application/json")
            Return Newtonsoft.Json.Linq.JObject.Parse(If(wc_json Is Nothing, wc.DownloadString(wc_url), wc.UploadString(wc_url, wc_metodo, wc_json.Replace("'", """"))))
        End Using
    End Function

    ' A payment form saved as Formas de Pagamento saves it (group 1 cash, 3 credit card; wn_adm the card administrator, 4 GetNet).
    Protected Function forma(wc_nome As String, wn_grupo As Integer, Optional wn_adm As Integer = 0) As Integer
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))
        WebServiceLocal.frmVendaPagtoManutencao_GravaINovo(1, wc_nome, "", wn_grupo, tbLojas, "S", "", 0, False, "", False, wn_adm, 0)
        Return sql("select max(codigo) from venda_pagto")
    End Function

    ' Raises a nav bar item's LinkClicked handler (wc_item is its field name).
    Protected Sub nav(frm As Object, wc_item As String)
        frm.GetType().GetMethod(wc_item & "_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
    End Sub

    ' True while a screen's Load is still running: its wait window pumps messages, and a screen closed then cannot be shown.
    Private Function carregando() As Boolean
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(fr) fr.GetMethod().Name = "OnLoad")
    End Function

    ' Clicks the ribbon item of the main window; every modal screen that opens goes once to wp_tela (which closes it),
    ' the program's messages are answered Sim/Ok and their text kept in wl_mensagens.
    Protected wl_mensagens As New List(Of String)
    Private wl_vistas As New List(Of Form)
    Private wp_atual As Action(Of Form)

    Protected Sub pela_ribbon(wc_item As String, wp_tela As Action(Of Form))
        wl_vistas.Clear()
        wp_atual = wp_tela
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, AddressOf responder
            tm.Start()
            Using frm As New frmInicial
                CType(GetType(frmInicial).GetProperty(wc_item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(frm), DevExpress.XtraBars.BarItem).PerformClick()
            End Using
        End Using
    End Sub

    Private Sub responder(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is frmConfirma Then
                CType(f, frmConfirma).cmdSim.PerformClick()
            ElseIf TypeOf f Is frmMensagem Then
                wl_mensagens.Add(wc_mensagem_corpo)
                CType(f, frmMensagem).cmdOk.PerformClick()
            ElseIf f.Modal AndAlso f.Visible AndAlso Not wl_vistas.Contains(f) AndAlso Not TypeOf f Is frmAguardando AndAlso Not carregando() Then
                wl_vistas.Add(f)
                ' Run from the message loop, so the timer goes on answering the dialogs the screen opens.
                ' A screen whose handling throws is closed all the same, and the error kept as a message.
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 wp_atual(f)
                                             Catch ex As Exception
                                                 wl_mensagens.Add(ex.ToString())
                                             End Try
                                             If Not f.IsDisposed Then f.Dispose()
                                         End Sub))
            End If
        Next
    End Sub

    Protected Sub escolher(campo As DevExpress.XtraEditors.BaseEdit, valor As Object)
        campo.EditValue = valor
        campo.DataBindings(0).WriteValue()
    End Sub

    Protected Function botao(pai As Control, wc_texto As String) As Button
        For Each c As Control In pai.Controls
            If TypeOf c Is Button AndAlso c.Text = wc_texto Then Return c
            Dim b = botao(c, wc_texto)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ' A screen's control (or other member) by its name, public or not.
    Protected Function ctl(frm As Form, wc_nome As String) As Object
        Return frm.GetType().GetProperty(wc_nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function

    Protected Function todos(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(todos(x))
        Next
        Return l
    End Function

    ' Chooses a file in Mono's file dialog: its full path typed as the file's name and Open pressed, once the dialog
    ' has listed its folder (it lists it from a thread of its own, whose call back fails the run if the dialog is gone).
    Protected Sub abrir_arquivo(dialogo As Form, wc_caminho As String)
        Dim wd_limite = Now.AddSeconds(20)
        While Not todos(dialogo).OfType(Of ListView).Any(Function(l) l.Items.Count > 0) AndAlso Now < wd_limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        todos(dialogo).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = wc_caminho
        todos(dialogo).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    ' Clicks the navigation item's button on the screen.
    Protected Sub clicar(frm As Control, item As DevExpress.XtraNavBar.NavBarItem)
        For Each c As Control In frm.Controls
            If TypeOf c Is Button AndAlso TypeOf c.Tag Is DevExpress.XtraNavBar.NavBarItemLink AndAlso CType(c.Tag, DevExpress.XtraNavBar.NavBarItemLink).Item Is item Then
                CType(c, Button).PerformClick()
                Return
            End If
            clicar(c, item)
        Next
    End Sub

End Class
