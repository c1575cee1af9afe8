<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch02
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
        Me.Aufgabe26 = New System.Windows.Forms.Label()
        Me.Aufgabe25 = New System.Windows.Forms.Label()
        Me.Aufgabe24 = New System.Windows.Forms.Label()
        Me.Aufgabe23 = New System.Windows.Forms.Label()
        Me.Aufgabe22 = New System.Windows.Forms.Label()
        Me.Aufgabe21 = New System.Windows.Forms.Label()
        Me.Aufgabe20 = New System.Windows.Forms.Label()
        Me.Aufgabe19 = New System.Windows.Forms.Label()
        Me.Aufgabe18 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.Label()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
        Me.Text10 = New System.Windows.Forms.Label()
        Me.Aufgabe27 = New System.Windows.Forms.Label()
        Me.Eintrag20 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.Label22.TabIndex = 290
        Me.Label22.Text = "mehr..."
        '
        'Aufgabe26
        '
        Me.Aufgabe26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe26.AutoSize = True
        Me.Aufgabe26.BackColor = System.Drawing.Color.White
        Me.Aufgabe26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe26.Location = New System.Drawing.Point(645, 459)
        Me.Aufgabe26.Name = "Aufgabe26"
        Me.Aufgabe26.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe26.TabIndex = 263
        Me.Aufgabe26.Text = "Aufgabe 33"
        Me.Aufgabe26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe25
        '
        Me.Aufgabe25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe25.AutoSize = True
        Me.Aufgabe25.BackColor = System.Drawing.Color.White
        Me.Aufgabe25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe25.Location = New System.Drawing.Point(645, 371)
        Me.Aufgabe25.Name = "Aufgabe25"
        Me.Aufgabe25.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe25.TabIndex = 262
        Me.Aufgabe25.Text = "Aufgabe 32"
        Me.Aufgabe25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe24
        '
        Me.Aufgabe24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe24.AutoSize = True
        Me.Aufgabe24.BackColor = System.Drawing.Color.White
        Me.Aufgabe24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe24.Location = New System.Drawing.Point(645, 278)
        Me.Aufgabe24.Name = "Aufgabe24"
        Me.Aufgabe24.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe24.TabIndex = 261
        Me.Aufgabe24.Text = "Aufgabe 31"
        Me.Aufgabe24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe23
        '
        Me.Aufgabe23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe23.AutoSize = True
        Me.Aufgabe23.BackColor = System.Drawing.Color.White
        Me.Aufgabe23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe23.Location = New System.Drawing.Point(645, 178)
        Me.Aufgabe23.Name = "Aufgabe23"
        Me.Aufgabe23.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe23.TabIndex = 260
        Me.Aufgabe23.Text = "Aufgabe 30"
        Me.Aufgabe23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe22
        '
        Me.Aufgabe22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe22.AutoSize = True
        Me.Aufgabe22.BackColor = System.Drawing.Color.White
        Me.Aufgabe22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe22.Location = New System.Drawing.Point(152, 556)
        Me.Aufgabe22.Name = "Aufgabe22"
        Me.Aufgabe22.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe22.TabIndex = 259
        Me.Aufgabe22.Text = "Aufgabe 29"
        Me.Aufgabe22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe21
        '
        Me.Aufgabe21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe21.AutoSize = True
        Me.Aufgabe21.BackColor = System.Drawing.Color.White
        Me.Aufgabe21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe21.Location = New System.Drawing.Point(152, 459)
        Me.Aufgabe21.Name = "Aufgabe21"
        Me.Aufgabe21.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe21.TabIndex = 258
        Me.Aufgabe21.Text = "Aufgabe 28"
        Me.Aufgabe21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe20
        '
        Me.Aufgabe20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe20.AutoSize = True
        Me.Aufgabe20.BackColor = System.Drawing.Color.White
        Me.Aufgabe20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe20.Location = New System.Drawing.Point(152, 371)
        Me.Aufgabe20.Name = "Aufgabe20"
        Me.Aufgabe20.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe20.TabIndex = 257
        Me.Aufgabe20.Text = "Aufgabe 27"
        Me.Aufgabe20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe19
        '
        Me.Aufgabe19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe19.AutoSize = True
        Me.Aufgabe19.BackColor = System.Drawing.Color.White
        Me.Aufgabe19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe19.Location = New System.Drawing.Point(152, 278)
        Me.Aufgabe19.Name = "Aufgabe19"
        Me.Aufgabe19.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe19.TabIndex = 256
        Me.Aufgabe19.Text = "Aufgabe 26"
        Me.Aufgabe19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe18
        '
        Me.Aufgabe18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe18.AutoSize = True
        Me.Aufgabe18.BackColor = System.Drawing.Color.White
        Me.Aufgabe18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe18.Location = New System.Drawing.Point(152, 179)
        Me.Aufgabe18.Name = "Aufgabe18"
        Me.Aufgabe18.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe18.TabIndex = 254
        Me.Aufgabe18.Text = "Aufgabe 25"
        Me.Aufgabe18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(272, 179)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(142, 48)
        Me.Text1.TabIndex = 292
        Me.Text1.Text = "1      2      3     1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- + ---- - --- - ---        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2      3      4     6"
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(272, 278)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(132, 48)
        Me.Text2.TabIndex = 294
        Me.Text2.Text = "7      2      5       1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- - ---- - ----- + ---   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6      5     12      3"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(272, 372)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(199, 48)
        Me.Text3.TabIndex = 296
        Me.Text3.Text = "5     3       1       5     7      5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- - ---- + ---- + --- - --- + -----   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9     4       3       6     8" & _
            "     12 "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(272, 460)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(155, 48)
        Me.Text4.TabIndex = 297
        Me.Text4.Text = "2     3      1      7      5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- - ---- - ---- - --- + ---   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3     7      4      9      6"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(272, 556)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(170, 48)
        Me.Text5.TabIndex = 298
        Me.Text5.Text = "7      5       17      1      2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- - ----- + ----- - ---- - ---   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8     12      24     16    " & _
            " 3 "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(765, 179)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(198, 48)
        Me.Text6.TabIndex = 299
        Me.Text6.Text = "11      5       25       79     19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- - ----- + ----- + ----- - -----   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12     56      42       84     21 "
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(765, 280)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(197, 48)
        Me.Text7.TabIndex = 300
        Me.Text7.Text = "12      3        7      25      17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- + ---- + ----- - ----- - -----    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13     " & _
            " 5       16     26      20 "
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(765, 372)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(138, 48)
        Me.Text8.TabIndex = 301
        Me.Text8.Text = "1      1       1       1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- + ---- + ---- + ----   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5      7      11     13"
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(765, 459)
        Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(268, 48)
        Me.Text9.TabIndex = 302
        Me.Text9.Text = "14       5        7        5        1      71     41" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- + ----- + ----- + ----- - ----- - ---- - -----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "27     " & _
            " 18       9        6        3      81     54"
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(433, 487)
        Me.Eintrag8.MaxLength = 3
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag8.TabIndex = 1110
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(404, 276)
        Me.Eintrag3.MaxLength = 2
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag3.TabIndex = 1100
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(977, 207)
        Me.Eintrag12.MaxLength = 2
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag12.TabIndex = 1116
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(906, 400)
        Me.Eintrag16.MaxLength = 4
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag16.TabIndex = 1120
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.AutoSize = True
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(765, 555)
        Me.Text10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(247, 48)
        Me.Text10.TabIndex = 1122
        Me.Text10.Text = " 37        17        45        35        34" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------ + ------ + ------- - ------- - -------    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "252     " & _
            " 120      616      264      315 "
        '
        'Aufgabe27
        '
        Me.Aufgabe27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe27.AutoSize = True
        Me.Aufgabe27.BackColor = System.Drawing.Color.White
        Me.Aufgabe27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe27.Location = New System.Drawing.Point(645, 555)
        Me.Aufgabe27.Name = "Aufgabe27"
        Me.Aufgabe27.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe27.TabIndex = 1121
        Me.Aufgabe27.Text = "Aufgabe 34"
        Me.Aufgabe27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eintrag20
        '
        Me.Eintrag20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag20.Location = New System.Drawing.Point(1007, 583)
        Me.Eintrag20.MaxLength = 3
        Me.Eintrag20.Multiline = False
        Me.Eintrag20.Name = "Eintrag20"
        Me.Eintrag20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag20.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag20.TabIndex = 1127
        Me.Eintrag20.Text = ""
        Me.Eintrag20.Visible = False
        Me.Eintrag20.WordWrap = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1070, 730)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.TabIndex = 1128
        Me.Label1.Text = "zurück"
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(765, 520)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 1247
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(272, 241)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1246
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
        Me.Loesung2.Location = New System.Drawing.Point(272, 335)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1245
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
        Me.Loesung3.Location = New System.Drawing.Point(272, 429)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1244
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
        Me.Loesung6.Location = New System.Drawing.Point(765, 241)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1243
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
        Me.Loesung7.Location = New System.Drawing.Point(768, 335)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1242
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
        Me.Loesung4.Location = New System.Drawing.Point(272, 520)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1241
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
        Me.Loesung5.Location = New System.Drawing.Point(272, 617)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1240
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(768, 429)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1239
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(765, 617)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 1248
        Me.Loesung10.Text = "Lösung"
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(152, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(409, 18)
        Me.Label3.TabIndex = 1249
        Me.Label3.Text = "Ab hier Aufgaben zu Addition und Subtraktion von Brüchen"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bruch02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Eintrag20)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Aufgabe27)
        Me.Controls.Add(Me.Eintrag16)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Aufgabe26)
        Me.Controls.Add(Me.Aufgabe25)
        Me.Controls.Add(Me.Aufgabe24)
        Me.Controls.Add(Me.Aufgabe23)
        Me.Controls.Add(Me.Aufgabe22)
        Me.Controls.Add(Me.Aufgabe21)
        Me.Controls.Add(Me.Aufgabe20)
        Me.Controls.Add(Me.Aufgabe19)
        Me.Controls.Add(Me.Aufgabe18)
        Me.Controls.Add(Me.Text2)
        Me.Name = "Bruch02"
        Me.Text = "Inhalt Seite 3"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe26 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe25 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe24 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe23 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe22 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe21 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe20 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe19 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe18 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag16 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text10 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe27 As System.Windows.Forms.Label
    Friend WithEvents Eintrag20 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
