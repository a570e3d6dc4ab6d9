' Registers and deletes discount coupons through a web service, and generates random coupon codes.
' When the access type is "D" it calls WebServiceLocal; otherwise it calls a SOAP client obtained
' from Rotinas.criar_obj_web. Each service call shows a waiting indicator and closes it in
' Finally. A caught exception only clears a local flag, so callers get 0 or False instead of an
' error. A successful registration also stores the server's expiry date in
' wd_validaderetornadaservidor, which other members of the form share.
Imports System.Net.Mime.MediaTypeNames
Imports System.Security.Cryptography
Imports System.Web.UI.WebControls
Imports DevExpress.Export
Imports DevExpress.Utils.Filtering.Internal
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class frmCDESC_GerarCupom
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Returns the "codigo" value from the first result row when its "vf" column is true. It
    ''' returns 0 when the call throws or the server reports failure. The literal 1 passed after
    ''' wn_codtipomsg is the same on every call.
    ''' </summary>
    Public Function gravar_cupom_desconto(wn_codcliente As Integer, wc_codigoresgate As String, wc_celular As String, wn_valor As Single, wn_codtipo As Integer, wn_codtipomsg As Integer, wn_diasvalidade As Integer, wn_codlojacb As Integer, wn_codigocupom As Integer) As Integer

        Dim retorno = 0

        Dim vf As Boolean  = True

        Dim Dt_retorno = New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try

                Rotinas.exibir_aguardando()

                Dt_retorno = WebServiceLocal.CDESC_RegistrarLordaNor(wn_wregcliente, wn_codcliente, wc_codigoresgate, wc_celular, wn_valor, wn_codtipo, wn_codtipomsg, 1, wn_diasvalidade, wn_codlojacb, wn_codigocupom)

            Catch ex As Exception

                vf = False

            Finally

                Rotinas.fechar_aguardando()

            End Try

        Else

            Try

                Rotinas.exibir_aguardando()

                Dim wsNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created on the line above is replaced at once by the client from
                ' criar_obj_web.
                wsNV = Rotinas.criar_obj_web(0)

                Dt_retorno = wsNV.CDESC_RegistrarLordaNor(wn_wregcliente, wn_codcliente, wc_codigoresgate, wc_celular, wn_valor, wn_codtipo, wn_codtipomsg, 1, wn_diasvalidade, wn_codlojacb, wn_codigocupom)

            Catch ex As Exception

                vf = False

            Finally

                Rotinas.fechar_aguardando()

            End Try

        End If

        If vf = False Then

            Return retorno

        End If

        ' Row 0 is read directly, so an empty result table raises an exception here instead of
        ' returning 0.
        If Dt_retorno.Rows(0)("vf") = False Then

            Return retorno

        Else

            retorno = Dt_retorno.Rows(0)("codigo")

            ' This is set only on success, so after a failure it keeps whatever value it held
            ' before.
            wd_validaderetornadaservidor = Dt_retorno.Rows(0)("dtvalidade")

            Return retorno

        End If

    End Function

    ''' <summary>
    ''' Queues a delete of the cb_mensagem rows linked by cod_cabec, then a delete of the cb_cabec
    ''' row itself. Both go in one atualizar_tabelas_padrao call. The campos table is sent exactly
    ''' as tabelas_IUD_criar left it. The result is True only when the call completes and the first
    ''' row's "vf" is true.
    ''' </summary>
    Public Function apagar_cupom_desconto(wn_codigocashback As Integer, wn_codcliente As Integer) As Boolean

        Dim retorno = 0

        Dim tabelas = New DataTable("tabelas")
        Dim campos = New DataTable("campos")

        Rotinas.tabelas_IUD_criar(tabelas, campos)

        Rotinas.tabelas_IUD_inserirtabela(tabelas, "delete", "cb_mensagem", "cod_cabec", wn_codigocashback)

        Rotinas.tabelas_IUD_inserirtabela(tabelas, "delete", "cb_cabec", "codigo", wn_codigocashback)

        Dim vf = True

        Dim Dt_retorno = New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try

                Rotinas.exibir_aguardando()


                Dt_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)


            Catch ex As Exception

                vf = False

            Finally

                Rotinas.fechar_aguardando()

            End Try

        Else

            Try

                Rotinas.exibir_aguardando()

                Dim wsNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNV = Rotinas.criar_obj_web(0)

                Dt_retorno = wsNV.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception

                vf = False

            Finally

                Rotinas.fechar_aguardando()

            End Try

        End If


        If vf = False Then

            Return False

        End If

        If Dt_retorno.Rows(0)("vf") = False Then

            Return False

        Else

            Return True

        End If

    End Function

    Public Function gerar_randomico_cashback() As String


        Dim gerar As String = ""

        ' With 1000 and 99999 the draw spans 1000 to 99998, since sortear_inteiro never returns
        ' its maximum.
        Dim digitos As Integer = sortear_inteiro(1000, 99999)

        gerar = Rotinas.strzeron(digitos, 5)

        ' The five-character string is followed by the check result from digitos_modulo_11_geral.
        Dim mResultado = Rotinas.digitos_modulo_11_geral(gerar, 5, 1)

        gerar = gerar & mResultado

        Return gerar

    End Function

    Private Shared Function sortear_inteiro(minimo As Integer, maximo As Integer) As Integer
        ' faixa is maximo minus minimo, so the result is at most maximo - 1. For example, 99999 -
        ' 1000 gives 98999. A faixa of zero would divide by zero on the next line.
        Dim faixa As UInteger = CUInt(maximo - minimo)
        ' limite is the largest multiple of faixa that fits in a UInteger. Rejecting values at or
        ' above it makes every remainder equally likely.
        Dim limite As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod faixa)
        Dim bytes(3) As Byte
        Dim valor As UInteger
        Using rng As New RNGCryptoServiceProvider()
            Do
                ' A draw is redrawn only when it lands in the top band. That band holds fewer than
                ' faixa values out of about 4.29 billion, so redraws are rare.
                rng.GetBytes(bytes)
                valor = BitConverter.ToUInt32(bytes, 0)
            Loop While valor >= limite
        End Using
        Return minimo + CInt(valor Mod faixa)
    End Function

    Public Function GetRandom() As Integer
        ' Static keeps one Random alive across calls. Next(1, 10000) returns 1 through 9999.
        Static Generator As New System.Random()
        Return Generator.Next(1, 10000)
    End Function

    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        MyBase.Dispose()
    End Sub

    Private Sub navMassaZenmetec_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMassaZenmetec.LinkClicked
        ' Reset before the dialog so that a true value left from an earlier dialog cannot trigger
        ' the filter.
        wl_confirma = False
        frmCDESC_MassaZenmetec.ShowDialog()
        If wl_confirma Then
            filtro_extra_massa_zenmetec()
        End If

    End Sub

End Class
