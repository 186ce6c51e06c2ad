''' <summary>
''' Presents twelve inequality exercises on one form, with solution PDFs numbered 35 to 46. Each
''' AufgabeN button starts its exercise once and resets fehler. Odd exercises only reveal their
''' LoesungN control. Even ones rewrite the task text with a gap, show a hint picture in the shared
''' Bild1 and open an EintragN box for the missing bound. Pressing Enter there checks the text,
''' fills in the right value if it is wrong, locks the box, reveals LoesungN and hides Bild1; Bild1
''' can also be dragged with the left button or hidden with the right.
''' </summary>
Public Class Ungleich6

    Private p As Process

    ''' <summary>
    ''' Odd exercises have no answer box, so disabling the button and revealing Loesung1 is the
    ''' whole exercise; the disabled button keeps it from being started twice.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click

        Aufgabe1.Enabled = False
        fehler = 0

        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub

    ''' <summary>
    ''' Even exercises follow this order: lock the button, replace the task text, load this
    ''' exercise's picture into the shared Bild1 and bring it to the front so the text does not
    ''' cover it, then show and focus the answer box so typing starts at once.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click

        Aufgabe2.Enabled = False

        ' This replaces the whole task text. The spaces before "< x < 1" leave the gap that
        ' Eintrag2 covers, so changing them shifts the text against the box.
        Text2.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf & "(x + 2)² < 9             < x < 1"

        Bild1.Visible = True
        ' The picture number matches the PDF opened by Loesung2 (36). Every even exercise loads
        ' into the same Bild1, so starting another one replaces this picture.
        Bild1.Image = My.Resources.Ungleich_36
        Bild1.BringToFront()

        Eintrag2.Visible = True
        Eintrag2.Focus()

        fehler = 0

    End Sub

    ''' <summary>
    ''' Same pattern as Aufgabe1: nothing to type, only the solution link appears.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click

        Aufgabe3.Enabled = False

        Loesung3.Visible = True
        Loesung3.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click

        Aufgabe4.Enabled = False

        ' Worked case: (x + 4)² ≥ 1 gives x + 4 ≥ 1 or x + 4 ≤ -1, so x ≥ -3 or x ≤ -5. The gap
        ' after "x ≥" takes -3, which Eintrag4_Keypress expects.
        Text4.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf & "(x + 4)² ≥ 1          x ≥          v x ≤ -5"

        Bild1.Visible = True
        Bild1.Image = My.Resources.Ungleich_38
        Bild1.BringToFront()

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

        ' (x + 6)² ≤ 9 means -3 ≤ x + 6 ≤ 3, so -9 ≤ x ≤ -3. The trailing gap is the upper bound
        ' -3.
        Text6.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf & "(x + 6)² ≤ 9        - 9 ≤ x ≤  "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Ungleich_40
        Bild1.BringToFront()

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

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click

        Aufgabe8.Enabled = False

        ' 2x² + 6x - 8 = 2(x + 4)(x - 1), which is negative between its roots, so -4 < x < 1 and
        ' the gap takes -4.
        Text8.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf & "2x² + 6x - 8 < 0           < x < 1"
        Bild1.Visible = True
        Bild1.Image = My.Resources.Ungleich_42
        Bild1.BringToFront()

        Eintrag8.Visible = True
        Eintrag8.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click

        Aufgabe9.Enabled = False

        Loesung9.Visible = True
        Loesung9.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click

        Aufgabe10.Enabled = False

        ' x² - 7x + 10 = (x - 2)(x - 5), so the set is 2 < x < 5 and the box must receive 5.
        Text10.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf & "x² - 7x + 10 < 0          2 < x < "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Ungleich_44
        Bild1.BringToFront()

        Eintrag10.Visible = True
        Eintrag10.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click

        Aufgabe11.Enabled = False

        Loesung11.Visible = True
        Loesung11.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe12_Click(sender As Object, e As EventArgs) Handles Aufgabe12.Click

        Aufgabe12.Enabled = False

        ' Moving -21 over gives x² + 10x + 21 = (x + 7)(x + 3) < 0, so -7 < x < -3 and the
        ' expected entry is -3.
        Text12.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf & vbLf & "x² + 10x < -21                  -7 < x < "
        Bild1.Visible = True
        Bild1.Image = My.Resources.Ungleich_46
        Bild1.BringToFront()

        Eintrag12.Visible = True
        Eintrag12.Focus()

        fehler = 0

    End Sub

    ''' <summary>
    ''' The target form is made visible before this one closes, so the user is passed straight to
    ''' Ungleich7.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Ungleich7.Visible = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Same navigation as Label1_Click, with Ungleich0 as the target.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress

        ' The check runs only on Enter. Other keys just type into the box.
        If e.KeyChar = Chr(Keys.Enter) Then
            ' This is an exact string comparison. (x + 2)² < 9 gives -3 < x + 2 < 3, so -5 < x <
            ' 1, and only the text "-5" counts. "- 5" or " -5" goes to the wrong-answer branch and
            ' is overwritten.
            If Eintrag2.Text = "-5" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "-5"
                Eintrag2.ReadOnly = True
                ' fehler is reset to 0 whenever an exercise starts and is set to 1 only when a wrong
                ' answer was replaced.
                fehler = 1
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
            ' This runs after every branch. The text is non-empty after the correct and replaced
            ' cases, so the picture hides then. It stays up after the empty-input prompt.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same flow as Eintrag2_Keypress, with -3 as the expected lower bound.
    ''' </summary>
    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            If Eintrag4.Text = "-3" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "-3"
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

    ''' <summary>
    ''' Same flow again, with -3 as the expected upper bound. Here fehler is set after focusing
    ''' Loesung6, which changes nothing because nothing reads it in between.
    ''' </summary>
    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            If Eintrag6.Text = "-3" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "-3"
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
                fehler = 1
            End If
            If Eintrag6.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow, with -4 as the expected text.
    ''' </summary>
    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then

            If Eintrag8.Text = "-4" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "-4"
                Eintrag8.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
                fehler = 1
            End If
            If Eintrag8.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow, with 5 as the expected text. A "+5" or "5.0" entry counts as wrong.
    ''' </summary>
    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            If Eintrag10.Text = "5" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
                Loesung10.Visible = True
                Loesung10.Focus()
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "5"
                Eintrag10.ReadOnly = True
                Loesung10.Visible = True
                Loesung10.Focus()
                fehler = 1
            End If
            If Eintrag10.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow, with -3 as the expected upper bound.
    ''' </summary>
    Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            If Eintrag12.Text = "-3" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
                Loesung12.Visible = True
                Loesung12.Focus()
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "-3"
                Eintrag12.ReadOnly = True
                Loesung12.Visible = True
                Loesung12.Focus()
                fehler = 1
            End If
            If Eintrag12.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Each LoesungN handler opens the PDF numbered N + 34, so Loesung1 opens 35 and Loesung12
        ' opens 46. The even exercises' Bild1 resources use the same numbers.
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_35.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_36.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_37.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_38.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_39.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_40.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_41.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_42.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_43.pdf")
    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_44.pdf")
    End Sub

    Private Sub Loesung11_Click(sender As Object, e As EventArgs) Handles Loesung11.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_45.pdf")
    End Sub

    Private Sub Loesung12_Click(sender As Object, e As EventArgs) Handles Loesung12.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Ungleich/Ungleich_Aufgabe_46.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click closes the hint picture without touching the answer box.
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Stores the offset between the screen cursor and the picture's corner. MouseMove
        ' subtracts it again, so only the cursor's movement is applied. Example: a cursor at (500,
        ' 300) with Bild1 at (120, 80) gives x = 380 and y = 220.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        ' The picture moves only while the left button is held. Continuing the example, a cursor
        ' at (510, 305) places Bild1 at (130, 85).
        If e.Button = MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets the form repaint at the new position while the drag is still going on.
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' These are SetWindowPos flags. With SWP_NOSIZE the cx and cy arguments are ignored; with
    ''' SWP_NOMOVE, X and Y are ignored.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Win32 SetWindowPos changes a window's size, position and Z order. hWndInsertAfter picks the
    ''' window it is placed behind, and uFlags combines values such as the constants above.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

    ''' <summary>
    ''' fehler is shared by all exercises, so it reflects only the most recently started one.
    ''' </summary>
    Dim fehler As Integer
    ''' <summary>
    ''' The drag offset is written by Bild1_MouseDown and read by Bild1_MouseMove. It is kept in
    ''' fields so it survives between the two events.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer
    ''' <summary>
    ''' This Point is reused as the target location for every MouseMove step of a drag.
    ''' </summary>
    Dim newpoint As New Point

End Class
