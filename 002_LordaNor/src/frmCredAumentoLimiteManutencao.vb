' Edits one row of the limit-increase table held by frmCredAumentoLimite. On load it copies the
' selected grid row into four editors, or zeroes them when the shared operation flag is "I". On
' confirm it builds table and field descriptors for cred_aumentoliquidacao and sends them to a
' local service or a SOAP client, chosen by the shared access type. On success it writes the
' returned key and the editor values back into the parent's DataTable. The parent form must
' already be open with a grid row selected before this form loads.
Imports System.Windows
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors.Repository
Imports System.Security.Cryptography.X509Certificates

Public Class frmCredAumentoLimiteManutencao
    ''' <summary>
    ''' Key of the row being edited, where 0 means a new row; cmdConfirma tests this value rather
    ''' than wc_operacao to choose between insert and update.
    ''' </summary>
    Private wn_codigo As Integer
    Private Sub frmCredAumentoLimiteManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If VariaveisPublicas.wc_operacao = "I" Then
            wn_codigo = 0
        Else
            ' Uses the row index that Rotinas.wn_linhadev returns for the parent grid, the same
            ' index used to fill the editors below.
            wn_codigo = frmCredAumentoLimite.tbAumento.Rows(Rotinas.wn_linhadev(frmCredAumentoLimite.GridView1))("codigo")
        End If

        If VariaveisPublicas.wc_operacao = "I" Then
            SpinEdit1.Value = 0
            SpinEdit2.Value = 0
            SpinEdit3.Value = 0
            CalcEdit1.Value = 0
        Else
            With frmCredAumentoLimite.tbAumento.Rows(Rotinas.wn_linhadev(frmCredAumentoLimite.GridView1))
                SpinEdit1.Value = .Item("inicio")
                SpinEdit2.Value = .Item("final")
                SpinEdit3.Value = .Item("maxatraso")
                CalcEdit1.Value = .Item("aumento")
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim TabelasAlterarTpCadastro As New DataTable("tabelas")
        Dim CamposAlterarTpCadastro As New DataTable("campos")
        ' Prepares the two descriptor tables, which then receive one table entry and four field
        ' entries.
        tabelas_IUD_criar(TabelasAlterarTpCadastro, CamposAlterarTpCadastro)
        If wn_codigo = 0 Then
            tabelas_IUD_inserirtabela(TabelasAlterarTpCadastro, "insert", "cred_aumentoliquidacao", "", 0)
        Else
            tabelas_IUD_inserirtabela(TabelasAlterarTpCadastro, "update", "cred_aumentoliquidacao", "codigo", wn_codigo)
        End If
        tabelas_IUD_inserircampo(CamposAlterarTpCadastro, "cred_aumentoliquidacao", "inicio", "Int", SpinEdit1.Value, Today(), "", 0, False)
        tabelas_IUD_inserircampo(CamposAlterarTpCadastro, "cred_aumentoliquidacao", "final", "Int", SpinEdit2.Value, Today(), "", 0, False)
        tabelas_IUD_inserircampo(CamposAlterarTpCadastro, "cred_aumentoliquidacao", "maxatraso", "Int", SpinEdit3.Value, Today(), "", 0, False)
        ' The decimal value goes in a later argument slot, with 0 in the position the Int fields
        ' use for their values.
        tabelas_IUD_inserircampo(CamposAlterarTpCadastro, "cred_aumentoliquidacao", "aumento", "Decimal", 0, Today(), "", CalcEdit1.Value, False)

        Dim l_ok As Boolean = True
        Dim tbi As New DataTable
        ' Access type "D" calls WebServiceLocal directly; any other value goes through the SOAP
        ' client returned by criar_obj_web(0).
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                If wn_codigo = 0 Then
                    tbi = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente,
                                                                   TabelasAlterarTpCadastro, CamposAlterarTpCadastro, "cred_aumentoliquidacao", "codigo", 0)
                Else
                    ' For an update, "VOLTARCHAVE" and the existing code are passed instead of the
                    ' table name and key column.
                    tbi = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente,
                                                                   TabelasAlterarTpCadastro, CamposAlterarTpCadastro, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                ' Any exception only clears l_ok, and its details are not kept; Finally still
                ' closes the wait indicator.
                l_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WService = criar_obj_web(0)
                If wn_codigo = 0 Then
                    tbi = WService.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente,
                                                            TabelasAlterarTpCadastro, CamposAlterarTpCadastro, "cred_aumentoliquidacao", "codigo", 0)
                Else
                    tbi = WService.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente,
                                                            TabelasAlterarTpCadastro, CamposAlterarTpCadastro, "VOLTARCHAVE", "", wn_codigo)
                End If
            Catch ex As Exception
                l_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If l_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The first result row carries the vf success flag and a mensagem text; on failure the
            ' form stays open for another attempt.
            If tbi.Rows(0).Item("vf") = False Then
                erro_comum(tbi.Rows(0).Item("mensagem"))
            Else

                Dim wn_linha As Integer = 0

                If VariaveisPublicas.wc_operacao = "I" Then
                    ' A new record is appended as a blank row and filled at the last index; an
                    ' update rewrites the selected grid row.
                    frmCredAumentoLimite.tbAumento.Rows.Add()
                    wn_linha = frmCredAumentoLimite.tbAumento.Rows.Count - 1
                Else
                    wn_linha = wn_linhadev(frmCredAumentoLimite.GridView1)
                End If
                With frmCredAumentoLimite.tbAumento.Rows(wn_linha)
                    ' The code comes from the server result, so a new row receives its generated
                    ' key.
                    .Item("codigo") = tbi.Rows(0).Item("codigo")
                    .Item("inicio") = SpinEdit1.Value
                    .Item("final") = SpinEdit2.Value
                    .Item("maxatraso") = SpinEdit3.Value
                    .Item("aumento") = CalcEdit1.Value
                    ' Marks the row unchanged, since the server already holds these values.
                    .AcceptChanges()
                End With

                VariaveisPublicas.wl_confirma = True
                Me.Dispose()


            End If
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without saving, leaving wl_confirma unchanged.
        Me.Dispose()
    End Sub
End Class
