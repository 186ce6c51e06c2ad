''' <summary>
''' Presents a worksheet of eight linear optimisation exercises on one form. Odd-numbered task
''' buttons fill a label with the problem text and show an entry box. Even-numbered task buttons
''' only show a solution button. Pressing Enter in an entry box compares its text with a fixed
''' answer; a wrong answer is replaced by the right one, and either way the solution button appears,
''' which opens a PDF sheet. The picture Bild1 can be dragged with the left mouse button and hidden
''' with the right one, while Label1 and Label4 switch to other forms.
''' </summary>
Public Class Ungleich12
    Private p As Process
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' fehler is set to 0 when a task is opened and to 1 when a wrong entry was replaced.
    ''' </summary>
    Dim fehler As Integer
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means each task can be opened only once per form instance, so a
        ' later click cannot reset the text or fehler.
        Aufgabe1.Enabled = False
        ' vbLf breaks the label into lines. The run of spaces before "B." leaves a gap in the
        ' sentence for the missing number, which the user types into Eintrag1.
        Text1.Text = "Eine Fabrik stellt zwei unterschiedliche " & vbLf & "Bauteile in 2 getrennten Werken her. Für " & vbLf & "Bauteil A sind in Werk 1 5 Arbeitstakte und " & vbLf & "anschließend in Werk 2 noch 3 Arbeitstakte " & vbLf & "nötig. Bauteil B benötigt 3 Arbeitstakte in " & vbLf & "Werk 1 wie in Werk 2. Werk 1 hat eine " & vbLf & "maximale Kapazität von 240 Arbeitstakten " & vbLf & "Werk 2 eine von 180. Jedes Bauteil A liefert " & vbLf & "einen Gewinn von 240 €, B einen von 160 €. " & vbLf & "Bei welchen Stückzahlen ist der Gewinn G " & vbLf & "am größten? Bei 30 A und        B."
        fehler = 0
        Eintrag1.Visible = True
        ' Focus lets the user type the answer at once and confirm it with Enter.
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' Even-numbered tasks get no problem text and no answer check here; only their solution
        ' button is revealed.
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Text3.Text = "Eine Firma kann 400 Dickdrahtrollen und " & vbLf & "300 Dünndrahtrollen pro Tag herstellen. Sie liefert " & vbLf & "täglich 500 Rollen aus. Pro Dickdrahtrolle verdient " & vbLf & "sie 10 €, pro Dünndrahtrolle 15 €. " & vbLf & "Wieviel Rollen Dick- bzw. Dünndraht muss sie pro " & vbLf & "Tag verkaufen, um einen möglichst großen " & vbLf & "Gewinn G zu erzielen?           Rollen Dünndraht."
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

    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        Aufgabe5.Enabled = False
        ' The gap after "y =" stands for the answer expected in Eintrag5.
        Text5.Text = "Für welche natürlichen Zahlen x und y ist der " & vbLf & "Ausdruck A = 7x + 5y + 3 am größten, wenn " & vbLf & "x + y maximal = 10 und y mindestens um 2 " & vbLf & "größer ist als x?   y =        "
        Eintrag5.Visible = True
        Eintrag5.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        Aufgabe7.Enabled = False
        ' Only part c), the working time in minutes, is checked by Eintrag7; parts a) and b) have
        ' no entry box.
        Text7.Text = "Ein Unternehmer stellt Zusatzbauteile für Computer " & vbLf & "her. Für Bauteil A braucht er in der Herstellung " & vbLf & "10 Minuten, für Bauteil B 20 Minuten bei einer " & vbLf & "maximalen Arbeitszeit von 6 h. Für die Material-" & vbLf & "kosten, Bauteil A 3 €, Bauteil B 2 €, stehen ihm " & vbLf & "50 €/Tag zur Verfügung. Bietet er Bauteil A für 9 €, " & vbLf & "Bauteil B für 7 € an, kann er insgesamt " & vbLf & "20 Bauteile/Tag verkaufen." & vbLf & "a) Wieviele Bauteile A und B muss er täglich " & vbLf & "herstellen, wenn er möglichst hohe Einnahmen " & vbLf & "haben will?" & vbLf & "b) Wie hoch ist sein maximaler Gewinn G?" & vbLf & "c) Wie viele Bauteile A und B muss er täglich " & vbLf & "herstellen, wenn er bei möglichst kurzer Arbeitszeit " & vbLf & "mindestens 150 € einnehmen will? " & vbLf & "Wie lange ist seine Arbeitszeit?            Minuten"
        Eintrag7.Visible = True
        Eintrag7.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
        fehler = 0
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Ungleich13 is made visible before Me.Close, so a form is already on screen when this one
        ' closes.
        Ungleich13.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Ungleich0.Visible = True
        Me.Close()
    End Sub
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress

        ' Only the Enter key starts the check; other keys are typed as usual. The comparison is an
        ' exact string match, so input such as " 30" or "30 " counts as wrong.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' With 30 parts A, 5·30 + 3B ≤ 240 gives B ≤ 30, and 3·30 + 3B ≤ 180 gives B ≤ 30, so
            ' B = 30, where both works are full.
            If Eintrag1.Text = "30" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong answer is overwritten with the correct one and locked, and fehler is set to
                ' 1. The solution button appears either way.
                Eintrag1.Text = "30"
                Eintrag1.ReadOnly = True
                fehler = 1
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' Thin wire earns 15 € against 10 €, so the daily maximum of 300 thin rolls is sold.
            ' The 500 rolls delivered are then filled with 200 thick rolls: G = 200·10 + 300·15 =
            ' 6500 €.
            If Eintrag3.Text = "300" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "300"
                Eintrag3.ReadOnly = True
                fehler = 1
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' With x + y ≤ 10 and y ≥ x + 2, x = 5 would need y ≥ 7 and a sum of 12, so x is at
            ' most 4 with y = 6. That gives A = 28 + 30 + 3 = 61. Moving one unit from x to y
            ' lowers A by 2, so y = 6 is the answer.
            If Eintrag5.Text = "6" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "6"
                Eintrag5.ReadOnly = True
                fehler = 1
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag7_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' For c), 16 A and 1 B earn 144 + 7 = 151 € in 160 + 20 = 180 minutes with 48 + 2 = 50 €
            ' of material. A earns more per minute, and a 17th A would pass the 50 €.
            If Eintrag7.Text = "180" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "180"
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
                ' fehler is set after Focus here rather than before. Nothing in between reads it,
                ' so the result is the same as in the other handlers.
                fehler = 1
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start receives a document address, not a program, so opening it depends on the
        ' shell handing it to the associated browser or PDF viewer.
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_84.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        ' Each Loesung button opens one fixed sheet, and the file numbers continue in sequence
        ' from Loesung1 to Loesung8.
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_85.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_86.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_87.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_88.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_89.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_90.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_91.pdf")
    End Sub
    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture, and nothing in this class makes it visible again.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Stores the offset between the screen mouse position and the picture's location. Because
        ' the offset stays constant during the drag, MouseMove can subtract it so the picture does
        ' not jump to the cursor. Example: mouse at (500,300) and picture at (120,80) give an
        ' offset of (380,220); moving the mouse to (510,305) then places the picture at (130,85).
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        ' BringToFront keeps the dragged picture drawn above the other controls on the form.
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        ' MouseMove also fires with no button pressed, so the picture moves only while the left
        ' button is held.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets the form repaint between moves, so the picture is redrawn while it is
            ' being dragged.
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' x and y are fields rather than locals because the grab offset set in MouseDown must survive
    ''' until the later MouseMove events.
    ''' </summary>
    Dim x, y As Integer
    ''' <summary>
    ''' newpoint is one shared Point, overwritten with the mouse position on each move before the
    ''' offset is subtracted.
    ''' </summary>
    Dim newpoint As New Point

End Class
