''' <summary>
''' Runs a page of eleven exercises on linear inequalities: each task button writes its question
''' into a text control and reveals the controls for answering or for opening a solution. Answers
''' come in three forms. Choice buttons lock each other and name the right option. Text fields are
''' checked on Enter against a fixed string. Solution buttons open a PDF through the shell. Most
''' task buttons clear the field fehler when a task starts, and a wrong typed answer sets it to 1;
''' the task picture Bild1 can be dragged with the left mouse button and hidden with the right one.
''' </summary>
Public Class Ungleich9
    'global platzierte Konstanten


    Dim prozess As System.Diagnostics.Process


    'global platzierte Variable
    Dim fehler As Integer
    'global platzierte Verschiebung der Locaction eines Objektes während eines Ereignisablaufes.
    Dim x As Integer
    ''' <summary>
    ''' x and y hold the offset from the image's top-left corner to the cursor, captured on mouse
    ''' down and subtracted on every drag move, so the image keeps its grip point under the cursor.
    ''' </summary>
    Dim y As Integer
    ''' <summary>
    ''' Scratch value the drag handler builds each new image location in.
    ''' </summary>
    Dim newpoint As New Point
    ' Hier wird die API-Funktion die das Fenster verschieben kann angemeldet.


    Public Const SWP_NOSIZE = &H1
    ''' <summary>
    ''' Win32 flags for the uFlags argument of SetWindowPos: SWP_NOSIZE keeps the window's current
    ''' size and SWP_NOMOVE its current position, so cx/cy or X/Y are then ignored.
    ''' </summary>
    Public Const SWP_NOMOVE = &H2

    ''' <summary>
    ''' Imports SetWindowPos from user32; the result is marshalled as a 4-byte Win32 BOOL, and
    ''' hWndInsertAfter picks the window this one is placed behind in the Z order.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" _
                        (ByVal hWnd As IntPtr, _
                        ByVal hWndInsertAfter As IntPtr, _
                        ByVal X As Integer, _
                        ByVal Y As Integer, _
                        ByVal cx As Integer, _
                        ByVal cy As Integer, _
                        ByVal uFlags As UInteger) _
                             As <System.Runtime.InteropServices.MarshalAs _
                            (System.Runtime.InteropServices.UnmanagedType.Bool)> Boolean


    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button first means the task text and choice buttons are set up only once;
        ' the same pattern runs through every task button below.
        Aufgabe1.Enabled = False
        Text1.Text = "Zeichnen Sie die Graphen der Ungleichungen:" & vbLf & vbLf & "a) 3x + 4y ≤ 12" & vbLf & vbLf & "b) 7x - 3y > 21" & vbLf & vbLf & "c) 2(2,5x - 4) > 5y - 1     " & vbLf & vbLf & "Liegt der Punkt (-3|-15) auf        ,         oder        ? "
        ' fehler tracks a mistake in the current task only, so starting a task clears it.
        fehler = 0
        Punkta.Visible = True
        Punktb.Visible = True
        Punktc.Visible = True
        ' Focus goes to the first choice so the answer can be given straight from the keyboard.
        Punkta.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' Even-numbered tasks write no question text here; their button only reveals the solution
        ' link.
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Text3.Text = "Wie lautet die lineare Ungleichung " & vbLf & vbLf & "a) ausschließlich der Randgeraden?   " & vbLf & vbLf & "y >        x - 1" & vbLf & vbLf & "b) einschließlich der Randgeraden?"
        Bild1.Visible = True
        ' The picture from the resources shows the boundary line the inequality must be read from;
        ' BringToFront keeps it above other controls.
        Bild1.Image = My.Resources.Ungleich_64a
        Bild1.BringToFront()
        Eintrag4.Visible = True
        Eintrag4.Focus()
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
        Text5.Text = "Für eine Feier mit 26 Personen stehen für " & vbLf & "Getränke 25 € zur Verfügung. Eine Dose " & vbLf & "Orangensaft kostet 0,75 €, eine Dose Limonade " & vbLf & "0.85 €. Die Anzahl der Dosen soll größer als " & vbLf & "die der Teilnehmer sein. Ist diese Kombination " & vbLf & "möglich?  O 20 L 10"
        ' Ja is the accepted answer: 20 · 0,75 € + 10 · 0,85 € = 15 € + 8,50 € = 23,50 € stays
        ' within 25 €, and 30 cans exceed the 26 guests.
        Ja.Visible = True
        Ja.Focus()
        Nein.Visible = True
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
        Text7.Text = "Eine Autofabrik stellt höchstens 400 Fahrzeuge " & vbLf & "pro Tag her, davon mindestens 200 Pkw und " & vbLf & "40 Kombis. Zeichnen Sie das Planungsgebiet." & vbLf & "Liegt die Kombination 200 Pkw und 200 Kombis" & vbLf & "im Planungsgebiet?       "
        ' Ja1 is accepted: 200 + 200 = 400 reaches but does not exceed the daily limit, with 200
        ' Pkw meeting the minimum of 200 and 200 Kombis above 40.
        Ja1.Visible = True
        Ja1.Focus()
        Nein1.Visible = True
        fehler = 0
    End Sub
    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        Aufgabe9.Enabled = False
        Text9.Text = "Eine Getränkefirma kann höchstens 2 000 Flaschen " & vbLf & "pro Tag abfüllen. Vom Getränk A können 1 200" & vbLf & "Flaschen, vom Getränk B 1 600 Flaschen abgefüllt " & vbLf & "werden. Welche Kombination (A|B) ist nicht möglich?" & vbLf & "a) (1 000|600), b) (400|1 600), c (800| 1 200), " & vbLf & "d (1 400|1 400))"
        ' Only d is accepted: 1 400 + 1 400 = 2 800 exceeds the 2 000 bottles per day, and 1 400
        ' also exceeds the 1 200 of drink A, while a) 1 600, b) 2 000 and c) 2 000 stay within the
        ' total.
        a1.Visible = True
        a1.Focus()
        b1.Visible = True
        c1.Visible = True
        d.Visible = True
        fehler = 0
    End Sub
    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        Aufgabe10.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub

    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click
        Aufgabe11.Enabled = False
        Text11.Text = "Für die Herstellung von 2 Modellen K₁ und K₂ auf den" & vbLf & "Bearbeitungsmaschinen M₁, M₂ und M₃ ist der " & vbLf & "Zeitbedarf in h in der Matrix dargestellt:" & vbLf & "       M₁     M₂     M₃" & vbLf & "K₁    1       2/3      1 " & vbLf & "K₂    1       4/3     2/3" & vbLf & "Wie viele K₁ und K₂ können auf M₁ und M₂ in 8 h " & vbLf & "hergestellt werden? Es sind       K₁ und 8 K₂."
        ' The missing K₁ count is typed here and graded on Enter in Eintrag10_Keypress.
        Eintrag10.Visible = True
        Eintrag10.Focus()
        fehler = 0
    End Sub

    '''''''''' Eintragfelder 
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' The target form is shown through its default instance before this form closes, so the
        ' switch never leaves the screen without a page.
        Ungleich10.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Same switch as above, leading to Ungleich0.
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    Private Sub Eintrag4_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        ' Chr(Keys.Enter) is the carriage return (13) that the Enter key delivers as KeyChar; any
        ' other key falls through and is typed normally.
        If e.KeyChar = Chr(Keys.Enter) Then
            ' The check is an exact string match, so " -2" or "-2,0" count as wrong and are
            ' replaced by the expected text.
            If Eintrag4.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            ElseIf Eintrag4.Text = "" Then
                ' An empty field only prompts; it stays editable and nothing is revealed.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong entry is overwritten with the solution and locked, fehler is set, and
                ' the solution link appears just as for a correct one.
                Eintrag4.Text = "-2"
                Eintrag4.ReadOnly = True
                fehler = 1
                Loesung3.Visible = True
                Loesung3.Focus()
            End If

            ' Runs after both graded branches, where the text is no longer empty, so the picture
            ' is hidden; after the empty-input prompt it stays visible.
            If Eintrag4.Text <> "" Then
                Bild1.Visible = False
                Bild2.Visible = False
            End If
        End If
    End Sub
    Private Sub Eintrag10_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Same grading as Eintrag4_Keypress, with "8" as the only accepted text.
            If Eintrag10.Text = "8" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
                Loesung11.Visible = True
                Loesung11.Focus()
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "8"
                Eintrag10.ReadOnly = True
                Loesung11.Visible = True
                Loesung11.Focus()
                fehler = 1
            End If

            If Eintrag10.Text <> "" Then
                ' Hides the task picture once the field holds an answer.
                Bild1.Visible = False
            End If
        End If

    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start hands the web address to the shell, so the solution PDF opens in the
        ' system's default program; every solution button below does the same with its own
        ' document.
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_62.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_63.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_64.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_65.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_66.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_67.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_68.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_69.pdf")
    End Sub
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_70.pdf")
    End Sub
    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_71.pdf")
    End Sub
    Private Sub Loesung11_Click(sender As Object, e As EventArgs) Handles Loesung11.Click
        Process.Start("https://www.uebungsserver.example/Ungleich/Ungleich_Aufgabe_72.pdf")
    End Sub
    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture; the left button is left to the drag handlers below.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    '''''''''''''''''''''''' Verschiebung der Bilder
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates while Location is relative to the parent, so the
        ' stored offset also contains the parent's screen origin, which MouseMove removes again.
        ' Example: cursor at (500, 300) and image at (120, 80) give x = 380, y = 220.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Continuing the example, a cursor at (510, 305) places the image at (130, 85), so it
            ' moves by the same 10 and 5 pixels as the cursor.
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets pending paint messages run so the image is redrawn while it is
            ' dragged.
            Application.DoEvents()
        End If
    End Sub

    Private Sub Punkta_Click(sender As Object, e As EventArgs) Handles Punkta.Click
        ' Any choice locks all three, so the task is answered once; only Punktb is accepted, and
        ' the other two name b as correct.
        Punkta.Enabled = False
        Punktb.Enabled = False
        Punktc.Enabled = False
        MsgBox("b ist richtig")
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub

    Private Sub Punktb_Click(sender As Object, e As EventArgs) Handles Punktb.Click
        Punkta.Enabled = False
        Punktb.Enabled = False
        Punktc.Enabled = False
        MsgBox("Richtig")
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub
    Private Sub Punktc_Click(sender As Object, e As EventArgs) Handles Punktc.Click
        Punkta.Enabled = False
        Punktb.Enabled = False
        Punktc.Enabled = False
        MsgBox("b ist richtig")
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub
    Private Sub Ja_Click(sender As Object, e As EventArgs) Handles Ja.Click
        ' Both buttons lock after one choice, and either way the solution link for this task
        ' appears.
        Ja.Enabled = False
        Nein.Enabled = False
        MsgBox("Richtig")
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub
    Private Sub Nein_Click(sender As Object, e As EventArgs) Handles Nein.Click
        Ja.Enabled = False
        Nein.Enabled = False
        MsgBox("Ja ist richtig")
        Loesung5.Visible = True
        Loesung5.Focus()

    End Sub
    Private Sub Ja1_Click(sender As Object, e As EventArgs) Handles Ja1.Click
        ' Same locking as for Ja and Nein; Ja1 is the accepted choice.
        Ja1.Enabled = False
        Nein1.Enabled = False
        MsgBox("Richtig")
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub
    Private Sub Nein1_Click(sender As Object, e As EventArgs) Handles Nein1.Click
        Ja1.Enabled = False
        Nein1.Enabled = False
        MsgBox("Ja ist richtig")
        Loesung7.Visible = True
        Loesung7.Focus()

    End Sub
    Private Sub a1_Click(sender As Object, e As EventArgs) Handles a1.Click
        ' All four choices lock after the first click; a1, b1 and c1 each name d as correct.
        a1.Enabled = False
        b1.Enabled = False
        c1.Enabled = False
        d.Enabled = False
        MsgBox("d ist richtig")
        Loesung9.Visible = True
        Loesung9.Focus()

    End Sub

    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        a1.Enabled = False
        b1.Enabled = False
        c1.Enabled = False
        d.Enabled = False
        MsgBox("d ist richtig")
        Loesung9.Visible = True
        Loesung9.Focus()

    End Sub

    Private Sub c1_Click(sender As Object, e As EventArgs) Handles c1.Click
        a1.Enabled = False
        b1.Enabled = False
        c1.Enabled = False
        d.Enabled = False
        MsgBox("d ist richtig")
        Loesung9.Visible = True
        Loesung9.Focus()


    End Sub

    Private Sub d_Click(sender As Object, e As EventArgs) Handles d.Click
        a1.Enabled = False
        b1.Enabled = False
        c1.Enabled = False
        d.Enabled = False
        MsgBox("Richtig")
        Loesung9.Visible = True
        Loesung9.Focus()

    End Sub
End Class
