Imports System.Runtime.InteropServices
Public Class Ungleich10
    Dim p As Process
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Dim fehler, x, y As Integer
    Dim newpoint As Point = New Point

    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal posX As Integer, ByVal posY As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button makes each task a one-time action; the matching solution control is
        ' then shown and given focus so it can be activated at once.
        Aufgabe1.Enabled = False
        fehler = 0
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' The vbLf breaks wrap the task text, and the answer works out to yes: 5 × 20 m + 10 × 25
        ' m = 350 m, which is not over 350 m, and 5 × 18 h + 10 × 27 h = 360 h fits the 360 hours,
        ' so Ja_Click confirms and Nein_Click corrects.
        Text2.Text = "Für Gardinen gibt es Stoffballen erster und " & vbLf &
"zweiter Qualität. Der von erster Qualität liefert " & vbLf &
"20 m, der andere 25 m. Für die Verarbeitung " & vbLf &
"von Ballen erster Qualität braucht man 18 h, für " & vbLf &
"die anderen 27 h. In 360 Stunden sollen nicht " & vbLf &
"mehr als 350 m verarbeitet werden. Sind 5 " & vbLf &
"Ballen erster Qualität und 10 zweiter in dieser " & vbLf &
"Zeit zu schaffen?"
        Ja.Visible = True
        Ja.Focus()
        Nein.Visible = True
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        fehler = 0
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Ungleich0 is made visible before this form closes.
        Ungleich0.Visible = True
        Me.Close()
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start is passed the address of a solution PDF, so it opens with whatever the
        ' system uses for that address.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Ungleich/Ungleich_Aufgabe_73.pdf")

    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Ungleich/Ungleich_Aufgabe_74.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Ungleich/Ungleich_Aufgabe_75.pdf")

    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.Bild1.Visible = False
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' The stored offset mixes screen coordinates from MousePosition with the picture's
        ' parent-relative Location, but MouseMove subtracts the same offset, so the difference
        ' cancels: with the cursor at screen X 500 and Location.X 100, x is 400, and moving the
        ' cursor to 520 puts Location.X at 120.
        x = Windows.Forms.Control.MousePosition.X - Me.Bild1.Location.X
        y = Windows.Forms.Control.MousePosition.Y - Me.Bild1.Location.Y
        ' The picture is brought to the front so it is drawn above other controls while it is
        ' dragged.
        Me.Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        'Linke Maustaste bewegt das Bild an eine beliebige Stelle
        'Rechte Maustaste macht das Bild unsichtbar
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The picture follows the cursor only while the left button is held, keeping the grab
            ' offset from MouseDown.
            newpoint = Windows.Forms.Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Me.Bild1.Location = newpoint
            'Folgender Befehl ist sehr wichtig!!! Sonst "flackert" die Bewegung des Bildes
            Application.DoEvents()
        End If
    End Sub

    Private Sub Ja_Click(sender As Object, e As EventArgs) Handles Ja.Click
        ' Both answer buttons are disabled so only the first answer counts, and either choice then
        ' reveals the solution for the second task.
        Ja.Enabled = False
        Nein.Enabled = False
        MsgBox("Richtig")
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Nein_Click(sender As Object, e As EventArgs) Handles Nein.Click
        Ja.Enabled = False
        Nein.Enabled = False
        MsgBox("Ja ist richtig")
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
End Class
