''' <summary>J4 to J7 through the sheets' own handlers.</summary>
Public Class SheetTests
    ''' <summary>J4: a task opens its entry box, its "Lösung" button or its choices.</summary>
    <Fact>
    Public Sub OpeningATaskShowsItsEntryBoxItsSolutionOrItsChoices()
        Dim sheet1 = Forms.Ungleich1
        sheet1.Show()
        Click(sheet1.Aufgabe2)
        Assert.False(sheet1.Aufgabe2.Enabled)
        Assert.EndsWith("f) 7x - 18 ≥ 2x - 13    x ≥ ", sheet1.Text2.Text)
        Assert.True(sheet1.Eintrag2.Visible)
        Assert.False(sheet1.Loesung2.Visible)

        Click(sheet1.Aufgabe1)
        Assert.False(sheet1.Aufgabe1.Enabled)
        Assert.True(sheet1.Loesung1.Visible)
        sheet1.Close()

        Dim sheet6 = Forms.Ungleich6
        sheet6.Show()
        Click(sheet6.Aufgabe2)
        Assert.EndsWith("(x + 2)² < 9             < x < 1", sheet6.Text2.Text)
        sheet6.Close()

        Dim sheet12 = Forms.Ungleich12
        sheet12.Show()
        Click(sheet12.Aufgabe1)
        Assert.Contains("in Werk 2 noch 3 Arbeitstakte", sheet12.Text1.Text)
        sheet12.Close()

        Dim sheet9 = Forms.Ungleich9
        sheet9.Show()
        Click(sheet9.Aufgabe9)
        Assert.True(sheet9.a1.Visible AndAlso sheet9.b1.Visible AndAlso sheet9.c1.Visible AndAlso sheet9.d.Visible)
        Assert.False(sheet9.Loesung9.Visible)
        sheet9.Close()
    End Sub

    ''' <summary>
    ''' J5: only Enter checks; an empty box asks for an entry and stays open; the exact answer is
    ''' right. (A wrong answer is checked for every box in EntryBoxTests.)
    ''' </summary>
    <Fact>
    Public Sub EnterChecksTheTypedAnswer()
        Dim sheet = Forms.Ungleich2
        sheet.Show()
        Click(sheet.Aufgabe1)
        Assert.Null(Message(Sub() Press(sheet.Eintrag1, "5"c)))

        Assert.Equal("Bitte eíne Eingabe machen!", Message(Sub() Press(sheet.Eintrag1, ChrW(13))))
        Assert.False(sheet.Eintrag1.ReadOnly)
        Assert.False(sheet.Loesung1.Visible)

        sheet.Eintrag1.Text = "0,25"
        Assert.Equal("Richtig", Message(Sub() Press(sheet.Eintrag1, ChrW(13))))
        Assert.True(sheet.Eintrag1.ReadOnly)
        Assert.Equal("0,25", sheet.Eintrag1.Text)
        Assert.True(sheet.Loesung1.Visible)
        sheet.Close()
    End Sub

    ''' <summary>
    ''' J7: the hint picture follows a left-button drag, keeping its grip point, and a right click
    ''' hides it. (That it appears, and goes once the box holds an answer, is in EntryBoxTests.)
    ''' </summary>
    <Theory>
    <InlineData("Ungleich6", "Aufgabe2")>
    <InlineData("Ungleich7", "Aufgabe2")>
    <InlineData("Ungleich9", "Aufgabe3")>
    Public Sub HintPictureIsDraggedAndHiddenByARightClick(sheetName As String, task As String)
        Dim opened = Sheet(sheetName)
        opened.Show()
        Click(Ctl(opened, task))
        Dim picture = Ctl(opened, "Bild1")
        Dim start = picture.Location

        Cursor.Position = New Point(300, 200)
        Raise(picture, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Cursor.Position = New Point(330, 220)
        Raise(picture, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 30, 0))
        Assert.Equal(New Point(start.X + 30, start.Y + 20), picture.Location)

        Cursor.Position = New Point(360, 240)
        Raise(picture, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 70, 50, 0))
        Assert.Equal(New Point(start.X + 30, start.Y + 20), picture.Location)

        Raise(picture, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0))
        Assert.False(picture.Visible)
        opened.Close()
    End Sub
End Class
