<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch03
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bruch03))
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Aufgabe34 = New System.Windows.Forms.Label()
        Me.Aufgabe33 = New System.Windows.Forms.Label()
        Me.Aufgabe32 = New System.Windows.Forms.Label()
        Me.Aufgabe31 = New System.Windows.Forms.Label()
        Me.Aufgabe30 = New System.Windows.Forms.Label()
        Me.Aufgabe29 = New System.Windows.Forms.Label()
        Me.Aufgabe28 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(782, 257)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(398, 48)
        Me.Text7.TabIndex = 1063
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(226, 256)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(151, 48)
        Me.Text2.TabIndex = 1062
        Me.Text2.Text = "      5          5          1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19 --- - 10 ---- + 2 ---   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      6          8          2"
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(226, 153)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(148, 48)
        Me.Text1.TabIndex = 1061
        Me.Text1.Text = "         70             25  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "116 ------- + 23 -----    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        117            78 "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(782, 152)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(306, 48)
        Me.Text6.TabIndex = 1060
        Me.Text6.Text = "    17          7           41      23         5          61 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 ----- + 5 ----- + 1 ----- + ----- + 9 ---- + 5 ------  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     24        12    " & _
    "     72       40         9         120 "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(226, 450)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(244, 48)
        Me.Text4.TabIndex = 1059
        Me.Text4.Text = "      18            1            19            23  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "15 ----- + 23 ----- + 31 ----- + 42 -----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      35  " & _
    "         70           20            28  "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(226, 546)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(340, 48)
        Me.Text5.TabIndex = 1058
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(226, 353)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(269, 48)
        Me.Text3.TabIndex = 1057
        Me.Text3.Text = "   1         3          1       4        5          11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 --- - 6 ---- + 7 ---- + --- - 9 ---- + 2 -----   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   3        " & _
    " 4          2       5        8          12 "
        '
        'Aufgabe34
        '
        Me.Aufgabe34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe34.AutoSize = True
        Me.Aufgabe34.BackColor = System.Drawing.Color.White
        Me.Aufgabe34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe34.Location = New System.Drawing.Point(661, 256)
        Me.Aufgabe34.Name = "Aufgabe34"
        Me.Aufgabe34.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe34.TabIndex = 1056
        Me.Aufgabe34.Text = "Aufgabe 41"
        Me.Aufgabe34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe33
        '
        Me.Aufgabe33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe33.AutoSize = True
        Me.Aufgabe33.BackColor = System.Drawing.Color.White
        Me.Aufgabe33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe33.Location = New System.Drawing.Point(661, 152)
        Me.Aufgabe33.Name = "Aufgabe33"
        Me.Aufgabe33.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe33.TabIndex = 1055
        Me.Aufgabe33.Text = "Aufgabe 40"
        Me.Aufgabe33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe32
        '
        Me.Aufgabe32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe32.AutoSize = True
        Me.Aufgabe32.BackColor = System.Drawing.Color.White
        Me.Aufgabe32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe32.Location = New System.Drawing.Point(105, 546)
        Me.Aufgabe32.Name = "Aufgabe32"
        Me.Aufgabe32.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe32.TabIndex = 1054
        Me.Aufgabe32.Text = "Aufgabe 39"
        Me.Aufgabe32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe31
        '
        Me.Aufgabe31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe31.AutoSize = True
        Me.Aufgabe31.BackColor = System.Drawing.Color.White
        Me.Aufgabe31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe31.Location = New System.Drawing.Point(105, 450)
        Me.Aufgabe31.Name = "Aufgabe31"
        Me.Aufgabe31.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe31.TabIndex = 1053
        Me.Aufgabe31.Text = "Aufgabe 38"
        Me.Aufgabe31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe30
        '
        Me.Aufgabe30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe30.AutoSize = True
        Me.Aufgabe30.BackColor = System.Drawing.Color.White
        Me.Aufgabe30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe30.Location = New System.Drawing.Point(105, 354)
        Me.Aufgabe30.Name = "Aufgabe30"
        Me.Aufgabe30.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe30.TabIndex = 1052
        Me.Aufgabe30.Text = "Aufgabe 37"
        Me.Aufgabe30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe29
        '
        Me.Aufgabe29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe29.AutoSize = True
        Me.Aufgabe29.BackColor = System.Drawing.Color.White
        Me.Aufgabe29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe29.Location = New System.Drawing.Point(105, 256)
        Me.Aufgabe29.Name = "Aufgabe29"
        Me.Aufgabe29.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe29.TabIndex = 1051
        Me.Aufgabe29.Text = "Aufgabe 36"
        Me.Aufgabe29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe28
        '
        Me.Aufgabe28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe28.AutoSize = True
        Me.Aufgabe28.BackColor = System.Drawing.Color.White
        Me.Aufgabe28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe28.Location = New System.Drawing.Point(105, 152)
        Me.Aufgabe28.Name = "Aufgabe28"
        Me.Aufgabe28.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe28.TabIndex = 1050
        Me.Aufgabe28.Text = "Aufgabe 35"
        Me.Aufgabe28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label22.TabIndex = 1064
        Me.Label22.Text = "zurück"
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(1113, 179)
        Me.Eintrag12.MaxLength = 1
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag12.TabIndex = 1137
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(502, 477)
        Me.Eintrag8.MaxLength = 2
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag8.TabIndex = 1133
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(398, 255)
        Me.Eintrag3.MaxLength = 2
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag3.TabIndex = 1123
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(226, 219)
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
        Me.Loesung2.Location = New System.Drawing.Point(226, 318)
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
        Me.Loesung3.Location = New System.Drawing.Point(226, 414)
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
        Me.Loesung6.Location = New System.Drawing.Point(782, 219)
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
        Me.Loesung7.Location = New System.Drawing.Point(782, 318)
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
        Me.Loesung4.Location = New System.Drawing.Point(226, 511)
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
        Me.Loesung5.Location = New System.Drawing.Point(226, 606)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1250
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Bruch03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Aufgabe34)
        Me.Controls.Add(Me.Aufgabe33)
        Me.Controls.Add(Me.Aufgabe32)
        Me.Controls.Add(Me.Aufgabe31)
        Me.Controls.Add(Me.Aufgabe30)
        Me.Controls.Add(Me.Aufgabe29)
        Me.Controls.Add(Me.Aufgabe28)
        Me.Name = "Bruch03"
        Me.Text = "Inhalt Seite 4"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe34 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe33 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe32 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe31 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe30 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe29 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe28 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button

End Class
