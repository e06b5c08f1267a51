Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' Drives the real Form1 under the display that xvfb-run gives the test command.
Public Class Form1Tests

    ' Picks a birth date as a user does (the picker keeps its time of day), presses
    ' "Efetuar Calculos" and returns the form, whose labels are read with Label.
    Private Shared Function Calcular(ByVal nascimento As Date) As Form1
        Dim form As New Form1()
        form.Show()
        Dim picker = CType(form.Controls.Find("DateTimePicker1", True)(0), DateTimePicker)
        picker.Value = nascimento.Date + picker.Value.TimeOfDay
        CType(form.Controls.Find("btnDiasVida", True)(0), Button).PerformClick()
        Return form
    End Function

    Private Shared Function Label(ByVal form As Form1, ByVal name As String) As String
        Return form.Controls.Find(name, True)(0).Text
    End Function

    <Fact>
    Public Sub EfetuarCalculosFillsThePanelUnderAWeekFromMonday()
        Dim before = Thread.CurrentThread.CurrentCulture
        Dim culture As New CultureInfo("pt-PT")
        Assert.Equal(DayOfWeek.Monday, culture.DateTimeFormat.FirstDayOfWeek)
        Thread.CurrentThread.CurrentCulture = culture
        Try
            Dim nascimento As New Date(1990, 6, 20)
            Using form = Calcular(nascimento)
                Dim hoje = Today
                Assert.Equal((hoje - nascimento).Days.ToString(), Label(form, "lblDias"))
                Assert.Equal((hoje.Year - nascimento.Year - If(hoje < New Date(hoje.Year, nascimento.Month, nascimento.Day), 1, 0)).ToString(), Label(form, "lblidade"))
                Assert.InRange(Date.Parse(Label(form, "lblDiaHoje"), culture), Now.AddMinutes(-1), Now)
                Assert.Equal(hoje.Day.ToString(), Label(form, "lblDia"))
                Assert.Equal(hoje.Month.ToString(), Label(form, "lblMes"))
                Assert.Equal(hoje.Year.ToString(), Label(form, "lblAno"))
                Assert.Equal(culture.DateTimeFormat.GetDayName(hoje.DayOfWeek), Label(form, "lblDiaSemana"))
                Assert.Equal(culture.DateTimeFormat.GetMonthName(hoje.Month), Label(form, "lblMesAno"))
                Assert.Equal("Maior de idade.", Label(form, "lblmaior"))
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    <Fact>
    Public Sub AgeCountsOnlyBirthdaysReachedThisYear()
        Dim dezoito = Today.AddYears(-18)
        Using form = Calcular(dezoito)
            Assert.Equal("18", Label(form, "lblidade"))
            Assert.Equal("Maior de idade.", Label(form, "lblmaior"))
        End Using
        Using form = Calcular(dezoito.AddDays(1))
            Assert.Equal("17", Label(form, "lblidade"))
            Assert.Equal("Menor de idade.", Label(form, "lblmaior"))
        End Using
    End Sub

    ' The built program in its own process: its window opens, and pressing "Sair" ends it.
    <Fact>
    Public Sub SairEndsTheProgram()
        Dim sair As Control
        Using form As New Form1()
            form.Show()
            sair = form.Controls.Find("Button1", True)(0)
        End Using
        ' Lets the host close the windows it disposed, so that the search below finds only the program's.
        Application.DoEvents()
        ' CodeBase, not Location: the test host runs a shadow copy, away from the program's own DLLs.
        Dim programa = Process.Start("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """")
        Try
            Dim clique = Process.Start("bash", String.Format(
                "-c ""w=$(timeout 60 xdotool search --sync --onlyvisible --name '^Trabalhar com datas no VB 2010$') && sleep 1 && xdotool mousemove --window $w {0} {1} click 1""",
                sair.Left + sair.Width \ 2, sair.Top + sair.Height \ 2))
            clique.WaitForExit()
            Assert.Equal(0, clique.ExitCode)
            Assert.True(programa.WaitForExit(15000), "the program still runs after Sair")
        Finally
            If Not programa.HasExited Then programa.Kill()
        End Try
    End Sub

End Class
