' A Windows Forms exercise page on inequalities. Task 1 shows a problem, and pressing Enter in
' Eintrag2 checks the answer against "14"; a wrong answer is replaced by the correct value and
' counted in fehler, and either way the Loesung1 link appears. Task 2 only reveals its Loesung2
' link. Bild1 is an image the user can drag with the left button or hide with a right click. The
' drag needs MouseDown to store the grab offset before MouseMove uses it.
Imports System.Runtime.InteropServices

Public Class Ungleich8
    <DllImportAttribute("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(
        hWnd As IntPtr,    ' window handle         
        hWndInsertAfter As IntPtr,    ' placement-order handle         
        X As Integer,    ' horizontal position        
        Y As Integer,    ' vertical position         
        cx As Integer,    ' width         
        cy As Integer,    ' height         
        uFlags As UInteger    ' window positioning flags 
    ) As Boolean
    End Function

    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Dim p As Process
    Dim fehler As Integer
    Dim x, y As Integer
    Dim newpoint As New Point

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means a second click cannot rewrite the text or reset fehler.
        Aufgabe1.Enabled = False
        ' The text ends with "x > " so the answer box reads as its completion. Because x² + 5 is
        ' always positive, the product is positive exactly when x > 14.
        Text1.Text = "Bestimmen Sie die Lösungsmengen der " & vbLf & "Ungleichungen für x ∈ ℝ:" & vbLf & vbLf & "(x - 14)(x² + 5) > 0       x > "
        fehler = 0
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        ' Task 2 has no input box, only its solution link.
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Ungleich0 is made visible before this form closes, so the user returns to it.
        Ungleich0.Visible = True
        Me.Close()

    End Sub

    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter triggers a check; other keys type normally.
        If e.KeyChar = Chr(Keys.Enter) Then
            ' This is an exact string match, so " 14" or "14.0" counts as wrong.
            If Eintrag2.Text = "14" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "14"
                Eintrag2.ReadOnly = True
                ' fehler becomes 1 only after a wrong answer. Clicking either task resets it to 0.
                fehler = 1
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
            ' Any checked or filled-in answer leaves the box non-empty and hides the image. An
            ' empty entry keeps it shown.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Hands a fixed document address to Process.Start; Loesung2 does the same for task 2.
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_60.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsblatt.example/Ungleich/Ungleich_Aufgabe_61.pdf")
    End Sub
    ' Behandlung Bild1 -------------------------------------------------------------------

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick

        If e.Button = Windows.Forms.MouseButtons.Right Then

            Bild1.Visible = False

        End If

    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown

        ' Stores the cursor-to-image offset. For example, a cursor at 300 over an image at 100
        ' gives x = 200, so a move to 350 places the image at 150.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()

    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then

            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' Lets the form repaint while dragging.
            Application.DoEvents()
        End If

    End Sub

End Class
