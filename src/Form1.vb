Public Class Form1
    Public dn As Date

    Private Sub btnDiasVida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiasVida.Click
        Dim dataAtual As Date
        Dim dias As Integer
        Dim Ano As Long

        dataAtual = Now
        'pega data atual
        dn = DateTimePicker1.Value
        'pega data informada no campo DataTimePicker1
        dias = dataAtual.Subtract(dn).TotalDays
        'Calcula os dias entre a data de hoje e a informada
        lblDias.Text = dias

        'Faz o calculo sem dar erro caso mude a Data do computador
        Ano = DateDiff(DateInterval.Year, dn, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        ' DateDiff counts year boundaries crossed, so subtract one until this year's birthday:
        ' born 31 Dec and checked on 1 Jan gives 1, corrected to 0. In non-leap years a 29 Feb
        ' birthday counts from 1 Mar.
        If DateSerial(Today.Year, dn.Month, dn.Day) > Today Then
            Ano = Ano - 1
        End If

        lblidade.Text = Ano
        lblDiaHoje.Text = dataAtual
        lblDia.Text = dataAtual.Day
        lblMes.Text = dataAtual.Month
        lblAno.Text = dataAtual.Year
        lblDiaSemana.Text = WeekdayName(Weekday(dataAtual), False, FirstDayOfWeek.Sunday)
        lblMesAno.Text = MonthName(dataAtual.Month, False)

        If Ano >= 18 Then
            ' Verifica se é maior ou menor de idade para exibir o texto correspondente
            lblmaior.Text = "Maior de idade."
        Else
            lblmaior.Text = "Menor de idade."
        End If
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising form closing events.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

End Class
