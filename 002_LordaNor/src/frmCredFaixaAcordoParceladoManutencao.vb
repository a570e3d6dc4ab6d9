''' <summary>
''' Edits one row of frmCredFaixaAcordoParcelado.tbFaixaAcordo, with columns inicio, final and
''' desconto, inserting when VariaveisPublicas.wc_operacao is "I" and updating the grid's selected
''' row otherwise. Load fills the three editors from that row or zeroes them. Confirm sends the
''' values to the server, directly when wc_tipoacesso is "D" or through the SOAP client otherwise.
''' Only on success does it write them back into the shared in-memory table and set wl_confirma. The
''' selected row is looked up on both load and confirm, so the selection must not move while the
''' form is open.
''' </summary>
Public Class frmCredFaixaAcordoParceladoManutencao
    ''' <summary>
    ''' Holds 0 for an insert, otherwise the selected row's "codigo", and is passed to the server to
    ''' identify the record.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmCredFaixaAcordoParceladoManutencao_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        If VariaveisPublicas.wc_operacao = "I" Then
            wn_codigo = 0
        Else
            wn_codigo = CType(frmCredFaixaAcordoParcelado.tbFaixaAcordo.Rows(Rotinas.wn_linhadev(frmCredFaixaAcordoParcelado.GridView1))("codigo"), Integer)
        End If

        'zera campos para Inclusão
        '-----------------------------------------
        If VariaveisPublicas.wc_operacao = "I" Then
            SpinEdit1.Value = 0
            SpinEdit2.Value = 0
            CalcEdit1.Value = 0
        Else
            With frmCredFaixaAcordoParcelado.tbFaixaAcordo.Rows(Rotinas.wn_linhadev(frmCredFaixaAcordoParcelado.GridView1))
                SpinEdit1.Value = CType(.Item("inicio"), Decimal)
                SpinEdit2.Value = CType(.Item("final"), Decimal)
                CalcEdit1.Value = CType(.Item("desconto"), Decimal)
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim vl_conecta As Boolean
        Dim tbMismatch As DataTable
        Dim wn_linha As Integer

        ' Stays True unless a service call throws, and any exception is reported only as a
        ' connection failure.
        vl_conecta = True

        tbMismatch = New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbMismatch = WebServiceLocal.frmCredFaixaAcordoManutencao_IU(VariaveisPublicas.wn_wregcliente, 1, wn_codigo, SpinEdit1.Value, SpinEdit2.Value, CalcEdit1.Value)
            Catch ex As Exception
                vl_conecta = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim SRV_WNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                SRV_WNV = Rotinas.criar_obj_web(0)
                tbMismatch = SRV_WNV.frmCredFaixaAcordoManutencao_IU(VariaveisPublicas.wn_wregcliente, 1, wn_codigo, SpinEdit1.Value, SpinEdit2.Value, CalcEdit1.Value)
            Catch ex As Exception
                vl_conecta = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not vl_conecta Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the "vf" success flag and the "mensagem" text, and False
        ' stops here without touching the local table.
        If tbMismatch.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbMismatch.Rows(0)("mensagem"))
            Exit Sub
        End If

        'referencia TABELA EM MEMÓRIA
        '---------------------------------------------

        wn_linha = 0

        ' An insert appends a blank row and fills the last index, while an edit overwrites the
        ' selected row.
        If VariaveisPublicas.wc_operacao = "I" Then
            frmCredFaixaAcordoParcelado.tbFaixaAcordo.Rows.Add()
            wn_linha = frmCredFaixaAcordoParcelado.tbFaixaAcordo.Rows.Count - 1
        Else
            wn_linha = Rotinas.wn_linhadev(frmCredFaixaAcordoParcelado.GridView1)
        End If

        With frmCredFaixaAcordoParcelado.tbFaixaAcordo.Rows(wn_linha)
            ' Takes "codigo" from the server reply, so an inserted row gets the code the server
            ' returns.
            .Item("codigo") = tbMismatch.Rows(0)("codigo")
            .Item("inicio") = SpinEdit1.Value
            .Item("final") = SpinEdit2.Value
            .Item("desconto") = CalcEdit1.Value
            ' Marks the row unchanged, so the table does not hold it as a pending edit.
            .AcceptChanges()
        End With

        'seta confirmar como true
        VariaveisPublicas.wl_confirma = True

        ' Cancel also disposes the form but leaves wl_confirma untouched.
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        'fecha janela
        Me.Dispose()

    End Sub
End Class
