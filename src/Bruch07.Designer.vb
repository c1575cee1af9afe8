<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch07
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bruch07))
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe58 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Aufgabe64 = New System.Windows.Forms.Label()
        Me.Aufgabe63 = New System.Windows.Forms.Label()
        Me.Aufgabe62 = New System.Windows.Forms.Label()
        Me.Aufgabe61 = New System.Windows.Forms.Label()
        Me.Aufgabe60 = New System.Windows.Forms.Label()
        Me.Aufgabe59 = New System.Windows.Forms.Label()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag15 = New System.Windows.Forms.RichTextBox()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Aufgabe65 = New System.Windows.Forms.Label()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(231, 140)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(656, 48)
        Me.Text1.TabIndex = 1074
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'Aufgabe58
        '
        Me.Aufgabe58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe58.AutoSize = True
        Me.Aufgabe58.BackColor = System.Drawing.Color.White
        Me.Aufgabe58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe58.Location = New System.Drawing.Point(121, 140)
        Me.Aufgabe58.Name = "Aufgabe58"
        Me.Aufgabe58.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe58.TabIndex = 1073
        Me.Aufgabe58.Text = "Aufgabe 81"
        Me.Aufgabe58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(235, 196)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(347, 64)
        Me.Text2.TabIndex = 1072
        Me.Text2.Text = "Ein Winzer hat 3 Fässer mit jeweils 500 l Riesling." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie" & _
    " viele ---- l Flaschen kann er damit füllen?   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   4"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(239, 396)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(727, 48)
        Me.Text5.TabIndex = 1071
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(235, 346)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(418, 32)
        Me.Text4.TabIndex = 1070
        Me.Text4.Text = "In einem Gefäß sind 3/10 l Milch, damit ist es zu 2/5 gefüllt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel l passen insgesamt " & _
    "in das Gefäß?                             "
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(239, 530)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(579, 32)
        Me.Text7.TabIndex = 1069
        Me.Text7.Text = "Der afrikanische Kontinent ist zu 3/5 mit Wüsten bedeckt. 5/12 davon ist die Sahar" & _
    "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welchen Bruchteil des gesamten Kontinents bedeckt die Sahara? "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(239, 462)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(631, 48)
        Me.Text6.TabIndex = 1068
        Me.Text6.Text = "Ein Kind bekommt eine Packung Pralinen zum Geburtstag. Es  isst sofort 3/10 der P" & _
    "ralinen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Am nächsten Tag nascht es 5/21 vom Rest. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welcher Bruchteil bleibt noch " & _
    "übrig?                  "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(235, 276)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(803, 48)
        Me.Text3.TabIndex = 1067
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Aufgabe64
        '
        Me.Aufgabe64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe64.AutoSize = True
        Me.Aufgabe64.BackColor = System.Drawing.Color.White
        Me.Aufgabe64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe64.Location = New System.Drawing.Point(122, 531)
        Me.Aufgabe64.Name = "Aufgabe64"
        Me.Aufgabe64.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe64.TabIndex = 1066
        Me.Aufgabe64.Text = "Aufgabe 87"
        Me.Aufgabe64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe63
        '
        Me.Aufgabe63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe63.AutoSize = True
        Me.Aufgabe63.BackColor = System.Drawing.Color.White
        Me.Aufgabe63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe63.Location = New System.Drawing.Point(121, 462)
        Me.Aufgabe63.Name = "Aufgabe63"
        Me.Aufgabe63.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe63.TabIndex = 1065
        Me.Aufgabe63.Text = "Aufgabe 86"
        Me.Aufgabe63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe62
        '
        Me.Aufgabe62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe62.AutoSize = True
        Me.Aufgabe62.BackColor = System.Drawing.Color.White
        Me.Aufgabe62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe62.Location = New System.Drawing.Point(122, 396)
        Me.Aufgabe62.Name = "Aufgabe62"
        Me.Aufgabe62.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe62.TabIndex = 1064
        Me.Aufgabe62.Text = "Aufgabe 85"
        Me.Aufgabe62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe61
        '
        Me.Aufgabe61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe61.AutoSize = True
        Me.Aufgabe61.BackColor = System.Drawing.Color.White
        Me.Aufgabe61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe61.Location = New System.Drawing.Point(122, 345)
        Me.Aufgabe61.Name = "Aufgabe61"
        Me.Aufgabe61.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe61.TabIndex = 1063
        Me.Aufgabe61.Text = "Aufgabe 84"
        Me.Aufgabe61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe60
        '
        Me.Aufgabe60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe60.AutoSize = True
        Me.Aufgabe60.BackColor = System.Drawing.Color.White
        Me.Aufgabe60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe60.Location = New System.Drawing.Point(121, 275)
        Me.Aufgabe60.Name = "Aufgabe60"
        Me.Aufgabe60.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe60.TabIndex = 1062
        Me.Aufgabe60.Text = "Aufgabe 83"
        Me.Aufgabe60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe59
        '
        Me.Aufgabe59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe59.AutoSize = True
        Me.Aufgabe59.BackColor = System.Drawing.Color.White
        Me.Aufgabe59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe59.Location = New System.Drawing.Point(122, 196)
        Me.Aufgabe59.Name = "Aufgabe59"
        Me.Aufgabe59.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe59.TabIndex = 1061
        Me.Aufgabe59.Text = "Aufgabe 82"
        Me.Aufgabe59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(638, 505)
        Me.Eintrag11.MaxLength = 2
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag11.TabIndex = 1239
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(725, 347)
        Me.Eintrag7.MaxLength = 1
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag7.TabIndex = 1234
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(633, 227)
        Me.Eintrag4.MaxLength = 4
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag4.TabIndex = 1228
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1070, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 16)
        Me.Label22.TabIndex = 1243
        Me.Label22.Text = "zurück"
        '
        'Eintrag15
        '
        Me.Eintrag15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag15.Location = New System.Drawing.Point(794, 624)
        Me.Eintrag15.MaxLength = 1
        Me.Eintrag15.Multiline = False
        Me.Eintrag15.Name = "Eintrag15"
        Me.Eintrag15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag15.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag15.TabIndex = 1244
        Me.Eintrag15.Text = ""
        Me.Eintrag15.Visible = False
        Me.Eintrag15.WordWrap = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(1095, 152)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1260
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(1095, 226)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1259
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(1095, 305)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1258
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1095, 492)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1257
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
        Me.Loesung7.Location = New System.Drawing.Point(1095, 541)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1256
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(1095, 356)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1255
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1095, 425)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1254
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Aufgabe65
        '
        Me.Aufgabe65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe65.AutoSize = True
        Me.Aufgabe65.BackColor = System.Drawing.Color.White
        Me.Aufgabe65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe65.Location = New System.Drawing.Point(122, 581)
        Me.Aufgabe65.Name = "Aufgabe65"
        Me.Aufgabe65.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe65.TabIndex = 1261
        Me.Aufgabe65.Text = "Aufgabe 88"
        Me.Aufgabe65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1095, 607)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1263
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(240, 581)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(486, 48)
        Me.Text8.TabIndex = 1264
        Me.Text8.Text = "In einer Klasse kann die Hälfte aller Kinder schwimmen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ein Drittel davon hat das sil" & _
    "berne Schwimmabzeichen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welcher Bruchteil der gesamten Klasse hat das silberne Abzeichen?  "
        '
        'Bruch07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Aufgabe65)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Eintrag15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe58)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Aufgabe64)
        Me.Controls.Add(Me.Aufgabe63)
        Me.Controls.Add(Me.Aufgabe62)
        Me.Controls.Add(Me.Aufgabe61)
        Me.Controls.Add(Me.Aufgabe60)
        Me.Controls.Add(Me.Aufgabe59)
        Me.Controls.Add(Me.Text8)
        Me.Name = "Bruch07"
        Me.Text = "Inhalt Seite 8"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe58 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe64 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe63 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe62 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe61 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe60 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe59 As System.Windows.Forms.Label
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag15 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe65 As System.Windows.Forms.Label
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Text8 As System.Windows.Forms.Label

End Class
