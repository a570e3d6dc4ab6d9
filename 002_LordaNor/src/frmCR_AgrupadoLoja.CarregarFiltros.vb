' Sets up the filter panel of a per-store grouped sales report: it fills default filter values,
' loads the lookup tables from the server, and enables or disables editors as the radio groups
' change. The Load handler sets the defaults first and then calls carregar_dataset, which
' describes a multi-table SELECT in six descriptor tables and sends it either straight to the
' database layer or through the web service client. The returned dsTabelas feeds the binding
' sources and the group and gender checked lists. Both period buttons exchange dates with
' frmPegaDataCompleta through the shared stPegaData structure.
Imports System.ComponentModel


Partial Public Class frmCR_AgrupadoLoja
    Inherits DevExpress.XtraEditors.XtraForm


    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Takes the base parameters and ORs in the CP_NOCLOSE_BUTTON class-style bit, so any
            ' class-style bits the base form already sets are kept.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property


    Private Sub frmCR_AgrupadoLoja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)

        ' Each filter radio group follows the same rule: value 1 enables its specific editor and
        ' value 2 disables it, so every filter starts with its editor disabled.
        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False
        RadioGroup2.EditValue = 2
        cmbGrupo.Enabled = False

        optGenero.EditValue = 2
        cmbGenero.Enabled = False

        RadioGroup3.EditValue = 2
        LookUpEdit3.Enabled = False

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        optBaseZero.EditValue = 1
        optVendasCashback.EditValue = 1

        ' The comparison radio works the other way round from the filters: value 1 disables the
        ' previous-period dates, and any other value enables them.
        optComparar.EditValue = 1
        dtInicioAnterior.Enabled = False
        dtFinalAnterior.Enabled = False
        ' The previous period defaults to the current one moved back one year, and its end date is
        ' passed through ultimo_dia again after the shift.
        dtInicioAnterior.DateTime = dtInicio.DateTime.AddYears(-1)
        dtFinalAnterior.DateTime = ultimo_dia(dtFinal.DateTime.AddYears(-1))

        tbagrupado_loja.Rows.Clear()
        tbanterior.Rows.Clear()

        optHora.EditValue = 2
        hrInicio.Enabled = False
        hrFinal.Enabled = False

        ' If the lookup load fails, the form disposes itself and exits before the group and gender
        ' lists are filled.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        cmbGrupo.Properties.Items.Clear()
        Dim I As Integer
        For I = 0 To dsTabelas.Tables("grupo").Rows.Count - 1
            Dim linha As DataRow = dsTabelas.Tables("grupo").Rows(I)
            ' Passing True adds each description as a checked item, so every group, and below
            ' every gender, starts selected.
            cmbGrupo.Properties.Items.Add(linha("descricao"), True)
            linha = Nothing
        Next

        cmbGenero.Properties.Items.Clear()
        For I = 0 To dsTabelas.Tables("genero").Rows.Count - 1
            Dim linha As DataRow = dsTabelas.Tables("genero").Rows(I)
            cmbGenero.Properties.Items.Add(linha("descricao"), True)
            linha = Nothing
        Next

    End Sub

    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' confirma is reset before the dialog opens, so closing the dialog without confirming
        ' leaves both dates unchanged.
        stPegaData.confirma = False
        ' Disposing the default instance first makes the next ShowDialog use a fresh form that
        ' reads the values just placed in stPegaData.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub fraPeriodoAnterior_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodoAnterior.CustomButtonClick
        stPegaData.inicio = dtInicioAnterior.DateTime
        stPegaData.final = dtFinalAnterior.DateTime
        stPegaData.confirma = False
        ' Same exchange as the current-period button, but reading and writing the previous-period
        ' editors.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicioAnterior.DateTime = stPegaData.inicio
            dtFinalAnterior.DateTime = stPegaData.final
        End If
    End Sub

    Function carregar_dataset() As Boolean

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' The six descriptor tables are first given their structure, and then each lookup table is
        ' registered with its fields, sort order and optional filter.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "marca", "marca", 0)
        tabelas_SELECT_inserircampos(tbcampos, "marca", "*")
        tabelas_SELECT_inserirorder(tborder, "marca", "descricao")

        tabelas_SELECT_inserirtabela(tbtabelas, "grupo", "grupo", 0)
        tabelas_SELECT_inserircampos(tbcampos, "grupo", "*")
        tabelas_SELECT_inserirorder(tborder, "grupo", "descricao")

        tabelas_SELECT_inserirtabela(tbtabelas, "genero", "genero", 0)
        tabelas_SELECT_inserircampos(tbcampos, "genero", "*")
        tabelas_SELECT_inserirorder(tborder, "genero", "descricao")

        tabelas_SELECT_inserirtabela(tbtabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(tbcampos, "loja", "codigo")
        tabelas_SELECT_inserircampos(tbcampos, "loja", "fantasia")
        tabelas_SELECT_inserircampos(tbcampos, "loja", "siglaloja")
        tabelas_SELECT_inserirorder(tborder, "loja", "fantasia")

        tabelas_SELECT_inserirtabela(tbtabelas, "venda_tipo", "venda_tipo", 0)
        tabelas_SELECT_inserircampos(tbcampos, "venda_tipo", "*")
        ' Only venda_tipo rows whose tipovenda equals the integer 1 are requested; the other
        ' arguments fill the remaining typed slots of the filter row.
        tabelas_SELECT_inserirwhere(tbwhere, "venda_tipo", "tipovenda", "Int", 1, Today, "", 0.0F, False, "=") ' consumidor final

        ' The dataset is emptied before the request, so an empty result can be detected through
        ' the table count below.
        dsTabelas.Tables.Clear()
        Try

            exibir_aguardando()

            ' "D" takes the direct database path; any other access type goes through the web
            ' service client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then ' está direto no banco de dados
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.select_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)

            End If

            ' The wait indicator is closed here on success and again in the Catch block, so it
            ' does not stay open after an error.
            fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            ' The report and goals binding sources point at the form's own tables, not at tables
            ' from the loaded dataset.
            AgrupadolojaBindingSource.DataSource = tbagrupado_loja
            metaBindingSource1.DataSource = tbmetas_loja
            VendatipoBindingSource.DataSource = dsTabelas.Tables("venda_tipo")

            ' The first brand and the first sale type become the default specific values; if
            ' either table has no rows, the exception is caught below and the load returns False.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            LookUpEdit3.EditValue = dsTabelas.Tables("venda_tipo").Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            ' Any exception during the request or the binding closes the wait indicator, shows the
            ' message and reports failure, which makes Load dispose the form.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged

        If RadioGroup1.EditValue = 1 Then ' expecifico
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If

    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RadioGroup2.SelectedIndexChanged

        If RadioGroup2.EditValue = 1 Then ' expecifico
            cmbGrupo.Enabled = True
        Else
            cmbGrupo.Enabled = False
        End If

    End Sub

    Private Sub optGenero_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optGenero.SelectedIndexChanged

        If optGenero.EditValue = 1 Then ' expecifico
            cmbGenero.Enabled = True
        Else
            cmbGenero.Enabled = False
        End If

    End Sub

    Private Sub RadioGroup3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RadioGroup3.SelectedIndexChanged

        If RadioGroup3.EditValue = 1 Then ' expecifico
            LookUpEdit3.Enabled = True
        Else
            LookUpEdit3.Enabled = False
        End If

    End Sub


    Private Sub optHora_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optHora.SelectedIndexChanged
        ' The hour range can only be edited when the hour option is 1, which follows the same rule
        ' as the filter radios.
        If optHora.EditValue = 1 Then
            hrInicio.Enabled = True
            hrFinal.Enabled = True
        Else
            hrInicio.Enabled = False
            hrFinal.Enabled = False
        End If
    End Sub

    Private Sub optComparar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optComparar.SelectedIndexChanged
        If optComparar.EditValue = 1 Then

            dtInicioAnterior.Enabled = False
            dtFinalAnterior.Enabled = False

        Else

            dtInicioAnterior.Enabled = True
            dtFinalAnterior.Enabled = True

        End If
    End Sub

End Class
