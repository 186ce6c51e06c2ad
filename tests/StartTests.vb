Imports System.Reflection

Public Class StartTests
    ''' <summary>J1: the program's own start makes the menu its main form.</summary>
    <Fact>
    Public Sub StartShowsTheMenuWithItsTopicsAndTheCalculatorButton()
        Dim app As New Global.Ungleich.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim menu = CType(Member(app, "MainForm"), Global.Ungleich.Ungleich0)

        Assert.Same(Forms.Ungleich0, menu)
        menu.Show()
        Assert.True(menu.Visible)
        Assert.Equal("Ungleichungen, Ungleichungssysteme, Lineare Optimierung", menu.Label21.Text)
        Assert.Equal({"Rechnen mit Ungleichungen" & vbCrLf, "Ungleichungen mit Brüchen", "Bruchungleichungen",
                      "Betragsungleichungen", "Quadratische und höhere Ungleichungen",
                      "Lineare Ungleichungssysteme, Planungsgebiete", "Lineare Optimierung"},
                     {menu.Label1.Text, menu.Label2.Text, menu.Label3.Text, menu.Label4.Text,
                      menu.Label7.Text, menu.Label8.Text, menu.Label9.Text})
        Assert.Equal("Brauchen Sie den Windows-Rechner?" & vbCrLf & "Bitte klicken.", menu.Rechner.Text)
    End Sub

    ''' <summary>J3: the calculator button starts calc.exe (stubs/calc.exe on PATH).</summary>
    <Fact>
    Public Sub CalculatorButtonStartsTheCalculator()
        Dim menu = Forms.Ungleich0
        Click(menu.Rechner)
        Dim calculator = CType(Member(menu, "p"), Process)
        Try
            Assert.Equal("calc.exe", calculator.StartInfo.FileName)
            Assert.False(calculator.HasExited)
        Finally
            Process.GetProcessById(calculator.Id).Kill()
        End Try
    End Sub

    ''' <summary>
    ''' J3 where calc.exe is a launcher that exits at once (tests/Launcher first on PATH): the click
    ''' throws nothing. Its exit races the click's wait, so the button is clicked many times.
    ''' </summary>
    <Fact>
    Public Sub CalculatorButtonBearsALauncherThatExitsAtOnce()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Launcher") & IO.Path.PathSeparator & path)
        Try
            For i = 1 To 1000
                Click(Forms.Ungleich0.Rechner)
            Next
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
