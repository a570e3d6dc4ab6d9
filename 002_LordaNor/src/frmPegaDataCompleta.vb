''' <summary>
''' Lets the user choose a date range and returns it through the shared stPegaData structure: inicio
''' and final hold the range, and confirma is set to True when a choice is made. Load fills the two
''' date editors from stPegaData. Each button works out a range from Today, the editors or the spin
''' editors, writes it to stPegaData, sets confirma and disposes the form. The caller must therefore
''' read stPegaData after the form closes. If the form is closed without a button, confirma is left
''' as it was.
''' </summary>
Public Class frmPegaDataCompleta

    Private Sub frmPegaDataCompleta_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' Day 1, month 1, year 1 is the default value of an unset Date, so only a range never set
        ' before is replaced by primeiro_dia and ultimo_dia of Today. A range left by an earlier
        ' use is shown again.
        If stPegaData.inicio.Day = 1 And stPegaData.inicio.Month = 1 And stPegaData.inicio.Year = 1 Then

            stPegaData.inicio = primeiro_dia(Today)
            stPegaData.final = ultimo_dia(Today)

        End If


        dtInicio.DateTime = stPegaData.inicio
        dtFinal.DateTime = stPegaData.final

        ' These spin values are reset on every load: spDias feeds cmdXdias, spMesesAtras feeds
        ' cmdXmesesAtras, and spXmeses and spYmeses feed cmdXmesesYmeses.
        spDias.Value = 45
        spMesesAtras.Value = 3
        spXmeses.Value = 6
        spYmeses.Value = 3


    End Sub
    Private Sub DateNavigator1_MouseUp(sender As Object, e As MouseEventArgs) Handles DateNavigator1.MouseUp

        dtInicio.DateTime = DateNavigator1.SelectionStart
        ' SelectionEnd is treated as exclusive, so one day is taken off. The final editor then
        ' shows the last day of the selection.
        dtFinal.DateTime = DateNavigator1.SelectionEnd.AddDays(-1)

    End Sub

    Private Sub cmdPeriodo_Click(sender As Object, e As EventArgs) Handles cmdPeriodo.Click
        ' The editor values are committed as they are, with no check that inicio comes before
        ' final.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdOntem_Click(sender As Object, e As EventArgs) Handles cmdOntem.Click
        stPegaData.inicio = Today.AddDays(-1)
        stPegaData.final = Today.AddDays(-1)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdHoje_Click(sender As Object, e As EventArgs) Handles cmdHoje.Click
        stPegaData.inicio = Today
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdAmanha_Click(sender As Object, e As EventArgs) Handles cmdAmanha.Click
        stPegaData.inicio = Today.AddDays(1)
        stPegaData.final = Today.AddDays(1)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdSemanaPassada_Click(sender As Object, e As EventArgs) Handles cmdSemanaPassada.Click

        Dim VARIAVEIS_Virada_Semana_Calculo As Integer = 0
        Dim dia_da_semana_Virada As Integer
        Dim data_final As Date

        ' Steps back from Today, counting Today itself, until Weekday with Sunday as day 1 returns
        ' 2 (Monday). Seven steps always reach a Monday, so the bound of 10 is never hit. For
        ' example, a Thursday stops after 3 steps back.
        For VARIAVEIS_Virada_Semana_Calculo = 0 To 10

            data_final = Today.AddDays(-1 * VARIAVEIS_Virada_Semana_Calculo)
            dia_da_semana_Virada = Weekday(data_final, FirstDayOfWeek.Sunday)

            If dia_da_semana_Virada = 2 Then

                Exit For

            End If

        Next


        ' The week before the current Monday-to-Sunday week. If the Monday found is the 10th, the
        ' range is the 3rd to the 9th.
        stPegaData.inicio = data_final.AddDays(-7)
        stPegaData.final = stPegaData.inicio.AddDays(6)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdEstaSemana_Click(sender As Object, e As EventArgs) Handles cmdEstaSemana.Click

        Dim VARIAVEIS_Virada_Semana_Calculo As Integer = 0
        Dim dia_da_semana_Virada As Integer
        Dim data_final As Date

        For VARIAVEIS_Virada_Semana_Calculo = 0 To 10

            data_final = Today.AddDays(-1 * VARIAVEIS_Virada_Semana_Calculo)
            dia_da_semana_Virada = Weekday(data_final, FirstDayOfWeek.Sunday)

            If dia_da_semana_Virada = 2 Then

                Exit For

            End If

        Next

        ' The current week runs from the Monday found through the following Sunday, six days
        ' later.
        stPegaData.inicio = data_final
        stPegaData.final = data_final.AddDays(6)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdProximaSemana_Click(sender As Object, e As EventArgs) Handles cmdProximaSemana.Click

        Dim VARIAVEIS_Virada_Semana_Calculo As Integer = 0
        Dim dia_da_semana_Virada As Integer
        Dim data_final As Date

        ' Same Monday search as the other week buttons. The range is then shifted one week
        ' forward.
        For VARIAVEIS_Virada_Semana_Calculo = 0 To 10

            data_final = Today.AddDays(-1 * VARIAVEIS_Virada_Semana_Calculo)
            dia_da_semana_Virada = Weekday(data_final, FirstDayOfWeek.Sunday)

            If dia_da_semana_Virada = 2 Then
                Exit For
            End If

        Next

        stPegaData.inicio = data_final.AddDays(+7)
        stPegaData.final = stPegaData.inicio.AddDays(6)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdMesPassado_Click(sender As Object, e As EventArgs) Handles cmdMesPassado.Click

        stPegaData.inicio = primeiro_dia(Today.AddMonths(-1))
        stPegaData.final = ultimo_dia(Today.AddMonths(-1))
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdEsteMes_Click(sender As Object, e As EventArgs) Handles cmdEsteMes.Click
        stPegaData.inicio = primeiro_dia(Today)
        stPegaData.final = ultimo_dia(Today)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdProximoMes_Click(sender As Object, e As EventArgs) Handles cmdProximoMes.Click

        stPegaData.inicio = primeiro_dia(Today.AddMonths(+1))
        stPegaData.final = ultimo_dia(Today.AddMonths(+1))
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmd60dias_Click(sender As Object, e As EventArgs) Handles cmd60dias.Click

        stPegaData.inicio = Today.AddDays(-60)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmd30Dias_Click(sender As Object, e As EventArgs) Handles cmd30Dias.Click

        stPegaData.inicio = Today.AddDays(-30)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmd15dias_Click(sender As Object, e As EventArgs) Handles cmd15dias.Click

        stPegaData.inicio = Today.AddDays(-15)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmd7dias_Click(sender As Object, e As EventArgs) Handles cmd7dias.Click
        stPegaData.inicio = Today.AddDays(-7)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmd3dias_Click(sender As Object, e As EventArgs) Handles cmd3dias.Click
        stPegaData.inicio = Today.AddDays(-3)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdXdias_Click(sender As Object, e As EventArgs) Handles cmdXdias.Click
        ' Counts back spDias days from Today, so the default of 45 gives a range of the last 45
        ' days through today.
        stPegaData.inicio = Today.AddDays(-spDias.Value)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdInicioMes_Click(sender As Object, e As EventArgs) Handles cmdInicioMes.Click
        stPegaData.inicio = primeiro_dia(Today)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdInicioAno_Click(sender As Object, e As EventArgs) Handles cmdInicioAno.Click
        Dim string_data_inicio As String
        ' The string is turned into a Date by implicit conversion, which parses it with the
        ' current culture. Day and month are both 01, so day-first and month-first formats give
        ' the same date.
        string_data_inicio = "01/01/" & Year(Today).ToString
        stPegaData.inicio = string_data_inicio
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdXmesesAtras_Click(sender As Object, e As EventArgs) Handles cmdXmesesAtras.Click
        Dim data_x As Date
        ' With the default of 3 and Today on 15 May, data_x is 15 February. primeiro_dia of that
        ' date starts the range, and the range ends today.
        data_x = Today.AddMonths(spMesesAtras.Value * -1)
        stPegaData.inicio = primeiro_dia(data_x)
        stPegaData.final = Today
        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdXmesesYmeses_Click(sender As Object, e As EventArgs) Handles cmdXmesesYmeses.Click

        Dim data_x As Date
        ' Goes X months back for the start, then Y-1 months forward from there for the end. With
        ' X=6, Y=3 and Today on 15 May: inicio comes from 15 November, data_x becomes 15 January,
        ' and final is ultimo_dia of 15 January. The range spans Y months.
        data_x = Today.AddMonths(spXmeses.Value * -1)
        stPegaData.inicio = primeiro_dia(data_x)
        data_x = data_x.AddMonths(spYmeses.Value - 1)
        stPegaData.final = ultimo_dia(data_x)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub
End Class
