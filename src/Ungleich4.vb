' Runs a page of four inequality exercises. Clicking an exercise button disables it and resets
' fehler, then either reveals that exercise's solution link directly (exercises 1 and 3) or writes
' the task text and opens an answer box (exercises 2 and 4). Pressing Enter in an answer box
' checks the entry, locks the box, reveals the solution link and hides the picture Bild1. Bild1
' can be dragged with the left button and hidden with the right.
Imports System.Runtime.InteropServices

Public Class Ungleich4
    Dim p As Process
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean
    End Function

    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2

    ''' <summary>
    ''' x and y hold the cursor's offset from Bild1's corner, captured on mouse-down and reused on
    ''' every move of that drag.
    ''' </summary>
    Dim fehler, x, y As Integer
    Dim newpoint As New Point


    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Aufgabe1.Enabled = False
        fehler = 0
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' Padding spaces and vbLf breaks place numerators and denominators above and below the
        ' dashed fraction bars, so edits must keep these column widths.
        Text2.Text = "Bestimmen Sie die Lösungsmenge der " _
         & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf &
                 "  x² + 17      x - 2        5   " & vbLf & "----------- ≤ -------- - -------    x ≤ - 2,5 v -1 < x <             " & vbLf & "    x² - 1       x + 1     x - 1"
        Eintrag2.Visible = True
        Eintrag2.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Aufgabe4.Enabled = False
        Text4.Text = "Bestimmen Sie die Lösungsmenge der " _
         & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf &
                 "     1             1       " & vbLf & "--------- - --------- ≤ 0     x ≤         ∨- 3 < x < 2 " & vbLf & " 2x - 4     3x + 9          "
        Eintrag4.Visible = True
        Eintrag4.Focus()
        fehler = 0
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Ungleich0 is made visible before Me.Close, so another form is on screen when this one
        ' goes away.
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only Enter triggers the check. The match is exact, so Eintrag2.MaxLength must
    ''' stay at least as long as "1".
    ''' </summary>
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Keys.Return is 13, the carriage return a TextBox receives for Enter; other keys fall
        ' through as normal typing.
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag2.Text = "1" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "1"
                Eintrag2.ReadOnly = True
                ' fehler is set to 1 only when a wrong entry was replaced. Each exercise click resets
                ' it to 0.
                fehler = 1
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
            ' Only the empty-entry branch leaves the text empty, so Bild1 hides after a correct or
            ' replaced answer but stays when the user is asked to type something.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag2_Keypress with "-13" expected; the match is exact, so "- 13" counts as
    ''' wrong and is overwritten.
    ''' </summary>
    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag4.Text = "-13" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "-13"
                Eintrag4.ReadOnly = True
                fehler = 1
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
            If Eintrag4.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Passes the address to Process.Start so the worked solution opens outside this program.
        Process.Start("https://www.rechenhilfe.example/Ungleich/Ungleich_Aufgabe_21.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.rechenhilfe.example/Ungleich/Ungleich_Aufgabe_22.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.rechenhilfe.example/Ungleich/Ungleich_Aufgabe_23.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.rechenhilfe.example/Ungleich/Ungleich_Aufgabe_24.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates and Location is parent-relative, but subtracting
        ' the same offset in MouseMove keeps the picture under the cursor. Example: cursor
        ' (300,200), picture (250,180) gives offset (50,20); cursor (310,205) then places it at
        ' (260,185).
        x = Control.MousePosition.X - Bild1.Location.X
        y = Control.MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = MouseButtons.Left Then
            newpoint = Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents processes pending messages so the form redraws at each drag step.
            Application.DoEvents()
        End If
    End Sub
End Class
