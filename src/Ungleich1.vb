''' <summary>
''' Drives an exercise form on linear inequalities. Each AufgabeN button is disabled on its first
''' click and then does one of two things: for tasks 1, 3, 5 and 7 it reveals LoesungN directly, and
''' for tasks 2, 4 and 6 it writes the task text and shows an EintragN box. Pressing Enter in a box
''' compares its text with one fixed answer string. A wrong non-empty entry is overwritten with that
''' answer and sets fehler, and either way the box locks and LoesungN appears. Clicking a LoesungN
''' control opens a matching PDF through the shell. Bild1 can be dragged with the left button and is
''' hidden by a right click or by the first non-empty submission.
''' </summary>
Public Class Ungleich1
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Aufgabe1.Enabled = False
        fehler = 0
        Loesung1.Visible = True
        Loesung1.Focus()


    End Sub
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False

        ' The trailing "x ≥ " prompt belongs to part f): 7x − 18 ≥ 2x − 13 gives 5x ≥ 5, so x ≥ 1,
        ' which is the string Eintrag2_Keypress expects.
        Text2.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichungen für x ∈ ℚ:" & vbLf & "a) 3x + 17 ≤ 29" & vbLf & "b) 19 + 4x ≥ 27" & vbLf & "c) 6x - 11 > 13" & vbLf & "d) 16 - 2x > 12" & vbLf & "e) 25 + x < 36" & vbLf & "f) 7x - 18 ≥ 2x - 13    " & "x ≥ "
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

        ' The "x ≤ " prompt follows part c): 24 − 15x ≥ 4 − 13x gives 20 ≥ 2x, so x ≤ 10, matching
        ' the "10" checked in Eintrag4_Keypress.
        Text4.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichungen für x ∈ ℚ:" & vbLf & "a) 4 * (x + 7) > 44" & vbLf & "b) 15 * (2x - 2) ≤ - 15" & vbLf & "c) 3 * (8 - 5x) ≥ 4 - 13x     " & "x ≤ " & vbLf & "d) 4 * (3x - 1) ≤ 19x - 4"
        Eintrag4.Visible = True
        Eintrag4.Focus()
        fehler = 0

    End Sub
    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        Aufgabe5.Enabled = False

        Loesung5.Visible = True
        Loesung5.Focus()
        fehler = 0

    End Sub
    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        ' The prompt follows part b): x² + 8x + 16 ≤ x² − 9 gives 8x ≤ −25, so x ≤ −3.125, which
        ' Eintrag6_Keypress expects written with a decimal comma.
        Text6.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichungen für x ∈ ℚ:" & vbLf & "a) (x + 5)² < (x - 3)²" & vbLf & "b) (x + 4)² ≤ " & "(x - 3)(x + 3)     " & "x ≤ " & vbLf & "c) (x - 4)(5 + x) ≥ (x + 1)²" & vbLf & "d) (3x - 4)² < (3x - 2)(3x + 2)"

        Eintrag6.Visible = True
        Eintrag6.Focus()
        fehler = 0

    End Sub
    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        Aufgabe7.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
        fehler = 0

    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Ungleich0 is made visible before this form closes.
        Ungleich0.Visible = True
        Close()

    End Sub
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress

        ' Only Enter submits, and other keys reach the box unchanged. The check is an exact string
        ' match, so "1.0" or " 1" counts as wrong and is overwritten.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            If Eintrag2.Text = "1" Then

                MsgBox("Richtig")
                ' ReadOnly stops the checked answer from being edited, but a further Enter re-runs
                ' the check and shows Richtig again.
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            Else
                ' Empty input only shows a prompt and leaves the box editable, so the student can
                ' try again.
                If Eintrag2.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag2.Text = "1"
                    Eintrag2.ReadOnly = True
                    ' fehler becomes 1 only when a wrong answer was replaced. Every task click sets it
                    ' back to 0.
                    fehler = 1
                    Loesung2.Visible = True
                    Loesung2.Focus()
                End If

            End If
            ' Runs after either branch: a correct or replaced answer is non-empty and hides Bild1,
            ' while empty input leaves it shown.
            If Eintrag2.Text = "" Then

            Else
                Bild1.Visible = False
            End If

        End If
    End Sub
    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            If Eintrag4.Text = "10" Then

                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            Else
                If Eintrag4.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag4.Text = "10"
                    Eintrag4.ReadOnly = True
                    fehler = 1
                    Loesung4.Visible = True
                    Loesung4.Focus()
                End If

            End If
            If Eintrag4.Text = "" Then

            Else
                Bild1.Visible = False
            End If
        End If
    End Sub
    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            ' The match is against the comma form, so "-3.125" or "-25/8" falls into the
            ' wrong-answer branch and is replaced.
            If Eintrag6.Text = "-3,125" Then

                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            Else
                If Eintrag6.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag6.Text = "-3,125"
                    Eintrag6.ReadOnly = True
                    Loesung6.Visible = True
                    Loesung6.Focus()
                    fehler = 1

                End If

            End If
            If Eintrag6.Text = "" Then

            Else
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start with a URL hands it to the shell, which opens it with the default handler.
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_1.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_2.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_3.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_4.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_5.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_6.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_7.pdf")
    End Sub

    Dim p As Process
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    Private Declare Function SetWindowPos Lib "user32.dll" _
   (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer,
   ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger
   ) As Boolean

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the image without any answer being submitted.
        If e.Button = MouseButtons.Right Then

            Bild1.Visible = False

        End If
    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Storing the cursor's offset from Bild1's corner keeps the image from jumping to the
        ' cursor when a drag starts. BringToFront keeps it above other controls while it moves.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub
    Dim fehler As Integer
    ''' <summary>
    ''' These hold the cursor offset from Bild1's location, set on MouseDown and read on every
    ''' MouseMove.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer
    Dim newpoint As New Point
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The stored offset is subtracted from the current cursor position. For example, with
            ' the cursor 10 px right of the corner and now at X 300, the new Location.X is 290.
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents processes pending messages so the form repaints while the drag is in
            ' progress.
            Application.DoEvents()
        End If
    End Sub
End Class
