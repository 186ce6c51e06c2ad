''' <summary>
''' Runs a ten-task inequality exercise page. Clicking a task label disables it and reveals its work
''' area. Odd tasks only show their solution label. Even tasks also write the inequality into their
''' text label and show an entry box for the one missing interval bound. Pressing Enter in an entry
''' box compares its text with the expected bound, fills that bound in on a wrong answer, locks the
''' box and shows the solution label, whose click hands a document address to the shell. The picture
''' Bild1 can be dragged with the left button and is hidden by a right click or by any non-empty
''' answer.
''' </summary>
Public Class Ungleich3

    ''' <summary>
    ''' Win32 SetWindowPos. Combined with SWP_NOSIZE and SWP_NOMOVE, the call keeps a window's size
    ''' and position and changes only its z-order.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean

    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2

    Private p As Process
    ''' <summary>
    ''' One field is shared by all ten tasks rather than kept per task, so it reflects only the task
    ''' most recently started or answered wrongly.
    ''' </summary>
    Dim fehler As Integer
    ''' <summary>
    ''' Offset of the cursor from Bild1's top-left corner. It is captured on mouse-down and
    ''' subtracted on every move, so the picture keeps its grab point under the pointer.
    ''' </summary>
    Dim x, y As Integer
    ''' <summary>
    ''' Reused by each mouse move to build Bild1's next location.
    ''' </summary>
    Dim newpoint As New Point

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the label stops a second click from rewriting the task text and resetting fehler.
        Aufgabe1.Enabled = False
        ' Every task click resets fehler to 0; only a wrong entry sets it to 1.
        fehler = 0
        ' Odd tasks have no entry box, so the solution label is revealed at once and is the whole
        ' task.
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' Lines are joined with vbLf and padded with spaces so numerator, bar and denominator
        ' stack in the label. The interval text beside the bar leaves out the bound that Eintrag2
        ' asks for.
        Text2.Text = "Bestimmen Sie die Lösungsmenge der " + vbLf + "Ungleichung für x ∈ℝ:" + vbLf + vbLf + "  x + 3" + vbLf + "--------- ≥ 3    " + " 2 < x ≤            " + vbLf + " 2x - 4"
        Eintrag2.Visible = True
        ' Focus lets the user type the bound without clicking the box first.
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
        ' The stated solution set lacks its first bound, which Eintrag4_Keypress expects as "2".
        Text4.Text = "Bestimmen Sie die Lösungsmenge der " + vbLf + "Ungleichung für x ∈ℝ:" + vbLf + vbLf + " 3x - 1" + vbLf + "--------- < 4    " + "x <         oder x > 7         " + vbLf + "  x - 2"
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
        ' The text leaves the leftmost interval bound blank; Eintrag6_Keypress expects "-1" for
        ' it.
        Text6.Text = "Bestimmen Sie die Lösungsmenge der " + vbLf + "Ungleichung für x ∈ℝ:" + vbLf + vbLf + "     x           x " + vbLf + "--------- - ------- < 0           " + "< x < 0 v 1 < x < ∞            " + vbLf + "  x + 1      x - 1 "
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
        ' The lower bound of the interval is left blank; Eintrag8_Keypress expects "-3".
        Text8.Text = "Bestimmen Sie die Lösungsmenge der Ungleichung für x ∈ ℝ:" + vbLf + vbLf + "     x² - 25                x - 5 " + vbLf + "---------------- ≤ 1 + --------          " + "≤ x < 3" + vbLf + " x² + 2x - 15            3 - x"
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
        ' The upper bound after "x ≤" is left blank; Eintrag10_Keypress expects "5".
        Text10.Text = "Bestimmen Sie die Lösungsmenge der " + vbLf + "Ungleichung für x ∈ ℝ:" + vbLf + vbLf + " 3        x - 4         x³ - 2x²" + vbLf + "---- - ---------- ≥ ------------        " + "- 2 < x ≤" + vbLf + " 4      8 + 4x       (x² - 4)x"
        Eintrag10.Visible = True
        Eintrag10.Focus()
        fehler = 0
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Makes the Ungleich4 default form instance visible before this form closes, so a window
        ' stays on screen.
        Ungleich4.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Same pattern as Label1_Click, but switching to the Ungleich0 form instead.
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    Private Sub Eintrag2_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Acts only on the Enter character; every other key reaches the box unchanged.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Comparison is exact string equality. For example, "3.0" or " 3" counts as wrong and
            ' is replaced with "3".
            If Eintrag2.Text = "3" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is overwritten with the correct value and locked. Setting fehler = 1
                ' records that the value was supplied rather than typed by the user.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "3"
                Eintrag2.ReadOnly = True
                fehler = 1
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
            ' This check is false only in the empty-input case, so Bild1 is hidden once an answer
            ' is accepted or filled in.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag4_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Same flow as Eintrag2_Keypress with "2" as the only accepted text.
            If Eintrag4.Text = "2" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "2"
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

    Private Sub Eintrag6_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' The expected text uses an ASCII hyphen as the minus sign. A typographic minus sign
            ' would not match and would be treated as wrong.
            If Eintrag6.Text = "-1" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "-1"
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
                ' Set after the solution is shown; the order makes no difference because nothing
                ' in this form reads fehler in between.
                fehler = 1
            End If
            If Eintrag6.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub


    Private Sub Eintrag8_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Accepts only "-3", again written with an ASCII hyphen.
            If Eintrag8.Text = "-3" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "-3"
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

    Private Sub Eintrag10_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Accepts only "5"; any other non-empty text is replaced by it.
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
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Passes the document address to Process.Start, relying on the shell to open it with the
        ' associated program. Nothing checks whether that succeeds.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_11.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        ' Reachable only after Eintrag2 has been answered, because Loesung2 is shown only by
        ' Eintrag2_Keypress.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_12.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_13.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_14.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        ' Loesung5 is made visible directly by Aufgabe5_Click, so this opens without any answer
        ' having been checked.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_15.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_16.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_17.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        ' Reachable only after an answer in Eintrag8, like the other even-numbered solution
        ' labels.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_18.pdf")
    End Sub
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_19.pdf")
    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        ' The last solution label; it appears only after Enter with non-empty text in Eintrag10.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_20.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture; left clicks are handled by the drag handlers below.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseDown
        ' Both values are screen coordinates minus Bild1's location. For example, a cursor at
        ' (500, 300) and Bild1 at (120, 80) give x = 380 and y = 220.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        ' Bringing Bild1 to the front keeps it drawn above other controls while it is dragged over
        ' them.
        Bild1.BringToFront()
    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseMove
        ' Only left-button drags move the picture. MousePosition is read instead of e.Location
        ' because e is relative to Bild1, which itself moves under the cursor.
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            ' Continuing the example, a cursor at (510, 305) gives location (130, 85): the picture
            ' moves by exactly the cursor's travel.
            Bild1.Location = newpoint
            ' DoEvents lets pending paint messages run, so the picture redraws during the drag
            ' rather than only after it ends.
            Application.DoEvents()
        End If

    End Sub
End Class
