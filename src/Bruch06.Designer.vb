<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch06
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bruch06))
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Aufgabe57 = New System.Windows.Forms.Label()
        Me.Aufgabe56 = New System.Windows.Forms.Label()
        Me.Aufgabe55 = New System.Windows.Forms.Label()
        Me.Aufgabe54 = New System.Windows.Forms.Label()
        Me.Aufgabe53 = New System.Windows.Forms.Label()
        Me.Aufgabe52 = New System.Windows.Forms.Label()
        Me.Aufgabe51 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Eintrag23 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag17 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag13 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Aufgabe51a = New System.Windows.Forms.Label()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Aufgabe51b = New System.Windows.Forms.Label()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Text2b = New System.Windows.Forms.Label()
        Me.Text52a = New System.Windows.Forms.Label()
        Me.Aufgabe52b = New System.Windows.Forms.Label()
        Me.Aufgabe52a = New System.Windows.Forms.Label()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(209, 429)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(691, 96)
        Me.Text5.TabIndex = 398
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Aufgabe57
        '
        Me.Aufgabe57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe57.AutoSize = True
        Me.Aufgabe57.BackColor = System.Drawing.Color.White
        Me.Aufgabe57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe57.Location = New System.Drawing.Point(99, 600)
        Me.Aufgabe57.Name = "Aufgabe57"
        Me.Aufgabe57.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe57.TabIndex = 373
        Me.Aufgabe57.Text = "Aufgabe 80"
        '
        'Aufgabe56
        '
        Me.Aufgabe56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe56.AutoSize = True
        Me.Aufgabe56.BackColor = System.Drawing.Color.White
        Me.Aufgabe56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe56.Location = New System.Drawing.Point(99, 533)
        Me.Aufgabe56.Name = "Aufgabe56"
        Me.Aufgabe56.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe56.TabIndex = 372
        Me.Aufgabe56.Text = "Aufgabe 79"
        '
        'Aufgabe55
        '
        Me.Aufgabe55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe55.AutoSize = True
        Me.Aufgabe55.BackColor = System.Drawing.Color.White
        Me.Aufgabe55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe55.Location = New System.Drawing.Point(99, 429)
        Me.Aufgabe55.Name = "Aufgabe55"
        Me.Aufgabe55.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe55.TabIndex = 371
        Me.Aufgabe55.Text = "Aufgabe 78"
        '
        'Aufgabe54
        '
        Me.Aufgabe54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe54.AutoSize = True
        Me.Aufgabe54.BackColor = System.Drawing.Color.White
        Me.Aufgabe54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe54.Location = New System.Drawing.Point(99, 381)
        Me.Aufgabe54.Name = "Aufgabe54"
        Me.Aufgabe54.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe54.TabIndex = 370
        Me.Aufgabe54.Text = "Aufgabe 77"
        '
        'Aufgabe53
        '
        Me.Aufgabe53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe53.AutoSize = True
        Me.Aufgabe53.BackColor = System.Drawing.Color.White
        Me.Aufgabe53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe53.Location = New System.Drawing.Point(99, 316)
        Me.Aufgabe53.Name = "Aufgabe53"
        Me.Aufgabe53.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe53.TabIndex = 369
        Me.Aufgabe53.Text = "Aufgabe 76"
        '
        'Aufgabe52
        '
        Me.Aufgabe52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe52.AutoSize = True
        Me.Aufgabe52.BackColor = System.Drawing.Color.White
        Me.Aufgabe52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe52.Location = New System.Drawing.Point(99, 272)
        Me.Aufgabe52.Name = "Aufgabe52"
        Me.Aufgabe52.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe52.TabIndex = 368
        Me.Aufgabe52.Text = "Aufgabe 73"
        '
        'Aufgabe51
        '
        Me.Aufgabe51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe51.AutoSize = True
        Me.Aufgabe51.BackColor = System.Drawing.Color.White
        Me.Aufgabe51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe51.Location = New System.Drawing.Point(99, 221)
        Me.Aufgabe51.Name = "Aufgabe51"
        Me.Aufgabe51.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe51.TabIndex = 366
        Me.Aufgabe51.Text = "Aufgabe 70"
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(209, 601)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(836, 48)
        Me.Text7.TabIndex = 393
        Me.Text7.Text = "Ein Vater hat 2 Töchter und 2 Söhne. Sein Vermögen von 540 000 € vererbt er zu 1/" & _
    "4 dem älteren Sohn, 1/6 dem jüngeren " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sohn und 3/8 der älteren Tochter. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel € " & _
    "erbt die jüngere Tochter?   "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(209, 533)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(690, 48)
        Me.Text6.TabIndex = 392
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(209, 258)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(76, 32)
        Me.Text2.TabIndex = 388
        Me.Text2.Text = "     __      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,452        "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(209, 205)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(48, 32)
        Me.Text1.TabIndex = 386
        Me.Text1.Text = "   _     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,3     "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(209, 382)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(748, 32)
        Me.Text4.TabIndex = 406
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(209, 318)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(785, 48)
        Me.Text3.TabIndex = 405
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Eintrag23
        '
        Me.Eintrag23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag23.Location = New System.Drawing.Point(543, 632)
        Me.Eintrag23.MaxLength = 6
        Me.Eintrag23.Multiline = False
        Me.Eintrag23.Name = "Eintrag23"
        Me.Eintrag23.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag23.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag23.TabIndex = 1230
        Me.Eintrag23.Text = ""
        Me.Eintrag23.Visible = False
        Me.Eintrag23.WordWrap = False
        '
        'Eintrag17
        '
        Me.Eintrag17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag17.Location = New System.Drawing.Point(550, 472)
        Me.Eintrag17.MaxLength = 2
        Me.Eintrag17.Multiline = False
        Me.Eintrag17.Name = "Eintrag17"
        Me.Eintrag17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag17.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag17.TabIndex = 1224
        Me.Eintrag17.Text = ""
        Me.Eintrag17.Visible = False
        Me.Eintrag17.WordWrap = False
        '
        'Eintrag13
        '
        Me.Eintrag13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag13.Location = New System.Drawing.Point(646, 349)
        Me.Eintrag13.MaxLength = 4
        Me.Eintrag13.Multiline = False
        Me.Eintrag13.Name = "Eintrag13"
        Me.Eintrag13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag13.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag13.TabIndex = 1220
        Me.Eintrag13.Text = ""
        Me.Eintrag13.Visible = False
        Me.Eintrag13.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(874, 236)
        Me.Eintrag6.MaxLength = 3
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag6.TabIndex = 1211
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(248, 232)
        Me.Eintrag2.MaxLength = 1
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag2.TabIndex = 1203
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1140, 730)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 1232
        Me.Label1.Text = "mehr..."
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1070, 731)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 16)
        Me.Label22.TabIndex = 1231
        Me.Label22.Text = "zurück"
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(283, 217)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1256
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
        Me.Loesung2.Location = New System.Drawing.Point(314, 267)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1255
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
        Me.Loesung3.Location = New System.Drawing.Point(1120, 348)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1254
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
        Me.Loesung6.Location = New System.Drawing.Point(1120, 562)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1253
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
        Me.Loesung7.Location = New System.Drawing.Point(1120, 631)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1252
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
        Me.Loesung4.Location = New System.Drawing.Point(1120, 395)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1251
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
        Me.Loesung5.Location = New System.Drawing.Point(1120, 493)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1250
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(99, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(507, 18)
        Me.Label4.TabIndex = 1271
        Me.Label4.Text = "Ab hier Aufgaben zu periodischen Dezimalzahlen, Anwendungsaufgaben"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.AutoSize = True
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(816, 208)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(64, 32)
        Me.Text1b.TabIndex = 1272
        Me.Text1b.Text = "   ___     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,927    "
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = True
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(508, 205)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(60, 32)
        Me.Text1a.TabIndex = 1273
        Me.Text1a.Text = "    __     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 0,27   "
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(209, 180)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(425, 16)
        Me.Label5.TabIndex = 1274
        Me.Label5.Text = "Wandeln Sie die periodische Dezimalzahl in einen Bruch um:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Aufgabe51a
        '
        Me.Aufgabe51a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe51a.AutoSize = True
        Me.Aufgabe51a.BackColor = System.Drawing.Color.White
        Me.Aufgabe51a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe51a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe51a.Location = New System.Drawing.Point(404, 221)
        Me.Aufgabe51a.Name = "Aufgabe51a"
        Me.Aufgabe51a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe51a.TabIndex = 1275
        Me.Aufgabe51a.Text = "Aufgabe 71"
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(598, 217)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1276
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Aufgabe51b
        '
        Me.Aufgabe51b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe51b.AutoSize = True
        Me.Aufgabe51b.BackColor = System.Drawing.Color.White
        Me.Aufgabe51b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe51b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe51b.Location = New System.Drawing.Point(711, 221)
        Me.Aufgabe51b.Name = "Aufgabe51b"
        Me.Aufgabe51b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe51b.TabIndex = 1277
        Me.Aufgabe51b.Text = "Aufgabe 72"
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(1120, 217)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1278
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.AutoSize = True
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(871, 258)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(80, 32)
        Me.Text2b.TabIndex = 1282
        Me.Text2b.Text = "         __    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,43252     "
        '
        'Text52a
        '
        Me.Text52a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text52a.AutoSize = True
        Me.Text52a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text52a.Location = New System.Drawing.Point(533, 258)
        Me.Text52a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text52a.Name = "Text52a"
        Me.Text52a.Size = New System.Drawing.Size(72, 32)
        Me.Text52a.TabIndex = 1283
        Me.Text52a.Text = "       __     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,4352   "
        '
        'Aufgabe52b
        '
        Me.Aufgabe52b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe52b.AutoSize = True
        Me.Aufgabe52b.BackColor = System.Drawing.Color.White
        Me.Aufgabe52b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe52b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe52b.Location = New System.Drawing.Point(772, 272)
        Me.Aufgabe52b.Name = "Aufgabe52b"
        Me.Aufgabe52b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe52b.TabIndex = 1284
        Me.Aufgabe52b.Text = "Aufgabe 75"
        '
        'Aufgabe52a
        '
        Me.Aufgabe52a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe52a.AutoSize = True
        Me.Aufgabe52a.BackColor = System.Drawing.Color.White
        Me.Aufgabe52a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe52a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe52a.Location = New System.Drawing.Point(441, 272)
        Me.Aufgabe52a.Name = "Aufgabe52a"
        Me.Aufgabe52a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe52a.TabIndex = 1285
        Me.Aufgabe52a.Text = "Aufgabe 74"
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(1120, 267)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 1286
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(656, 267)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1287
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(596, 286)
        Me.Eintrag10.MaxLength = 4
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag10.TabIndex = 1217
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Bruch06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Aufgabe52a)
        Me.Controls.Add(Me.Aufgabe52b)
        Me.Controls.Add(Me.Text52a)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Aufgabe51b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Aufgabe51a)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag23)
        Me.Controls.Add(Me.Eintrag17)
        Me.Controls.Add(Me.Eintrag13)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe57)
        Me.Controls.Add(Me.Aufgabe56)
        Me.Controls.Add(Me.Aufgabe55)
        Me.Controls.Add(Me.Aufgabe54)
        Me.Controls.Add(Me.Aufgabe53)
        Me.Controls.Add(Me.Aufgabe52)
        Me.Controls.Add(Me.Aufgabe51)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text2b)
        Me.Name = "Bruch06"
        Me.Text = "Inhalt Seite 7"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe57 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe56 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe55 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe54 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe53 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe52 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe51 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Eintrag23 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag17 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe51a As System.Windows.Forms.Label
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe51b As System.Windows.Forms.Label
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Text2b As System.Windows.Forms.Label
    Friend WithEvents Text52a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe52b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe52a As System.Windows.Forms.Label
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
End Class
