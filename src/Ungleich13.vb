' Shows four word problems on linear inequalities and optimization, each opened by its own button,
' and lets a dragable picture be moved around the form. Exercises 1 and 3 reveal a question text
' and an answer box: pressing Enter compares the typed text with a fixed answer, then locks the
' box and shows a solution link. Exercises 2 and 4 show their solution link at once. Each solution
' link passes a PDF address to Process.Start. The shared field fehler is cleared when an exercise
' opens and set when a wrong answer gets replaced.
Imports System.Runtime.InteropServices

Public Class Ungleich13
    Dim p As Process
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean
    End Function
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' All three are Integer: x and y hold the offset between the pointer and Bild1's location,
    ''' captured on mouse down and applied on every drag move.
    ''' </summary>
    Dim fehler, x, y As Integer
    Dim newpoint As New Point

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button lets each exercise be opened only once per form instance.
        Aufgabe1.Enabled = False
        Text1.Text = "Ein Mensch braucht wöchentlich mindestens " & vbLf &
            "70 mg Vitamin H und 150 mg Vitamin B. Es gibt " & vbLf &
            "Tabletten der Sorte A mit 10 mg H und 30 mg B " & vbLf &
            "pro Gramm und die Sorte B mit 20 mg H und " & vbLf &
            "10 mg B pro Gramm. Die Sorte A kostet 0,50 € " & vbLf &
            "pro g und die Sorte B 0,4 € pro g. " & vbLf &
            "Wieviel g von jeder Sorte muss er in einer " & vbLf &
            "Woche einnehmen, um zu möglichst geringen " & vbLf &
            "Kosten K seinen Bedarf zu decken?" & vbLf &
            "Es sind          g der Sorte A."
        fehler = 0
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' This exercise has no answer box, so the solution link is offered directly.
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Text3.Text = "2 Bauteile A und B werden an 3 Werkzeug-" & vbLf &
            "maschinen bei der Herstellung bearbeitet. In der " & vbLf &
            "Matrix sind die Bearbeitungszeiten pro Bauteil " & vbLf &
            "in Minuten dargestellt." & vbLf &
            "                                    A                 B" & vbLf &
            "Maschine 1                     3                 6" & vbLf &
            "Maschine 2                     6                 4" & vbLf &
            "Maschine 3                     6                 0" & vbLf &
            "Maschine 1 und 2 stehen täglich höchstens " & vbLf &
            "6 Stunden, Maschine 3 5 Stunden zur Verfügung. " & vbLf &
            "Bauteil A kann mit einem Gewinn von 10 €, " & vbLf &
            "Bauteil B zu einem von 12 € verkauft werden. " & vbLf &
            "Wieviele Bauteile A und B muss man täglich " & vbLf &
            "herstellen, um einen maximalen Gewinn G zu " & vbLf &
            "erzielen?            Bauteile B"
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        fehler = 0

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Shows the Ungleich0 form again before closing this one, so the user returns to it.
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only Enter triggers the check. The comparison is an exact string match, so "4.6" or "4,6 "
    ''' count as wrong and are overwritten with "4,6".
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag1.Text = "4,6" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "4,6"
                Eintrag1.ReadOnly = True
                ' fehler is reset to 0 when an exercise opens and set to 1 only when a wrong answer was
                ' replaced.
                fehler = 1
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as exercise 1, but the expected text is "45".
    ''' </summary>
    Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag3.Text = "45" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "45"
                Eintrag3.ReadOnly = True
                fehler = 1
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' The address goes to Process.Start, which hands it to whatever the system uses to open
        ' it.
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_92.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_93.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_94.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_95.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture, and this form's code never makes it visible again.
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates. Subtracting the current location gives an offset
        ' that stays fixed while the form itself does not move. Example: with the pointer at
        ' (500,300) and Bild1 at (120,80), the offset is (380,220).
        x = Control.MousePosition.X - Bild1.Location.X
        y = Control.MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Continuing the example, a pointer at (510,305) minus the offset (380,220) places
            ' Bild1 at (130,85), so it follows the pointer without jumping.
            newpoint = Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' Processes pending messages so the form repaints while the picture is dragged.
            Application.DoEvents()
        End If
    End Sub
End Class
