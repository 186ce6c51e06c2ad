''' <summary>
''' Runs a page of ten inequality exercises. Odd-numbered exercise buttons just reveal a solution
''' button. Even-numbered ones write the task, ending in a blank, into a label and show an entry
''' box. Pressing Enter in that box compares the text with one fixed answer string; a wrong answer
''' is replaced by the correct one, the box is locked, fehler is set and the solution button
''' appears. Solution buttons open a PDF document whose number is the exercise number plus 24. Bild1
''' is a picture that can be dragged with the left button; a right-click or any non-empty answer
''' hides it, and the drag offset lives in the shared fields x and y.
''' </summary>
Public Class Ungleich5
    Dim p As Process
    ''' <summary>
    ''' Flag bits for the uFlags parameter of SetWindowPos: NOSIZE keeps the window's current size
    ''' and NOMOVE its current position, and Or-ing them gives &amp;H3 to keep both.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' Auto lets the runtime choose between the ANSI and Unicode entry points of user32; the
    ''' function returns True when the window change succeeds.
    ''' </summary>
    Private Declare Auto Function SetWindowPos Lib "user32.dll" (hWnd As IntPtr,
        hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer,
        cy As Integer, uFlags As UInteger) As Boolean
    ''' <summary>
    ''' Shared by all ten exercises, so it only reflects the exercise answered or started most
    ''' recently.
    ''' </summary>
    Dim fehler As Integer
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means each exercise can be started only once per form instance, so
        ' a second click cannot reset fehler or rebuild the text.
        Aufgabe1.Enabled = False
        fehler = 0
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' ChrW(8712) is the Unicode element-of sign and ChrW(&H211D) the double-struck R; the text
        ' ends in "x < 1/" so that the entry in Eintrag2 supplies the missing denominator.
        Text2.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x " + ChrW(8712) + " " + ChrW(&H211D) & ":" & vbLf & vbLf & "|x| + 2x < 1        x < 1/"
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
        ' ChrW(8805) is the greater-or-equal sign; the trailing "x ≤ " is the blank that Eintrag4
        ' completes.
        Text4.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x " + ChrW(8712) + " " + ChrW(&H211D) & ":" & vbLf & vbLf & " |2x - 1| " & ChrW(8805) & " |x - 1|      x ≥ 2/3 v x ≤ "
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
        Text6.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x " + ChrW(8712) + " " + ChrW(&H211D) & ":" & vbLf & vbLf & "|x + 2| - x " & ChrW(8805) & " 3         x ≤"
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
        ' ChrW(8804) is the less-or-equal sign.
        Text8.Text = "Bestimmen Sie die Lösungsmenge der" & vbLf & "Ungleichung für x " + ChrW(8712) + " " + ChrW(&H211D) & ":" & vbLf & vbLf & " |2x + 1| " & ChrW(8804) & " |3x - 2|      x ≥ 3 v x ≤ "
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
        ' Each fraction is drawn over three lines, with its numerator above and its denominator
        ' below a row of dashes, so the picture depends on the exact spacing inside this string.
        Text10.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x " + ChrW(8712) + " " + ChrW(&H211D) & ":" & vbLf & vbLf & "      1              1" & vbLf & "----------- " & ChrW(8804) & " ----------                " & ChrW(8804) & " x ≤ 10" & vbLf & " |2x + 4|      |3x - 6| "
        Eintrag10.Visible = True
        Eintrag10.Focus()
        fehler = 0
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Ungleich0 is made visible before this form closes.
        Ungleich0.Visible = True
        Me.Close()
    End Sub
    Private Sub Eintrag2_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter starts the check; ChrW(Keys.Enter) is character 13, the carriage return that
        ' KeyPress reports for Enter, and any other key simply types into the box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' The comparison is exact string equality, so "3 " with a space or "3.0" counts as
            ' wrong and is overwritten with "3".
            If Eintrag2.Text = "3" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "3"
                Eintrag2.ReadOnly = True
                ' fehler becomes 1 when the correct answer was filled in for the pupil, and every
                ' exercise click resets it to 0.
                fehler = 1
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
            ' After either the correct branch or the replacement branch the text is non-empty, so
            ' only the empty-input case keeps Bild1 visible.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub
    Private Sub Eintrag4_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag4.Text = "0" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "0"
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
            ' The expected string uses a comma as decimal separator, so "-2.5" or "-5/2" is
            ' treated as wrong and replaced.
            If Eintrag6.Text = "-2,5" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "-2,5"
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
    Private Sub Eintrag8_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Comma decimal again: "0.2" or "1/5" does not match "0,2".
            If Eintrag8.Text = "0,2" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "0,2"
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
            ' Exact match against "0,4"; "0.4" or "2/5" falls into the replacement branch.
            If Eintrag10.Text = "0,4" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
                Loesung10.Visible = True
                Loesung10.Focus()
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "0,4"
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
        ' Passing a web address to Process.Start leaves it to the shell to open the document with
        ' the default handler.
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_25.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_26.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_27.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_28.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_29.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_30.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_31.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_32.pdf")
    End Sub
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_33.pdf")
    End Sub
    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        Process.Start("https://www.lernseite.example/Ungleich/Ungleich_Aufgabe_34.pdf")
    End Sub
    Private Sub Bild1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseClick
        ' Only the right button hides the picture, because the left button is used for dragging.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Offset between the cursor and Bild1's top-left corner, recorded on MouseDown and subtracted
    ''' on every MouseMove so the picture keeps its grip point under the cursor.
    ''' </summary>
    Dim x, y As Integer
    Dim newpoint As New Point
    Private Sub Bild1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseDown
        ' Both readings come at the moment of the press, so the later subtraction cancels and only
        ' the cursor's movement shifts the picture: Location (100,50) with the cursor at (400,300)
        ' gives an offset of (300,250), and moving the cursor to (410,305) places the picture at
        ' (110,55).
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        ' Brings the picture above the other controls so it is not hidden behind them while being
        ' dragged.
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseMove
        ' MouseMove also fires with no button held; checking for Left limits movement to an active
        ' drag.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets the form repaint between moves, so the picture redraws smoothly at its
            ' new position during the drag.
            Application.DoEvents()
        End If
    End Sub

End Class
