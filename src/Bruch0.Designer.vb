<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch0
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
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text0 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Aufgabe1c = New System.Windows.Forms.Label()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Loesung1c = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text1c = New System.Windows.Forms.Label()
        Me.Aufgabe2d = New System.Windows.Forms.Label()
        Me.Aufgabe2c = New System.Windows.Forms.Label()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.Loesung2d = New System.Windows.Forms.Button()
        Me.Loesung2c = New System.Windows.Forms.Button()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1140, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 16)
        Me.Label22.TabIndex = 249
        Me.Label22.Text = "mehr..."
        '
        'Text0
        '
        Me.Text0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text0.BackColor = System.Drawing.Color.White
        Me.Text0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text0.Location = New System.Drawing.Point(104, 234)
        Me.Text0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text0.Name = "Text0"
        Me.Text0.Size = New System.Drawing.Size(493, 70)
        Me.Text0.TabIndex = 247
        Me.Text0.Text = "Zerlegen Sie die Zahl in Primfaktoren, ordnen Sie die Faktoren der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Größe nach. Verwenden Sie beim Eintragen keine Leerzeichen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "864  Musterlösung: 2*2*2*2*2*3*3*3                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(820, 601)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(205, 32)
        Me.Text8.TabIndex = 239
        Me.Text8.Text = "Bestimmen Sie das kgV von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "83, 483 und 967.                      "
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(820, 526)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(209, 32)
        Me.Text7.TabIndex = 238
        Me.Text7.Text = "Bestimmen Sie das kgV von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "729, 6 561 und 19 683.             "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(820, 450)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(212, 32)
        Me.Text6.TabIndex = 237
        Me.Text6.Text = "Bestimmen Sie das kgV von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6, 81, 125, 135, 225, 675.          "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(820, 381)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(253, 32)
        Me.Text5.TabIndex = 236
        Me.Text5.Text = "Bestimmen Sie das kgV von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "48, 56, 126, 156, 189, 273 und 546.    "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(820, 307)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(213, 32)
        Me.Text4.TabIndex = 235
        Me.Text4.Text = "Bestimmen Sie das kgV von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "37, 61, 71 und 74.                      "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(820, 234)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(201, 32)
        Me.Text3.TabIndex = 232
        Me.Text3.Text = "Bestimmen Sie das kgV von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2, 3, 4, 5, 6, 10, und 12.          "
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(709, 601)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe8.TabIndex = 221
        Me.Aufgabe8.Text = "Aufgabe 15"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(709, 526)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe7.TabIndex = 220
        Me.Aufgabe7.Text = "Aufgabe 14"
        Me.Aufgabe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(709, 450)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe6.TabIndex = 219
        Me.Aufgabe6.Text = "Aufgabe 13"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(709, 381)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5.TabIndex = 218
        Me.Aufgabe5.Text = "Aufgabe 12"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(709, 307)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe4.TabIndex = 217
        Me.Aufgabe4.Text = "Aufgabe 11"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(709, 233)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3.TabIndex = 216
        Me.Aufgabe3.Text = "Aufgabe 10"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(104, 437)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe2.TabIndex = 215
        Me.Aufgabe2.Text = "Aufgabe 5"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(104, 310)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe1.TabIndex = 213
        Me.Aufgabe1.Text = "Aufgabe 1"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(176, 115)
        Me.Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(293, 20)
        Me.Label24.TabIndex = 1041
        Me.Label24.Text = "Klicken Sie auf eine Aufgabe Ihrer Wahl!"
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button6.BackColor = System.Drawing.Color.Yellow
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Yellow
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(696, 143)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(183, 46)
        Me.Button6.TabIndex = 1043
        Me.Button6.Text = "Zu den Primzahlen?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bitte klicken."
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(196, 437)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(88, 144)
        Me.Text2.TabIndex = 1045
        Me.Text2.Text = "   48 357   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  144 875   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    55 832" & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 986 890  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   453 277    "
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(1090, 246)
        Me.Eintrag10.MaxLength = 2
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag10.TabIndex = 1079
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(280, 561)
        Me.Eintrag9.MaxLength = 9
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(81, 20)
        Me.Eintrag9.TabIndex = 1077
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(280, 499)
        Me.Eintrag7.MaxLength = 11
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(99, 20)
        Me.Eintrag7.TabIndex = 1073
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(280, 437)
        Me.Eintrag5.MaxLength = 13
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(105, 20)
        Me.Eintrag5.TabIndex = 1069
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(280, 375)
        Me.Eintrag3.MaxLength = 13
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(117, 20)
        Me.Eintrag3.TabIndex = 1065
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(280, 311)
        Me.Eintrag1.MaxLength = 12
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(108, 20)
        Me.Eintrag1.TabIndex = 1062
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(1136, 395)
        Me.Eintrag12.MaxLength = 5
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag12.TabIndex = 1081
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(1108, 538)
        Me.Eintrag14.MaxLength = 5
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag14.TabIndex = 1083
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1070, 730)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1085
        Me.Label2.Text = "zurück"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(176, 149)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 40)
        Me.Label3.TabIndex = 1197
        Me.Label3.Text = "Tragen Sie dann Ihr Ergebnis in das Feld ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bestätigen Sie Ihre Eingabe mit der Enter-Taste."
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(456, 311)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(81, 26)
        Me.Loesung1.TabIndex = 1229
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(456, 437)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(81, 26)
        Me.Loesung2.TabIndex = 1228
        Me.Loesung2.Text = "Lösung "
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(820, 275)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(81, 26)
        Me.Loesung3.TabIndex = 1227
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(820, 491)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(81, 26)
        Me.Loesung6.TabIndex = 1226
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(820, 566)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(81, 26)
        Me.Loesung7.TabIndex = 1225
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(820, 343)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(81, 26)
        Me.Loesung4.TabIndex = 1224
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(820, 421)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(81, 26)
        Me.Loesung5.TabIndex = 1223
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(820, 644)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(81, 26)
        Me.Loesung8.TabIndex = 1221
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(104, 468)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe2a.TabIndex = 1230
        Me.Aufgabe2a.Text = "Aufgabe 6"
        Me.Aufgabe2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1c
        '
        Me.Aufgabe1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1c.AutoSize = True
        Me.Aufgabe1c.BackColor = System.Drawing.Color.White
        Me.Aufgabe1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1c.Location = New System.Drawing.Point(104, 406)
        Me.Aufgabe1c.Name = "Aufgabe1c"
        Me.Aufgabe1c.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe1c.TabIndex = 1231
        Me.Aufgabe1c.Text = "Aufgabe 4"
        Me.Aufgabe1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.AutoSize = True
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(104, 375)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe1b.TabIndex = 1232
        Me.Aufgabe1b.Text = "Aufgabe 3"
        Me.Aufgabe1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(104, 343)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe1a.TabIndex = 1233
        Me.Aufgabe1a.Text = "Aufgabe 2"
        Me.Aufgabe1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung1c
        '
        Me.Loesung1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1c.AutoSize = True
        Me.Loesung1c.BackColor = System.Drawing.Color.White
        Me.Loesung1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1c.Location = New System.Drawing.Point(456, 406)
        Me.Loesung1c.Name = "Loesung1c"
        Me.Loesung1c.Size = New System.Drawing.Size(81, 26)
        Me.Loesung1c.TabIndex = 1234
        Me.Loesung1c.Text = "Lösung"
        Me.Loesung1c.UseVisualStyleBackColor = False
        Me.Loesung1c.Visible = False
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(456, 375)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(81, 26)
        Me.Loesung1b.TabIndex = 1235
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(456, 343)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(81, 26)
        Me.Loesung1a.TabIndex = 1236
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(220, 311)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(56, 16)
        Me.Text1.TabIndex = 1237
        Me.Text1.Text = "1 840   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = True
        Me.Text1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(216, 343)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(60, 16)
        Me.Text1a.TabIndex = 1238
        Me.Text1a.Text = " 2 535   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.AutoSize = True
        Me.Text1b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(214, 375)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(60, 16)
        Me.Text1b.TabIndex = 1239
        Me.Text1b.Text = " 3 232   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text1c
        '
        Me.Text1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1c.AutoSize = True
        Me.Text1c.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1c.Location = New System.Drawing.Point(204, 406)
        Me.Text1c.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1c.Name = "Text1c"
        Me.Text1c.Size = New System.Drawing.Size(68, 16)
        Me.Text1c.TabIndex = 1240
        Me.Text1c.Text = " 10 448   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Aufgabe2d
        '
        Me.Aufgabe2d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2d.AutoSize = True
        Me.Aufgabe2d.BackColor = System.Drawing.Color.White
        Me.Aufgabe2d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2d.Location = New System.Drawing.Point(104, 561)
        Me.Aufgabe2d.Name = "Aufgabe2d"
        Me.Aufgabe2d.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe2d.TabIndex = 1241
        Me.Aufgabe2d.Text = "Aufgabe 9"
        Me.Aufgabe2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2c
        '
        Me.Aufgabe2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2c.AutoSize = True
        Me.Aufgabe2c.BackColor = System.Drawing.Color.White
        Me.Aufgabe2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2c.Location = New System.Drawing.Point(104, 530)
        Me.Aufgabe2c.Name = "Aufgabe2c"
        Me.Aufgabe2c.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe2c.TabIndex = 1242
        Me.Aufgabe2c.Text = "Aufgabe 8"
        Me.Aufgabe2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.AutoSize = True
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(104, 499)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe2b.TabIndex = 1243
        Me.Aufgabe2b.Text = "Aufgabe 7"
        Me.Aufgabe2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2d
        '
        Me.Loesung2d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2d.AutoSize = True
        Me.Loesung2d.BackColor = System.Drawing.Color.White
        Me.Loesung2d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2d.Location = New System.Drawing.Point(456, 561)
        Me.Loesung2d.Name = "Loesung2d"
        Me.Loesung2d.Size = New System.Drawing.Size(81, 26)
        Me.Loesung2d.TabIndex = 1244
        Me.Loesung2d.Text = "Lösung"
        Me.Loesung2d.UseVisualStyleBackColor = False
        Me.Loesung2d.Visible = False
        '
        'Loesung2c
        '
        Me.Loesung2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2c.AutoSize = True
        Me.Loesung2c.BackColor = System.Drawing.Color.White
        Me.Loesung2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2c.Location = New System.Drawing.Point(456, 529)
        Me.Loesung2c.Name = "Loesung2c"
        Me.Loesung2c.Size = New System.Drawing.Size(81, 26)
        Me.Loesung2c.TabIndex = 1245
        Me.Loesung2c.Text = "Lösung"
        Me.Loesung2c.UseVisualStyleBackColor = False
        Me.Loesung2c.Visible = False
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(456, 499)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(81, 26)
        Me.Loesung2b.TabIndex = 1246
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(456, 468)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(81, 26)
        Me.Loesung2a.TabIndex = 1247
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Bruch0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Loesung2c)
        Me.Controls.Add(Me.Loesung2d)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Aufgabe2c)
        Me.Controls.Add(Me.Aufgabe2d)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1c)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Aufgabe1c)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text0)
        Me.Controls.Add(Me.Text1c)
        Me.Controls.Add(Me.Text1b)
        Me.Name = "Bruch0"
        Me.Text = "Inhalt Seite 1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text0 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Loesung1c As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text1c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2d As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2b As System.Windows.Forms.Label
    Friend WithEvents Loesung2d As System.Windows.Forms.Button
    Friend WithEvents Loesung2c As System.Windows.Forms.Button
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
End Class
