' A practice form with eight word problems on linear inequalities and optimisation. Clicking an
' odd-numbered problem label writes its text into a label and shows an entry box. Pressing Enter
' in that box compares the text with one fixed answer string, reports the result, locks the box
' and reveals the matching Loesung label. Clicking an even-numbered problem label only reveals its
' Loesung label. All handlers share the fehler flag, while x, y and newpoint let the user drag the
' picture Bild1.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Runtime.InteropServices

Public Class Ungleich11
	'Eingabeaufgabe

	'Deklaration der Variablen
	Dim p As Process
	Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean
	''' <summary>
	''' Win32 SetWindowPos flag values: 1 keeps the window's current size and 2 keeps its current
	''' position.
	''' </summary>
	Public Const SWP_NOSIZE As Integer = 1
	Public Const SWP_NOMOVE As Integer = 2

	''' <summary>
	''' x and y hold the offset from the picture's location to the mouse, set in Bild1_MouseDown and
	''' read on every Bild1_MouseMove while dragging.
	''' </summary>
	Dim fehler, x, y As Integer
	Dim newpoint As New Point

	Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
		' Disabling the label stops a second click from rewriting the text and resetting fehler.
		Aufgabe1.Enabled = False
		Text1.Text = "Während eines Basars soll Kaffee und Tee " & vbLf &
			"angeboten werden. Der Becher Kaffee kostet in " & vbLf &
			"der Herstellung 0,3 €, Tee 0,2 €. Beide sollen " & vbLf &
			"pro Becher für 1 € angeboten werden. Es wird " & vbLf &
			"mit einem Verkauf von insgesamt maximal 500 " & vbLf &
			"Bechern gerechnet. Die Veranstalter gehen " & vbLf &
			"davon aus, dass mindestens so viel Kaffee wie " & vbLf &
			"Tee, aber maximal doppelt so viel getrunken " & vbLf &
			"wird. Mit welchem maximalen Gewinn ist zu " & vbLf &
			"rechnen?     Gmax =          € "
		fehler = 0
		Eintrag1.Visible = True
		' Focus goes to the entry box so the user can type at once and confirm with Enter.
		Eintrag1.Focus()
	End Sub

	''' <summary>
	''' Even-numbered problems have no entry box, so opening one only reveals and focuses its
	''' Loesung label.
	''' </summary>
	Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
		Aufgabe2.Enabled = False
		Loesung2.Visible = True
		Loesung2.Focus()
		fehler = 0
	End Sub

	Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
		Aufgabe3.Enabled = False
		Text3.Text = "Eine Baumschule hat für die Neuanpflanzung von " & vbLf &
			"Kiefern und Tannen eine maximale Fäche von " & vbLf &
			"3 ha zur Verfügung. Es sollen mindestens 1 ha " & vbLf &
			"Tannen und 0,5 ha Kiefern angepflanzt werden. " & vbLf &
			"Beim Verkauf erzielt die Schule einen Gewinn von " & vbLf &
			"800 €/ha für die Tannen und einen von 900 €/ha " & vbLf &
			"für die Kiefern. Wie hoch ist der maximale Gewinn? " & vbLf &
			"Wie groß müssen die Anbauflächen für Tannen " & vbLf &
			"und Kiefern sein?     Kiefern        ha"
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
		Text5.Text = "Eine Firma stellt zwei Geräte G₁ und G₂ her und " & vbLf &
			"kann monatlich 150 G₁ und 120 G₂ montieren. " & vbLf &
			"Ein Zulieferer versorgt die Firma mit maximal " & vbLf &
			"200 Gehäusen pro Monat. Für die Elektronik " & vbLf &
			"braucht sie zum Einbau 2h für G₁ und 5 h für G₂ " & vbLf &
			"bei monatlich maximal 750 Arbeitsstunden. " & vbLf &
			"G₁ liefert 280 €, G₂ 350 € Gewinn. Wie hoch ist " & vbLf &
			"der maximale Gewinn?     Gmax =                €"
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
		Text7.Text = "Rindfleisch mit 100 g Fettanteil pro kg kostet " & vbLf &
			"12,40 €/kg. Schweinefleisch mit 400 g Fettanteil " & vbLf &
			"pro kg kostet 11,20 €/kg. Welche Mengen Rind- " & vbLf &
			"und Schweinefleisch muss man einkaufen, wenn " & vbLf &
			"sie mindestens 2 400 g fettfreies und 600 g fettes " & vbLf &
			"Fleisch enthalten sollen und der Einkauf am " & vbLf &
			"billigsten sein soll.          kg Rindfleisch, 1 kg" & vbLf &
			"Schweinefleisch"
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

	''' <summary>
	''' Both navigation labels make another form visible before closing this one, so the shown form
	''' is never left hidden.
	''' </summary>
	Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
		Ungleich12.Visible = True
		Me.Close()
	End Sub

	Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
		Ungleich0.Visible = True
		Me.Close()
	End Sub

	Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
		' Only Enter triggers a check; every other key reaches the text box as normal typing.
		If e.KeyChar = vbCr Then ' Überprüfung ob eine Texteingabe oder Bestätigung des Textes
			' Worked: with k coffee and t tea, profit is 0.7k + 0.8t. Tea earns more, so t is
			' pushed to its limit t = k, and k + t = 500 gives 250 each: 175 + 200 = 375 €. Only
			' this exact string counts, so "375,00" or " 375" goes to the wrong-answer branch.
			If Eintrag1.Text = "375" Then ' Einlesen des Textes
				MsgBox("Richtig")
				Eintrag1.ReadOnly = True
				Loesung1.Visible = True
				Loesung1.Focus()
			ElseIf Eintrag1.Text = "" Then ' Überprüfung ob ein Text eingegeben wurde
				' An empty entry leaves the box editable, with no solution shown, so the user can
				' try again.
				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				' The correct answer replaces the entry. ReadOnly does not stop KeyPress, so a
				' later Enter matches the first branch and shows "Richtig".
				Eintrag1.Text = "375"
				Eintrag1.ReadOnly = True
				' fehler becomes 1 only after a wrong entry; opening any problem sets it back to 0.
				fehler = 1
				Loesung1.Visible = True
				Loesung1.Focus()
			End If
			' Only the empty-entry case leaves the pictures visible; both other branches end with
			' text in the box and hide them.
			If Eintrag1.Text <> "" Then ' Umgehung des wiederholten MsgBox-Eintrages
				Bild1.Visible = False
				Bild2.Visible = False
			End If
		End If
	End Sub

	Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
		If e.KeyChar = vbCr Then ' Überprüfung ob eine Texteingabe oder Bestätigung des Textes
			' Worked: profit 800T + 900K is highest when the better-paying Kiefern take everything
			' above the 1 ha Tannen minimum, so T = 1 and K = 2, giving 800 + 1800 = 2600 €. Only
			' the Kiefern area "2" is checked.
			If Eintrag3.Text = "2" Then ' Einlesen des Textes
				MsgBox("Richtig")
				Eintrag3.ReadOnly = True
				Loesung3.Visible = True
				Loesung3.Focus()
			ElseIf Eintrag3.Text = "" Then ' Überprüfung ob ein Text eingegeben wurde
				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag3.Text = "2"
				Eintrag3.ReadOnly = True
				fehler = 1
				Loesung3.Visible = True
				Loesung3.Focus()
			End If
			If Eintrag3.Text <> "" Then ' Umgehung des wiederholten MsgBox-Eintrages
				Bild1.Visible = False
				Bild2.Visible = False
			End If
		End If
	End Sub

	Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
		If e.KeyChar = vbCr Then ' Überprüfung ob eine Texteingabe oder Bestätigung des Textes
			' Exact string match as well; MaxLength 5 on Eintrag5 leaves no room for separators.
			' Worked: 84 G₁ and 116 G₂ use 200 housings and 748 h, giving 23520 + 40600 = 64120 €.
			If Eintrag5.Text = "64120" Then ' Einlesen des Textes
				MsgBox("Richtig")
				Eintrag5.ReadOnly = True
				Loesung5.Visible = True
				Loesung5.Focus()
			ElseIf Eintrag5.Text = "" Then ' Überprüfung ob ein Text eingegeben wurde
				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag5.Text = "64120"
				Eintrag5.ReadOnly = True
				fehler = 1
				Loesung5.Visible = True
				Loesung5.Focus()
			End If
			If Eintrag5.Text <> "" Then ' Umgehung des wiederholten MsgBox-Eintrages
				Bild1.Visible = False
				Bild2.Visible = False
			End If
		End If
	End Sub

	Private Sub Eintrag7_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
		If e.KeyChar = vbCr Then ' Überprüfung ob eine Texteingabe oder Bestätigung des Textes
			' Worked: the fat rule 0.1R + 0.4S ≥ 0.6 and the lean rule 0.9R + 0.6S ≥ 2.4 meet at S
			' = 1 and R = 2, costing 24.80 + 11.20 = 36 €. Only the beef amount "2" is entered.
			If Eintrag7.Text = "2" Then ' Einlesen des Textes
				MsgBox("Richtig")
				Eintrag7.ReadOnly = True
				Loesung7.Visible = True
				Loesung7.Focus()
			ElseIf Eintrag7.Text = "" Then ' Überprüfung ob ein Text eingegeben wurde
				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag7.Text = "2"
				Eintrag7.ReadOnly = True
				Loesung7.Visible = True
				Loesung7.Focus()
				fehler = 1
			End If
			' Here only Bild1 is hidden; Bild2 keeps its visibility.
			If Eintrag7.Text <> "" Then ' Umgehung des wiederholten MsgBox-Eintrages
				Bild1.Visible = False
			End If
		End If
	End Sub

	Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
		' Each Loesung label hands a fixed web address to the shell, which opens it with the
		' system's default program.
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_76.pdf")
	End Sub

	Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_77.pdf")
	End Sub

	Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_78.pdf")
	End Sub

	Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_79.pdf")
	End Sub

	Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_80.pdf")
	End Sub

	Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_81.pdf")
	End Sub

	Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_82.pdf")
	End Sub

	Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
		System.Diagnostics.Process.Start("https://www.exercise-sheets.example/Ungleich/Ungleich_Aufgabe_83.pdf")
	End Sub

	Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
		' A right click hides the picture, while a left drag moves it through MouseDown and
		' MouseMove.
		If e.Button = MouseButtons.Right Then
			Bild1.Visible = False
		End If
	End Sub

	Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
		' MousePosition is in screen coordinates and Location is relative to the parent, so this
		' stores a fixed difference that MouseMove subtracts again. Bringing the picture to the
		' front keeps it above the other controls while it is dragged.
		x = MousePosition.X - Bild1.Location.X
		y = MousePosition.Y - Bild1.Location.Y
		Bild1.BringToFront()
	End Sub

	Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
		If (e.Button = MouseButtons.Left) Then
			' Subtracting the stored offset from the current screen position moves the picture by
			' exactly how far the mouse has travelled. Example: with offset (200, 150), a mouse at
			' (500, 400) places it at (300, 250).
			newpoint = Control.MousePosition
			newpoint.X -= x
			newpoint.Y -= y
			Bild1.Location = newpoint
			' DoEvents processes pending messages so the picture repaints at its new place during
			' the drag.
			Application.DoEvents()
		End If
	End Sub
End Class
