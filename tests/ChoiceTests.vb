''' <summary>J6: every choice of every choice task.</summary>
Public Class ChoiceTests
    ''' <summary>Sheet, task, choice clicked, message, all choices of the task, its "Lösung" button.</summary>
    Public Shared ReadOnly Property Choices As New TheoryData(Of String, String, String, String, String, String) From {
        {"Ungleich9", "Aufgabe1", "Punkta", "b ist richtig", "Punkta Punktb Punktc", "Loesung1"},
        {"Ungleich9", "Aufgabe1", "Punktb", "Richtig", "Punkta Punktb Punktc", "Loesung1"},
        {"Ungleich9", "Aufgabe1", "Punktc", "b ist richtig", "Punkta Punktb Punktc", "Loesung1"},
        {"Ungleich9", "Aufgabe5", "Ja", "Richtig", "Ja Nein", "Loesung5"},
        {"Ungleich9", "Aufgabe5", "Nein", "Ja ist richtig", "Ja Nein", "Loesung5"},
        {"Ungleich9", "Aufgabe7", "Ja1", "Richtig", "Ja1 Nein1", "Loesung7"},
        {"Ungleich9", "Aufgabe7", "Nein1", "Ja ist richtig", "Ja1 Nein1", "Loesung7"},
        {"Ungleich9", "Aufgabe9", "a1", "d ist richtig", "a1 b1 c1 d", "Loesung9"},
        {"Ungleich9", "Aufgabe9", "b1", "d ist richtig", "a1 b1 c1 d", "Loesung9"},
        {"Ungleich9", "Aufgabe9", "c1", "d ist richtig", "a1 b1 c1 d", "Loesung9"},
        {"Ungleich9", "Aufgabe9", "d", "Richtig", "a1 b1 c1 d", "Loesung9"},
        {"Ungleich10", "Aufgabe2", "Ja", "Richtig", "Ja Nein", "Loesung2"},
        {"Ungleich10", "Aufgabe2", "Nein", "Ja ist richtig", "Ja Nein", "Loesung2"}}

    ''' <summary>
    ''' Each row opens the task first so its choices can be clicked, then clicks one choice and
    ''' requires every choice of that task disabled and its solution button shown, right choice or
    ''' wrong.
    ''' </summary>
    <Theory>
    <MemberData(NameOf(Choices))>
    Public Sub ChoiceIsAnsweredAndLocksTheTask(sheetName As String, task As String, choice As String,
                                               expected As String, taskChoices As String, solution As String)
        Dim opened = Sheet(sheetName)
        opened.Show()
        Click(Ctl(opened, task))
        ' Message closes the handler's modal box from a timer and returns its text: "Richtig" for
        ' the right choice, else the right one named, e.g. "b ist richtig" for Punkta.
        Assert.Equal(expected, Message(Sub() Click(Ctl(opened, choice))))
        ' Splitting "Ja Nein" gives two names; each is passed as the assertion message, so a
        ' failure names the choice left enabled.
        For Each name In taskChoices.Split(" "c)
            Assert.False(Ctl(opened, name).Enabled, name)
        Next
        Assert.True(Ctl(opened, solution).Visible)
        ' Closing disposes the sheet, so the next row gets a fresh default instance with no locked
        ' tasks.
        opened.Close()
    End Sub
End Class
