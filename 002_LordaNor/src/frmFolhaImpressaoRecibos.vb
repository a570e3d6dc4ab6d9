' Loads the payroll receipt data for the selected client, receipt type, month and year, fills the
' computed columns, and feeds the result to a receipt report. The data comes either from
' WebServiceLocal or from a SOAP client, depending on wc_tipoacesso. The grid is bound to
' VariaveisPublicas.tbImpressaoRecibos, and the same table is sent to the server. Every method
' reads the form-level dataset dsRel, so carrega_dataset must succeed before the column filling,
' the logo loading or printing can work.
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports DevExpress.XtraNavBar
Imports System.ServiceModel
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports System.Linq
Imports DevExpress.XtraReports.UI

Public Class frmFolhaImpressaoRecibos

    ''' <summary>
    ''' The grid is bound before loading. If loading fails, the form is disposed and the fill and
    ''' logo steps are skipped, because both index tables of dsRel that would not exist.
    ''' </summary>
    Private Sub frmFolhaImpressaoRecibos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        GridControl1.DataSource = VariaveisPublicas.tbImpressaoRecibos
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        Call preencher_colunas_auxiliares()
        Call carregar_logo()


    End Sub

    ''' <summary>
    ''' Holds the dataset returned by the server. carrega_dataset replaces it as a whole, and the
    ''' other methods and the report read it.
    ''' </summary>
    Dim dsRel As New DataSet
    ''' <summary>
    ''' Both sources get the same five arguments. The method returns False after showing the error
    ''' when no tables come back or when any exception is raised. The wait indicator is closed on
    ''' every path.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim cod_mens As Integer = 6

        dsRel.Tables.Clear()

        Try


            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then

                dsRel = WebServiceLocal.frmFolhaCarregaImpressaoRecibo(VariaveisPublicas.wn_wregcliente,
                                                              VariaveisPublicas.stFolha.tiporecibo,
                                                              VariaveisPublicas.stFolha.mesref,
                                                              VariaveisPublicas.stFolha.anoref,
                                                              VariaveisPublicas.tbImpressaoRecibos)


            Else

                Dim client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                client = criar_obj_web(0)

                dsRel = client.frmFolhaCarregaImpressaoRecibo(VariaveisPublicas.wn_wregcliente,
                                                              VariaveisPublicas.stFolha.tiporecibo,
                                                              VariaveisPublicas.stFolha.mesref,
                                                              VariaveisPublicas.stFolha.anoref,
                                                              VariaveisPublicas.tbImpressaoRecibos)

            End If

            Call fechar_aguardando()

            ' An empty dataset is treated as a server failure rather than as an empty month.
            If dsRel.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The relation nests each employee's detail lines under its header row by codfunc. It
            ' is added only when the returned dataset has none, which avoids a duplicate-relation
            ' error. A missing table or codfunc column raises here and ends in the Catch,
            ' returning False.
            If dsRel.Relations.Count = 0 Then
                dsRel.Relations.Add("rptReciboCab_rptReciboDet",
                                     dsRel.Tables("rptReciboCab").Columns("codfunc"),
                                     dsRel.Tables("rptReciboDet").Columns("codfunc"))
            End If

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Header rows get their text and totals first, then each detail row is sorted into an earnings
    ''' or deduction column. The function returns True in every case.
    ''' </summary>
    Public Function preencher_colunas_auxiliares() As Boolean

        Dim i As Integer = 0
        Dim totc As Decimal = 0
        Dim totd As Decimal = 0

        For i = 0 To dsRel.Tables("rptReciboCab").Rows.Count - 1

            With dsRel.Tables("rptReciboCab").Rows(i)

                .Item("mesano") = mes_completo(VariaveisPublicas.stFolha.mesref) & "/" & VariaveisPublicas.stFolha.anoref

                ' Each address part is joined with its separator even when that part is empty.
                .Item("endereco") = .Item("tipologradouro") & " - " & .Item("logradouro") & ", " & .Item("numero") & " - " & .Item("bairro") &
                                    " - " & .Item("cidade") & " - " & .Item("estado") & " - " & .Item("cep")


                ' Each call scans every detail row, so the cost grows with the number of headers
                ' times the number of detail rows.
                totc = somatoria_valores(.Item("codfunc"), "P")
                totd = somatoria_valores(.Item("codfunc"), "D")
                .Item("totc") = totc
                .Item("totd") = totd

                ' For example, earnings of 1500.00 and 200.00 with a 180.50 deduction give totc
                ' 1700, totd 180.5 and liquido 1519.5. The sums are kept in Decimal, so the
                ' cents do not round.
                .Item("liquido") = (totc - totd)

            End With

        Next

        For i = 0 To dsRel.Tables("rptReciboDet").Rows.Count - 1

            With dsRel.Tables("rptReciboDet").Rows(i)

                ' This follows the same rule as somatoria_valores, so the column amounts match the
                ' header totals. Only one of valorc and valord is set per row; the other keeps
                ' whatever the server returned.
                If .Item("pd") = "D" Then
                    If VariaveisPublicas.stFolha.tiporecibo = 1 Then
                        .Item("valord") = .Item("valor")
                    Else
                        If .Item("idFolha") = 10 Or .Item("idFolha") = 11 Or .Item("idFolha") = 12 Then
                            .Item("valorc") = .Item("valor")
                        Else
                            .Item("valord") = .Item("valor")
                        End If
                    End If
                Else
                    .Item("valorc") = .Item("valor")
                End If

                ' For example, descricaopd "Salario" with obs "ref. maio" gives "Salario - ref.
                ' maio", while a blank obs gives just "Salario".
                If VB.Trim(.Item("obs")) <> "" Then
                    .Item("descricao") = VB.Trim(.Item("descricaopd")) & " - " & VB.Trim(.Item("obs"))
                Else
                    .Item("descricao") = VB.Trim(.Item("descricaopd"))
                End If

            End With

        Next

        Return True

    End Function

    ''' <summary>
    ''' When tiporecibo is 1, a row counts only if its pd equals wc_pd. Otherwise, rows with idFolha
    ''' 10, 11 or 12 count toward "P" whatever their pd, and never toward "D". For example, with
    ''' tiporecibo 2, a row with pd "D", idFolha 11 and valor 50 adds 50 to the "P" total and 0 to
    ''' the "D" total.
    ''' </summary>
    Public Function somatoria_valores(ByVal wn_codfunc As Integer, ByVal wc_pd As String) As Decimal
        Dim i As Integer
        Dim total As Decimal = 0
        For i = 0 To dsRel.Tables("rptReciboDet").Rows.Count - 1
            With dsRel.Tables("rptReciboDet").Rows(i)
                If .Item("codfunc") = wn_codfunc Then
                    If VariaveisPublicas.stFolha.tiporecibo = 1 Then
                        If .Item("pd") = wc_pd Then
                            total += .Item("valor")
                        End If
                    Else
                        If .Item("idFolha") = 10 Or .Item("idFolha") = 11 Or .Item("idFolha") = 12 Then
                            If wc_pd = "P" Then
                                total += .Item("valor")
                            End If
                        Else
                            If .Item("pd") = wc_pd Then
                                total += .Item("valor")
                            End If
                        End If

                    End If
                End If
            End With
        Next

        Return total

    End Function

    ''' <summary>
    ''' The report gets the logo shown on the form and the whole dsRel as its data source. The flag
    ''' is set as soon as ShowPreview returns, whether or not anything is printed.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim xtRel As New rptRecibo
        xtRel.XrPictureBox1.Image = pctLogo710x355.Image

        xtRel.DataSource = dsRel
        xtRel.ShowPreview()
        VariaveisPublicas.stFolha.impressaolojaok = True

    End Sub
    ''' <summary>
    ''' Decodes the byte array in the first row of the logotipo table. Any failure, such as a
    ''' missing table, no rows, a null value or bad image data, leaves the picture box empty, and
    ''' the function still returns True.
    ''' </summary>
    Public Function carregar_logo() As Boolean

        Try

            Dim imgBytes() As Byte = CType(dsRel.Tables("logotipo").Rows(0).Item("logo"), Byte())
            ' The stream is left open because a GDI+ Bitmap needs its source stream for its whole
            ' lifetime.
            Dim imgMemoryStream As New MemoryStream(imgBytes)
            Dim imgImage As Bitmap = New Bitmap(imgMemoryStream)
            pctLogo710x355.Image = imgImage

        Catch ex As Exception
            pctLogo710x355.Image = Nothing
            pctLogo710x355.Refresh()
        End Try

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
