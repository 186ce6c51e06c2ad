<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ungleich9
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ungleich9))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text11 = New System.Windows.Forms.RichTextBox()
        Me.Loesung11 = New System.Windows.Forms.Button()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Text10 = New System.Windows.Forms.RichTextBox()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.RichTextBox()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.RichTextBox()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.RichTextBox()
        Me.Text5 = New System.Windows.Forms.RichTextBox()
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Text4 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Punkta = New System.Windows.Forms.Button()
        Me.Punktc = New System.Windows.Forms.Button()
        Me.Punktb = New System.Windows.Forms.Button()
        Me.Bild2 = New System.Windows.Forms.PictureBox()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        Me.Nein = New System.Windows.Forms.Button()
        Me.Ja = New System.Windows.Forms.Button()
        Me.Ja1 = New System.Windows.Forms.Button()
        Me.Nein1 = New System.Windows.Forms.Button()
        Me.b1 = New System.Windows.Forms.Button()
        Me.c1 = New System.Windows.Forms.Button()
        Me.a1 = New System.Windows.Forms.Button()
        Me.d = New System.Windows.Forms.Button()
        CType(Me.Bild2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1150, 730)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 5151
        Me.Label1.Text = "mehr"
        '
        'Text11
        '
        Me.Text11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.Location = New System.Drawing.Point(760, 590)
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text11.Size = New System.Drawing.Size(375, 130)
        Me.Text11.TabIndex = 5146
        Me.Text11.Text = resources.GetString("Text11.Text")
        '
        'Loesung11
        '
        Me.Loesung11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung11.AutoSize = True
        Me.Loesung11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung11.BackColor = System.Drawing.Color.White
        Me.Loesung11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung11.Location = New System.Drawing.Point(1141, 695)
        Me.Loesung11.Name = "Loesung11"
        Me.Loesung11.Size = New System.Drawing.Size(68, 26)
        Me.Loesung11.TabIndex = 5144
        Me.Loesung11.Text = "Lösung"
        Me.Loesung11.UseVisualStyleBackColor = False
        Me.Loesung11.Visible = False
        '
        'Aufgabe11
        '
        Me.Aufgabe11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11.AutoSize = True
        Me.Aufgabe11.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe11.Location = New System.Drawing.Point(654, 590)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe11.TabIndex = 5145
        Me.Aufgabe11.Text = "Aufgabe 72"
        Me.Aufgabe11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(954, 700)
        Me.Eintrag10.MaxLength = 1
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag10.TabIndex = 5143
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(760, 505)
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text10.Size = New System.Drawing.Size(362, 70)
        Me.Text10.TabIndex = 5141
        Me.Text10.Text = resources.GetString("Text10.Text")
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(1141, 550)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 5139
        Me.Loesung10.Text = "Lösung"
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Aufgabe10
        '
        Me.Aufgabe10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10.AutoSize = True
        Me.Aufgabe10.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe10.Location = New System.Drawing.Point(654, 505)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe10.TabIndex = 5140
        Me.Aufgabe10.Text = "Aufgabe 71"
        Me.Aufgabe10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(760, 388)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9.Size = New System.Drawing.Size(362, 100)
        Me.Text9.TabIndex = 5138
        Me.Text9.Text = resources.GetString("Text9.Text")
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1141, 465)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 5136
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.AutoSize = True
        Me.Aufgabe9.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(654, 390)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe9.TabIndex = 5137
        Me.Aufgabe9.Text = "Aufgabe 70"
        Me.Aufgabe9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(760, 290)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(375, 85)
        Me.Text8.TabIndex = 5135
        Me.Text8.Text = "Ein Landwirt baut auf einer Fläche von maximal " & Global.Microsoft.VisualBasic.ChrW(10) & "30 ha Weizen und Kartoffeln an." & Global.Microsoft.VisualBasic.ChrW(10) & "Er will auf mindestens 10 ha Weizen und auf 5 ha  " & Global.Microsoft.VisualBasic.ChrW(10) & "Kartoffeln anbauen. " & Global.Microsoft.VisualBasic.ChrW(10) & "Zeichnen Sie das Planungsgebi" &
    "et."
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1141, 350)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 5133
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(654, 290)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe8.TabIndex = 5134
        Me.Aufgabe8.Text = "Aufgabe 69"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(760, 190)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7.Size = New System.Drawing.Size(331, 85)
        Me.Text7.TabIndex = 5131
        Me.Text7.Text = "Eine Autofabrik stellt höchstens 400 Fahrzeuge " & Global.Microsoft.VisualBasic.ChrW(10) & "pro Tag her, davon mindestens 200 Pkw und " & Global.Microsoft.VisualBasic.ChrW(10) & "40 Kombis. Zeichnen Sie das Planungs" &
    "gebiet."
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(175, 630)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(329, 100)
        Me.Text5.TabIndex = 5130
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(175, 355)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(329, 115)
        Me.Text3.TabIndex = 5129
        Me.Text3.Text = "Wie lautet die lineare Ungleichung " & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "a) ausschließlich der Randgeraden?   " & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "b) e" &
    "inschließlich der Randgeraden?"
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(200, 417)
        Me.Eintrag4.MaxLength = 2
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag4.TabIndex = 5128
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(175, 90)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(329, 150)
        Me.Text1.TabIndex = 5127
        Me.Text1.Text = "Zeichnen Sie die Graphen der Ungleichungen:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "a) 3x + 4y ≤ 12" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "b) 7x - 3y > 21" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "c) 2(2,5x - 4) > 5y - 1     "
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(120, 8)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(293, 20)
        Me.Label20.TabIndex = 5115
        Me.Label20.Text = "Klicken Sie auf eine Aufgabe Ihrer Wahl!"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(120, 34)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(778, 40)
        Me.Label3.TabIndex = 5116
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(521, 445)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 5113
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(67, 355)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3.TabIndex = 5114
        Me.Aufgabe3.Text = "Aufgabe 64"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(521, 590)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 5111
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(67, 485)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe4.TabIndex = 5112
        Me.Aufgabe4.Text = "Aufgabe 65"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1070, 730)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.TabIndex = 5106
        Me.Label4.Text = "zurück"
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(521, 215)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 5107
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(67, 255)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2.TabIndex = 5105
        Me.Aufgabe2.Text = "Aufgabe 63"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(521, 315)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 5109
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(67, 90)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1.TabIndex = 5110
        Me.Aufgabe1.Text = "Aufgabe 62"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(654, 90)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe6.TabIndex = 5121
        Me.Aufgabe6.Text = "Aufgabe 67"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(521, 704)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 5117
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(67, 630)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5.TabIndex = 5118
        Me.Aufgabe5.Text = "Aufgabe 66"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1141, 150)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 5120
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1141, 250)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 5123
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.Yellow
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(654, 190)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe7.TabIndex = 5124
        Me.Aufgabe7.Text = "Aufgabe 68"
        Me.Aufgabe7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(760, 90)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(344, 85)
        Me.Text6.TabIndex = 5122
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(175, 485)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(340, 130)
        Me.Text4.TabIndex = 5125
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(175, 255)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(329, 85)
        Me.Text2.TabIndex = 5108
        Me.Text2.Text = "Zeichnen Sie die Graphen der Ungleichungen:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "a) y ≥ 0,5x + 1" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "b) y ≤ - 2x + 5"
        '
        'Punkta
        '
        Me.Punkta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Punkta.AutoSize = True
        Me.Punkta.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Punkta.BackColor = System.Drawing.Color.LightGray
        Me.Punkta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Punkta.Location = New System.Drawing.Point(360, 213)
        Me.Punkta.Name = "Punkta"
        Me.Punkta.Size = New System.Drawing.Size(27, 26)
        Me.Punkta.TabIndex = 5155
        Me.Punkta.Text = "a"
        Me.Punkta.UseVisualStyleBackColor = False
        Me.Punkta.Visible = False
        '
        'Punktc
        '
        Me.Punktc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Punktc.AutoSize = True
        Me.Punktc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Punktc.BackColor = System.Drawing.Color.LightGray
        Me.Punktc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Punktc.Location = New System.Drawing.Point(465, 213)
        Me.Punktc.Name = "Punktc"
        Me.Punktc.Size = New System.Drawing.Size(26, 26)
        Me.Punktc.TabIndex = 5156
        Me.Punktc.Text = "c"
        Me.Punktc.UseVisualStyleBackColor = False
        Me.Punktc.Visible = False
        '
        'Punktb
        '
        Me.Punktb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Punktb.AutoSize = True
        Me.Punktb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Punktb.BackColor = System.Drawing.Color.LightGray
        Me.Punktb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Punktb.Location = New System.Drawing.Point(396, 213)
        Me.Punktb.Name = "Punktb"
        Me.Punktb.Size = New System.Drawing.Size(27, 26)
        Me.Punktb.TabIndex = 5157
        Me.Punktb.Text = "b"
        Me.Punktb.UseVisualStyleBackColor = False
        Me.Punktb.Visible = False
        '
        'Bild2
        '
        Me.Bild2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild2.Location = New System.Drawing.Point(587, 79)
        Me.Bild2.Name = "Bild2"
        Me.Bild2.Size = New System.Drawing.Size(50, 50)
        Me.Bild2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild2.TabIndex = 5158
        Me.Bild2.TabStop = False
        Me.Bild2.Visible = False
        '
        'Bild1
        '
        Me.Bild1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild1.Location = New System.Drawing.Point(521, 79)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(50, 50)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild1.TabIndex = 5126
        Me.Bild1.TabStop = False
        Me.Bild1.Visible = False
        '
        'Nein
        '
        Me.Nein.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Nein.AutoSize = True
        Me.Nein.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Nein.BackColor = System.Drawing.Color.LightGray
        Me.Nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nein.Location = New System.Drawing.Point(412, 719)
        Me.Nein.Name = "Nein"
        Me.Nein.Size = New System.Drawing.Size(50, 26)
        Me.Nein.TabIndex = 5160
        Me.Nein.Text = "Nein"
        Me.Nein.UseVisualStyleBackColor = False
        Me.Nein.Visible = False
        '
        'Ja
        '
        Me.Ja.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Ja.AutoSize = True
        Me.Ja.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Ja.BackColor = System.Drawing.Color.LightGray
        Me.Ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ja.Location = New System.Drawing.Point(361, 719)
        Me.Ja.Name = "Ja"
        Me.Ja.Size = New System.Drawing.Size(35, 26)
        Me.Ja.TabIndex = 5159
        Me.Ja.Text = "Ja"
        Me.Ja.UseVisualStyleBackColor = False
        Me.Ja.Visible = False
        '
        'Ja1
        '
        Me.Ja1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Ja1.AutoSize = True
        Me.Ja1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Ja1.BackColor = System.Drawing.Color.LightGray
        Me.Ja1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ja1.Location = New System.Drawing.Point(963, 253)
        Me.Ja1.Name = "Ja1"
        Me.Ja1.Size = New System.Drawing.Size(35, 26)
        Me.Ja1.TabIndex = 5162
        Me.Ja1.Text = "Ja"
        Me.Ja1.UseVisualStyleBackColor = False
        Me.Ja1.Visible = False
        '
        'Nein1
        '
        Me.Nein1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Nein1.AutoSize = True
        Me.Nein1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Nein1.BackColor = System.Drawing.Color.LightGray
        Me.Nein1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nein1.Location = New System.Drawing.Point(1017, 253)
        Me.Nein1.Name = "Nein1"
        Me.Nein1.Size = New System.Drawing.Size(50, 26)
        Me.Nein1.TabIndex = 5161
        Me.Nein1.Text = "Nein"
        Me.Nein1.UseVisualStyleBackColor = False
        Me.Nein1.Visible = False
        '
        'b1
        '
        Me.b1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.b1.AutoSize = True
        Me.b1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.b1.BackColor = System.Drawing.Color.LightGray
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.Location = New System.Drawing.Point(932, 467)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(27, 26)
        Me.b1.TabIndex = 5165
        Me.b1.Text = "b"
        Me.b1.UseVisualStyleBackColor = False
        Me.b1.Visible = False
        '
        'c1
        '
        Me.c1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.c1.AutoSize = True
        Me.c1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.c1.BackColor = System.Drawing.Color.LightGray
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.Location = New System.Drawing.Point(969, 467)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(26, 26)
        Me.c1.TabIndex = 5164
        Me.c1.Text = "c"
        Me.c1.UseVisualStyleBackColor = False
        Me.c1.Visible = False
        '
        'a1
        '
        Me.a1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a1.AutoSize = True
        Me.a1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.a1.BackColor = System.Drawing.Color.LightGray
        Me.a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.Location = New System.Drawing.Point(896, 467)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(27, 26)
        Me.a1.TabIndex = 5163
        Me.a1.Text = "a"
        Me.a1.UseVisualStyleBackColor = False
        Me.a1.Visible = False
        '
        'd
        '
        Me.d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.d.AutoSize = True
        Me.d.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.d.BackColor = System.Drawing.Color.LightGray
        Me.d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d.Location = New System.Drawing.Point(1006, 466)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(27, 26)
        Me.d.TabIndex = 5166
        Me.d.Text = "d"
        Me.d.UseVisualStyleBackColor = False
        Me.d.Visible = False
        '
        'Ungleich9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.Ja1)
        Me.Controls.Add(Me.Nein1)
        Me.Controls.Add(Me.Nein)
        Me.Controls.Add(Me.Ja)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Bild2)
        Me.Controls.Add(Me.Punktb)
        Me.Controls.Add(Me.Punktc)
        Me.Controls.Add(Me.Punkta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Loesung11)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text11)
        Me.Name = "Ungleich9"
        Me.Text = "Ungleich9"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bild2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Text11 As RichTextBox
    Friend WithEvents Loesung11 As Button
    Friend WithEvents Aufgabe11 As Label
    Friend WithEvents Eintrag10 As RichTextBox
    Friend WithEvents Text10 As RichTextBox
    Friend WithEvents Loesung10 As Button
    Friend WithEvents Aufgabe10 As Label
    Friend WithEvents Text9 As RichTextBox
    Friend WithEvents Loesung9 As Button
    Friend WithEvents Aufgabe9 As Label
    Friend WithEvents Text8 As RichTextBox
    Friend WithEvents Loesung8 As Button
    Friend WithEvents Aufgabe8 As Label
    Friend WithEvents Text7 As RichTextBox
    Friend WithEvents Text5 As RichTextBox
    Friend WithEvents Text3 As RichTextBox
    Friend WithEvents Eintrag4 As RichTextBox
    Friend WithEvents Text1 As RichTextBox
    Friend WithEvents Bild1 As PictureBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Loesung3 As Button
    Friend WithEvents Aufgabe3 As Label
    Friend WithEvents Loesung4 As Button
    Friend WithEvents Aufgabe4 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Loesung1 As Button
    Friend WithEvents Aufgabe2 As Label
    Friend WithEvents Loesung2 As Button
    Friend WithEvents Aufgabe1 As Label
    Friend WithEvents Aufgabe6 As Label
    Friend WithEvents Loesung5 As Button
    Friend WithEvents Aufgabe5 As Label
    Friend WithEvents Loesung6 As Button
    Friend WithEvents Loesung7 As Button
    Friend WithEvents Aufgabe7 As Label
    Friend WithEvents Text6 As RichTextBox
    Friend WithEvents Text4 As RichTextBox
    Friend WithEvents Text2 As RichTextBox
    Friend WithEvents Punkta As Button
    Friend WithEvents Punktc As Button
    Friend WithEvents Punktb As Button
    Friend WithEvents Bild2 As PictureBox
    Friend WithEvents Nein As Button
    Friend WithEvents Ja As Button
    Friend WithEvents Ja1 As Button
    Friend WithEvents Nein1 As Button
    Friend WithEvents b1 As Button
    Friend WithEvents c1 As Button
    Friend WithEvents a1 As Button
    Friend WithEvents d As Button
End Class
