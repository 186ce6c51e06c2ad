''' <summary>
''' Runs an inequality exercise form where each task button disables itself, resets fehler, and
''' shows either a task text with an answer box or just a solution link. For tasks 1 and 3, pressing
''' Enter compares the typed text with a fixed string. A correct answer locks the box, while a wrong
''' one is overwritten with the expected value and sets fehler to 1; in both cases the solution link
''' then appears. Each solution link hands a web address to Process.Start to open a PDF. Bild1 is a
''' picture that can be dragged with the left mouse button and is hidden by a right-click or once a
''' non-empty answer is submitted.
''' </summary>
Public Class Ungleich2
    Dim p As Process
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Private Declare Auto Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

    Dim fehler As Integer
    Dim x As Integer
    Dim y As Integer
    Dim newpoint As New Point

#Region "Aufgaben"

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means this task's text and state are set up only once per form
        ' instance.
        Aufgabe1.Enabled = False
        fehler = 0
        Text1.Text = "Bestimmen Sie die Lösungsmenge der 
Ungleichungen für x ∈ ℚ:

                   5
a) 5x - 4 < --- x + 6
                   6

                   3x
b) 4x + 2 ≥ ---- + 6
                    7 

             1
c) 7x + --- < 14x - 1,5       x > 
             4"


        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Text3.Text = "Bestimmen Sie die Lösungsmenge der 
Ungleichungen für x ∈ ℚ:

     4           13       2         1
a) ---x - 18----- < ---x + 6---
     3           15       5         3

           3(x + 1)           x - 1
b) 2 + ----------- < 3 - -------
                 8                  4

     2x - 1     x + 6
c) -------- < -------
         3           2

     3x - 1     13 - x       7x      11(x + 3)
d) -------- - ---------- > ----- - -------------     x >
         5           2            3             6"
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehler = 0
    End Sub

#End Region

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

        ' Ungleich0 is made visible before Me.Close so that a window is still shown after this one
        ' closes.
        Ungleich0.Visible = True
        Me.Close()
    End Sub

#Region "Eintragswerte"

    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Chr(Keys.Enter) is carriage return (13), so only Enter triggers the check and other keys
        ' just type into the box.
        If e.KeyChar = Chr(Keys.Enter) Then
            ' The comparison is an exact string match, so "0.25", "1/4" or extra spaces count as
            ' wrong. The value is the bound from c): 7x + 1/4 < 14x - 1,5 gives 1,75 < 7x, so x >
            ' 0,25.
            If Eintrag1.Text = "0,25" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "0,25"
                Eintrag1.ReadOnly = True
                ' fehler is reset to 0 each time a task opens and set to 1 only when a wrong answer was
                ' replaced.
                fehler = 1
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
            ' This runs after every branch, so Bild1 stays visible only when the input was empty.
            If Eintrag1.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' The bound comes from d): multiplying by 30 gives 33x - 201 > 15x - 165, so 18x > 36
            ' and x > 2.
            If Eintrag3.Text = "2" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "2"
                Eintrag3.ReadOnly = True
                fehler = 1
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
            If Eintrag3.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

#End Region

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt-archiv.example/Ungleich/Ungleich_Aufgabe_8.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt-archiv.example/Ungleich/Ungleich_Aufgabe_9.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt-archiv.example/Ungleich/Ungleich_Aufgabe_10.pdf")
    End Sub

#Region "Bild"

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick

        ' Only the right button hides the picture, because the left button is used for dragging.
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The stored offset is the distance from the picture's location to the cursor at the moment of
    ''' pressing. MouseMove subtracts it so the grabbed point stays under the cursor.
    ''' </summary>
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Startpunkt des Bildes ermitteln
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        ' Example: with the cursor at (300,200) and the picture at (100,50), the offset is
        ' (200,150). When the cursor moves to (310,205), the picture moves to (110,55).
        If e.Button = MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents processes pending messages so the picture is redrawn while the mouse keeps
            ' moving.
            Application.DoEvents()
        End If
    End Sub

#End Region

End Class
