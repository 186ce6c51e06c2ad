' Runs a worksheet of thirteen inequality tasks, each opened by its own AufgabeN button.
' Odd-numbered tasks only reveal their LoesungN button, which opens a PDF solution sheet.
' Even-numbered tasks write the inequality with a gap into TextN and show the input box EintragN.
' Its KeyPress handler checks the entry on Enter, fills in the expected value if the entry is
' wrong, and then reveals LoesungN. Task 2 also shows a picture, Bild1, which can be dragged with
' the left mouse button and hidden with the right one; Label1 and Label4 switch to the forms
' Ungleich8 and Ungleich0.
Imports System.Runtime.InteropServices

Public Class Ungleich7
    Private p As Process
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr,
                                         ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32,
                                         ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
    End Function
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' fehler is set to 0 whenever a task is opened, and to 1 when an entered answer was wrong and
    ''' replaced.
    ''' </summary>
    Dim fehler As Integer
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means each task can be opened only once, so a locked, answered
        ' input box is never reset to a fresh state by a second click.
        Aufgabe1.Enabled = False
        fehler = 0
        ' Tasks without an input box go straight to their solution button.
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' The gap before "v x < -10" is where the answer goes: x² + 13x + 30 > 0 factors as (x +
        ' 3)(x + 10) > 0, giving x > -3 or x < -10, so Eintrag2_Keypress expects "-3"; vbLf breaks
        ' the label into lines.
        Text2.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf &
                                vbLf & "2x² + 18x + 21 > x² + 5x - 9     " & vbLf &
                                vbLf & "x >         v x < -10"
        ' Task 2 is the only shown task that sets and shows Bild1; every input handler hides it
        ' again once the box holds an answer.
        Bild1.Image = My.Resources.Ungleich_48
        Bild1.Visible = True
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
        ' (6 - x)·x·(x + 0,3) has roots -0,3, 0 and 6 and is ≤ 0 on -0,3 ≤ x ≤ 0 and on x ≥ 6, so
        ' the trailing "x ≥" is completed by "6" in Eintrag4_Keypress.
        Text4.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf &
                                vbLf & "(6 - x)(x² + 0,3x) ≤ 0     " & "-0,3 ≤ x ≤ 0 v x ≥"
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
        ' -9x(x² + 1) < 0 holds exactly when x > 0, because x² + 1 is always positive; the
        ' expected entry is "0".
        Text6.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf &
                                vbLf & "-9x³ - 9x < 0         " & "x > "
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
        ' x² and (x - 3)² are never negative and make the product zero at 0 and 3, so the sign is
        ' set by -4,2(x + 11), which is positive only for x < -11; the expected entry is "-11".
        Text8.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf &
                                vbLf & "-4,2x²(x + 11)(x - 3)² > 0      " & "x <"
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
        ' The three lines draw a fraction with dashes; the numerator 18x² + 12 is always positive,
        ' so the quotient is negative only when x² - 2 < 0, i.e. -√2 < x < √2, and the final "√"
        ' is completed by "2".
        Text10.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf &
                                vbLf & " 18x² + 12" & vbLf & "------------- < 0        - √2 < x < √" & vbLf & "  (x² - 2)³"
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
        ' The product changes sign at -5, -2 and 4 and is ≥ 0 on -5 ≤ x ≤ -2 and on x ≥ 4, so the
        ' gap after "x ≤" expects "-2".
        Text12.Text = "Bestimmen Sie die Lösungsmenge der " & vbLf & "Ungleichung für x ∈ ℝ:" & vbLf &
                                vbLf & "(x + 2)(x - 4)(x + 5) ≥ 0              " & "- 5 ≤ x ≤          v x ≥ 4"
        Eintrag12.Visible = True
        Eintrag12.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe13_Click(sender As Object, e As EventArgs) Handles Aufgabe13.Click
        Aufgabe13.Enabled = False
        Loesung13.Visible = True
        Loesung13.Focus()
        fehler = 0
    End Sub
    ''' <summary>
    ''' Makes the form Ungleich8 visible before closing this one, so the application still has a
    ''' visible form after the close.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Ungleich8.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same switch as Label1_Click, but to the form Ungleich0.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter submits; other keys just type into the box. The check is an exact
    ''' string match, so " -3" or "- 3" counts as wrong. MaxLength 2 in the designer is just enough
    ''' for "-3".
    ''' </summary>
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' ChrW(Keys.Enter) is the carriage-return character, so only Enter triggers the check; the
        ' pressed key is not suppressed.
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag2.Text = "-3" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong answer is replaced by the expected value and the box is locked. This
                ' leaves the same state as a correct answer, apart from fehler = 1.
                Eintrag2.Text = "-3"
                Eintrag2.ReadOnly = True
                fehler = 1
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
            ' After both filled branches the text is "-3", so Bild1 is hidden once an answer
            ' stands; after the empty branch it stays visible.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Eintrag2_Keypress with "6" as the expected text; the comparison is exact, so
    ''' "6,0" or "6 " counts as wrong and is replaced.
    ''' </summary>
    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag4.Text = "6" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "6"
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
    ''' Expects "0"; here fehler is set after the focus moves, an order with no effect on the
    ''' outcome.
    ''' </summary>
    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag6.Text = "0" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "0"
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
    ''' Expects "-11"; when Enter is pressed again on the locked box, the text already matches, so
    ''' the "Richtig" branch runs and fehler keeps its value.
    ''' </summary>
    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag8.Text = "-11" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "-11"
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
    ''' Expects "2", the radicand that completes "√" in Text10.
    ''' </summary>
    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag10.Text = "2" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
                Loesung10.Visible = True
                Loesung10.Focus()
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "2"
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
    ''' Expects "-2", the upper end of the interval -5 ≤ x ≤ -2 written in Text12.
    ''' </summary>
    Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag12.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
                Loesung12.Visible = True
                Loesung12.Focus()
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "-2"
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

    ''' <summary>
    ''' Each LoesungN opens sheet number N + 46 through Process.Start, so task 1 opens sheet 47 and
    ''' task 13 opens sheet 59; the shell passes the address to the default handler.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_47.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_48.pdf")

    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_49.pdf")

    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_50.pdf")

    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_51.pdf")

    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_52.pdf")

    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_53.pdf")

    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_54.pdf")


    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_55.pdf")

    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_56.pdf")

    End Sub

    Private Sub Loesung11_Click(sender As Object, e As EventArgs) Handles Loesung11.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_57.pdf")


    End Sub

    Private Sub Loesung12_Click(sender As Object, e As EventArgs) Handles Loesung12.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_58.pdf")


    End Sub

    Private Sub Loesung13_Click(sender As Object, e As EventArgs) Handles Loesung13.Click
        System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_59.pdf")

    End Sub
    ''' <summary>
    ''' A right click hides the picture; it becomes visible again only when Aufgabe2_Click runs, and
    ''' that is possible only once.
    ''' </summary>
    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Offset between the cursor and the picture's top-left corner, stored on MouseDown and used by
    ''' every later MouseMove.
    ''' </summary>
    Dim x, y As Integer
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Both the subtraction here and the one in MouseMove take screen coordinates, so the
        ' offset stays constant: cursor at (500, 300) and picture at (100, 80) give x = 400, y =
        ' 220.
        x = Control.MousePosition.X - Bild1.Location.X
        y = Control.MousePosition.Y - Bild1.Location.Y
        ' BringToFront keeps the picture above the task labels and input boxes while it is
        ' dragged.
        Bild1.BringToFront()
    End Sub
    Dim newpoint As New Point
    ''' <summary>
    ''' With the stored offset, moving the cursor from (500, 300) to (510, 305) sets the location to
    ''' (110, 85), so the picture moves with the cursor and keeps its grip point.
    ''' </summary>
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        ' Only a drag with the left button held moves the picture; plain hovering is ignored.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents handles pending paint messages so the form redraws during a fast drag.
            Application.DoEvents()
        End If
    End Sub

End Class
