''' <summary>J2: the menu, "zurück" and "mehr" through the program's own default instances.</summary>
Public Class NavigationTests
    ''' <summary>
    ''' Menu labels and sheet numbers differ, e.g. Label4 opens Ungleich5 and Label9 opens
    ''' Ungleich11.
    ''' </summary>
    <Theory>
    <InlineData("Label1", "Ungleich1")>
    <InlineData("Label2", "Ungleich2")>
    <InlineData("Label3", "Ungleich3")>
    <InlineData("Label4", "Ungleich5")>
    <InlineData("Label7", "Ungleich6")>
    <InlineData("Label8", "Ungleich9")>
    <InlineData("Label9", "Ungleich11")>
    Public Sub TopicOpensItsSheetAndZurueckReturnsToTheMenu(topic As String, sheetName As String)
        Dim menu = Forms.Ungleich0
        menu.Show()
        Click(Ctl(menu, topic))
        ' Read after the click, so it returns the default instance the handler showed.
        Dim opened = Sheet(sheetName)
        Assert.True(opened.Visible)
        Assert.False(menu.Visible)

        ' On a sheet Label4 is the back link; the sheet must end disposed, not merely hidden.
        Click(Ctl(opened, "Label4"))
        Assert.True(menu.Visible)
        Assert.True(opened.IsDisposed)
    End Sub

    <Theory>
    <InlineData("Ungleich3", "Ungleich4")>
    <InlineData("Ungleich6", "Ungleich7")>
    <InlineData("Ungleich7", "Ungleich8")>
    <InlineData("Ungleich9", "Ungleich10")>
    <InlineData("Ungleich11", "Ungleich12")>
    <InlineData("Ungleich12", "Ungleich13")>
    Public Sub MehrOpensTheNextSheet(fromName As String, nextName As String)
        Dim from = Sheet(fromName)
        from.Show()
        ' On these sheets Label1 leads to the next sheet and disposes the current one.
        Click(Ctl(from, "Label1"))
        Dim [next] = Sheet(nextName)
        Assert.True([next].Visible)
        Assert.True(from.IsDisposed)
        [next].Close()
    End Sub

    ''' <summary>
    ''' Aufgabe1 is locked, the sheet left and reopened; since leaving disposed it, Forms.Ungleich1
    ''' yields a new instance with the task enabled and its solution hidden.
    ''' </summary>
    <Fact>
    Public Sub SheetOpenedAgainStartsFresh()
        Dim menu = Forms.Ungleich0
        Click(menu.Label1)
        Click(Forms.Ungleich1.Aufgabe1)
        Assert.False(Forms.Ungleich1.Aufgabe1.Enabled)
        Click(Forms.Ungleich1.Label4)

        Click(menu.Label1)
        Assert.True(Forms.Ungleich1.Aufgabe1.Enabled)
        Assert.False(Forms.Ungleich1.Loesung1.Visible)
        Click(Forms.Ungleich1.Label4)
    End Sub
End Class
