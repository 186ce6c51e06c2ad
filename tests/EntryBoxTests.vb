''' <summary>J5 and J7: a wrong answer in every entry box of every sheet.</summary>
Public Class EntryBoxTests
    ''' <summary>Sheet, task, entry box, expected answer, its "Lösung" button, whether a hint picture shows.</summary>
    Public Shared ReadOnly Property EntryBoxes As New TheoryData(Of String, String, String, String, String, Boolean) From {
        {"Ungleich1", "Aufgabe2", "Eintrag2", "1", "Loesung2", False},
        {"Ungleich1", "Aufgabe4", "Eintrag4", "10", "Loesung4", False},
        {"Ungleich1", "Aufgabe6", "Eintrag6", "-3,125", "Loesung6", False},
        {"Ungleich2", "Aufgabe1", "Eintrag1", "0,25", "Loesung1", False},
        {"Ungleich2", "Aufgabe3", "Eintrag3", "2", "Loesung3", False},
        {"Ungleich3", "Aufgabe2", "Eintrag2", "3", "Loesung2", False},
        {"Ungleich3", "Aufgabe4", "Eintrag4", "2", "Loesung4", False},
        {"Ungleich3", "Aufgabe6", "Eintrag6", "-1", "Loesung6", False},
        {"Ungleich3", "Aufgabe8", "Eintrag8", "-3", "Loesung8", False},
        {"Ungleich3", "Aufgabe10", "Eintrag10", "5", "Loesung10", False},
        {"Ungleich4", "Aufgabe2", "Eintrag2", "1", "Loesung2", False},
        {"Ungleich4", "Aufgabe4", "Eintrag4", "-13", "Loesung4", False},
        {"Ungleich5", "Aufgabe2", "Eintrag2", "3", "Loesung2", False},
        {"Ungleich5", "Aufgabe4", "Eintrag4", "0", "Loesung4", False},
        {"Ungleich5", "Aufgabe6", "Eintrag6", "-2,5", "Loesung6", False},
        {"Ungleich5", "Aufgabe8", "Eintrag8", "0,2", "Loesung8", False},
        {"Ungleich5", "Aufgabe10", "Eintrag10", "0,4", "Loesung10", False},
        {"Ungleich6", "Aufgabe2", "Eintrag2", "-5", "Loesung2", True},
        {"Ungleich6", "Aufgabe4", "Eintrag4", "-3", "Loesung4", True},
        {"Ungleich6", "Aufgabe6", "Eintrag6", "-3", "Loesung6", True},
        {"Ungleich6", "Aufgabe8", "Eintrag8", "-4", "Loesung8", True},
        {"Ungleich6", "Aufgabe10", "Eintrag10", "5", "Loesung10", True},
        {"Ungleich6", "Aufgabe12", "Eintrag12", "-3", "Loesung12", True},
        {"Ungleich7", "Aufgabe2", "Eintrag2", "-3", "Loesung2", True},
        {"Ungleich7", "Aufgabe4", "Eintrag4", "6", "Loesung4", False},
        {"Ungleich7", "Aufgabe6", "Eintrag6", "0", "Loesung6", False},
        {"Ungleich7", "Aufgabe8", "Eintrag8", "-11", "Loesung8", False},
        {"Ungleich7", "Aufgabe10", "Eintrag10", "2", "Loesung10", False},
        {"Ungleich7", "Aufgabe12", "Eintrag12", "-2", "Loesung12", False},
        {"Ungleich8", "Aufgabe1", "Eintrag2", "14", "Loesung1", False},
        {"Ungleich9", "Aufgabe3", "Eintrag4", "-2", "Loesung3", True},
        {"Ungleich9", "Aufgabe11", "Eintrag10", "8", "Loesung11", False},
        {"Ungleich11", "Aufgabe1", "Eintrag1", "375", "Loesung1", False},
        {"Ungleich11", "Aufgabe3", "Eintrag3", "2", "Loesung3", False},
        {"Ungleich11", "Aufgabe5", "Eintrag5", "64120", "Loesung5", False},
        {"Ungleich11", "Aufgabe7", "Eintrag7", "2", "Loesung7", False},
        {"Ungleich12", "Aufgabe1", "Eintrag1", "30", "Loesung1", False},
        {"Ungleich12", "Aufgabe3", "Eintrag3", "300", "Loesung3", False},
        {"Ungleich12", "Aufgabe5", "Eintrag5", "6", "Loesung5", False},
        {"Ungleich12", "Aufgabe7", "Eintrag7", "180", "Loesung7", False},
        {"Ungleich13", "Aufgabe1", "Eintrag1", "4,6", "Loesung1", False},
        {"Ungleich13", "Aufgabe3", "Eintrag3", "45", "Loesung3", False}}

    ''' <summary>
    ''' Task, box and solution come in separate columns because their numbers need not match, e.g.
    ''' Ungleich8 pairs Aufgabe1 with Eintrag2 and Ungleich9 pairs Aufgabe11 with Eintrag10.
    ''' </summary>
    <Theory>
    <MemberData(NameOf(EntryBoxes))>
    Public Sub WrongAnswerIsReplacedByTheExpectedOne(sheetName As String, task As String, boxName As String,
                                                     expected As String, solution As String, hint As Boolean)
        Dim opened = Sheet(sheetName)
        opened.Show()
        ' The box only becomes visible after its task is clicked.
        Click(Ctl(opened, task))
        Dim box = CType(Ctl(opened, boxName), RichTextBox)
        ' Every sheet is looked up for a Bild1 member; Member throws when the sheet has neither a
        ' field nor a property of that name.
        Dim picture = CType(Ctl(opened, "Bild1"), PictureBox)
        Assert.True(box.Visible)
        ' The hint picture shows only for rows flagged True, such as every task of Ungleich6, and
        ' then must carry an image.
        Assert.Equal(hint, picture.Visible)
        If hint Then Assert.NotNull(picture.Image)

        ' No expected answer in the table is "9", so this entry is always wrong.
        box.Text = "9"
        ' ChrW(13) is Enter, the only key that checks; the press is wrapped in Message because the
        ' handler's message box is modal.
        Assert.Equal("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", Message(Sub() Press(box, ChrW(13))))
        ' The expected answer is compared as text, so a decimal such as "-3,125" must match with
        ' its comma.
        Assert.Equal(expected, box.Text)
        ' After the correction the box is read-only and the solution button shows, so the task
        ' cannot be answered again.
        Assert.True(box.ReadOnly)
        Assert.True(Ctl(opened, solution).Visible)
        ' A box holding an answer hides the hint picture, even on rows where it was shown.
        Assert.False(picture.Visible)
        ' Closing disposes the sheet so the next row, often on the same sheet, starts from a new
        ' default instance.
        opened.Close()
    End Sub
End Class
