' Loads the genero lookup table into a grid and lets the user open a maintenance dialog for the
' selected row. On load, carrega_dataset fetches the table, either by a local call or through the
' retaguarda SOAP client. If that fails or returns an empty table, the form disposes itself.
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors

Public Class frmMPGenero

    'VARIAVEIS PUBLICAS DO FOMULÁRIO
    Public tbGenero As New DataTable
    '========================================================

    Private Sub frmMarcas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '=======================
        'CARREGA DATASET
        '=======================
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    Function carrega_dataset() As Boolean

        '========================================================
        'LIMPA VARIAVEIS UTILIZADAS
        '========================================================
        tbGenero.Rows.Clear()

        Try

            '=======================
            'EXIBE AGUARDE...
            '=======================
            exibir_aguardando()


            '========================================================
            'CARREGA TABELAS
            '========================================================
            If wc_tipoacesso = "D" Then

                tbGenero = carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")

            Else

                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                wws = criar_obj_web(0)

                tbGenero = wws.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")

            End If

            '=======================
            'FECHA AGUARDE...
            '=======================
            fechar_aguardando()

            '=======================
            'CASO TABELA NAO TENHA VINDO
            '=======================
            If tb_Vazia(tbGenero) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The grid is bound only after the emptiness check passes.
            GeneroBindingSource.DataSource = tbGenero


            Return True

        Catch ex As Exception

            '=======================
            'FECHA AGUARDE...
            '=======================

            fechar_aguardando()

            erro_comum(ex.Message)

            Return False
        End Try

    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        '=======================
        'CONFIRMA LINHA VALIDA
        '=======================
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Opens modally through the form's default instance, blocking this form until it closes.
        frmMPGeneroManutencao.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form the same way a failed load does.
        Me.Dispose()

    End Sub


End Class
