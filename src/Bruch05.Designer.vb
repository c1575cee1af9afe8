<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch05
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bruch05))
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Aufgabe50 = New System.Windows.Forms.Label()
        Me.Aufgabe49 = New System.Windows.Forms.Label()
        Me.Aufgabe48 = New System.Windows.Forms.Label()
        Me.Aufgabe47 = New System.Windows.Forms.Label()
        Me.Aufgabe46 = New System.Windows.Forms.Label()
        Me.Aufgabe45 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe44 = New System.Windows.Forms.Label()
        Me.Eintrag22 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag18 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag15 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Text44b = New System.Windows.Forms.Label()
        Me.Text45a = New System.Windows.Forms.Label()
        Me.Aufgabe45b = New System.Windows.Forms.Label()
        Me.Aufgabe45a = New System.Windows.Forms.Label()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Text3a = New System.Windows.Forms.Label()
        Me.Aufgabe46a = New System.Windows.Forms.Label()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Aufgabe47a = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Aufgabe48a = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(790, 518)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(212, 112)
        Me.Text7.TabIndex = 1065
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(274, 456)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(92, 48)
        Me.Text3.TabIndex = 1064
        Me.Text3.Text = " 21     42       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "----- : -----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 65     91  "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(274, 262)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(64, 48)
        Me.Text2.TabIndex = 1063
        Me.Text2.Text = "  8   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ---- : 4  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 13         "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(790, 249)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(132, 48)
        Me.Text5.TabIndex = 1062
        Me.Text5.Text = "       25          26      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 66 ----- : 12 -----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       36          55 "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(790, 394)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(112, 112)
        Me.Text6.TabIndex = 1061
        Me.Text6.Text = "   2         1     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  --- + 3 ----" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   5         4          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-----------------  " &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     1         2  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 9 ---- - 4 ----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     2         3  "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(275, 593)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(100, 48)
        Me.Text4.TabIndex = 1060
        Me.Text4.Text = "      1         1  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13 ---- : 4 ----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      2         2    "
        '
        'Aufgabe50
        '
        Me.Aufgabe50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe50.AutoSize = True
        Me.Aufgabe50.BackColor = System.Drawing.Color.White
        Me.Aufgabe50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe50.Location = New System.Drawing.Point(689, 566)
        Me.Aufgabe50.Name = "Aufgabe50"
        Me.Aufgabe50.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe50.TabIndex = 1059
        Me.Aufgabe50.Text = "Aufgabe 69"
        Me.Aufgabe50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe49
        '
        Me.Aufgabe49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe49.AutoSize = True
        Me.Aufgabe49.BackColor = System.Drawing.Color.White
        Me.Aufgabe49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe49.Location = New System.Drawing.Point(689, 439)
        Me.Aufgabe49.Name = "Aufgabe49"
        Me.Aufgabe49.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe49.TabIndex = 1058
        Me.Aufgabe49.Text = "Aufgabe 68"
        Me.Aufgabe49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe48
        '
        Me.Aufgabe48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe48.AutoSize = True
        Me.Aufgabe48.BackColor = System.Drawing.Color.White
        Me.Aufgabe48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe48.Location = New System.Drawing.Point(689, 265)
        Me.Aufgabe48.Name = "Aufgabe48"
        Me.Aufgabe48.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe48.TabIndex = 1057
        Me.Aufgabe48.Text = "Aufgabe 66"
        Me.Aufgabe48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe47
        '
        Me.Aufgabe47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe47.AutoSize = True
        Me.Aufgabe47.BackColor = System.Drawing.Color.White
        Me.Aufgabe47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe47.Location = New System.Drawing.Point(176, 607)
        Me.Aufgabe47.Name = "Aufgabe47"
        Me.Aufgabe47.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe47.TabIndex = 1056
        Me.Aufgabe47.Text = "Aufgabe 64"
        Me.Aufgabe47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe46
        '
        Me.Aufgabe46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe46.AutoSize = True
        Me.Aufgabe46.BackColor = System.Drawing.Color.White
        Me.Aufgabe46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe46.Location = New System.Drawing.Point(176, 470)
        Me.Aufgabe46.Name = "Aufgabe46"
        Me.Aufgabe46.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe46.TabIndex = 1055
        Me.Aufgabe46.Text = "Aufgabe 62"
        Me.Aufgabe46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe45
        '
        Me.Aufgabe45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe45.AutoSize = True
        Me.Aufgabe45.BackColor = System.Drawing.Color.White
        Me.Aufgabe45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe45.Location = New System.Drawing.Point(176, 277)
        Me.Aufgabe45.Name = "Aufgabe45"
        Me.Aufgabe45.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe45.TabIndex = 1054
        Me.Aufgabe45.Text = "Aufgabe 59"
        Me.Aufgabe45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(273, 144)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(205, 80)
        Me.Text1.TabIndex = 1067
        Me.Text1.Text = "Bilden Sie den Kehrwert von:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  3     5     7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " --- -  --- + ---  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  5     7     9       "
        '
        'Aufgabe44
        '
        Me.Aufgabe44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe44.AutoSize = True
        Me.Aufgabe44.BackColor = System.Drawing.Color.White
        Me.Aufgabe44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe44.Location = New System.Drawing.Point(176, 191)
        Me.Aufgabe44.Name = "Aufgabe44"
        Me.Aufgabe44.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe44.TabIndex = 1066
        Me.Aufgabe44.Text = "Aufgabe 58"
        Me.Aufgabe44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eintrag22
        '
        Me.Eintrag22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag22.Location = New System.Drawing.Point(895, 453)
        Me.Eintrag22.MaxLength = 3
        Me.Eintrag22.Multiline = False
        Me.Eintrag22.Name = "Eintrag22"
        Me.Eintrag22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag22.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag22.TabIndex = 1198
        Me.Eintrag22.Text = ""
        Me.Eintrag22.Visible = False
        Me.Eintrag22.WordWrap = False
        '
        'Eintrag18
        '
        Me.Eintrag18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag18.Location = New System.Drawing.Point(918, 276)
        Me.Eintrag18.MaxLength = 2
        Me.Eintrag18.Multiline = False
        Me.Eintrag18.Name = "Eintrag18"
        Me.Eintrag18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag18.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag18.TabIndex = 1194
        Me.Eintrag18.Text = ""
        Me.Eintrag18.Visible = False
        Me.Eintrag18.WordWrap = False
        '
        'Eintrag15
        '
        Me.Eintrag15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag15.Location = New System.Drawing.Point(384, 607)
        Me.Eintrag15.MaxLength = 1
        Me.Eintrag15.Multiline = False
        Me.Eintrag15.Name = "Eintrag15"
        Me.Eintrag15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag15.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag15.TabIndex = 1191
        Me.Eintrag15.Text = ""
        Me.Eintrag15.Visible = False
        Me.Eintrag15.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(357, 485)
        Me.Eintrag12.MaxLength = 2
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag12.TabIndex = 1188
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(351, 351)
        Me.Eintrag8.MaxLength = 3
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag8.TabIndex = 1182
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(374, 176)
        Me.Eintrag3.MaxLength = 3
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag3.TabIndex = 1172
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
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
        Me.Label22.TabIndex = 1206
        Me.Label22.Text = "zurück"
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(439, 187)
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
        Me.Loesung2.Location = New System.Drawing.Point(439, 272)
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
        Me.Loesung3.Location = New System.Drawing.Point(439, 470)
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
        Me.Loesung6.Location = New System.Drawing.Point(1040, 440)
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
        Me.Loesung7.Location = New System.Drawing.Point(1040, 563)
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
        Me.Loesung4.Location = New System.Drawing.Point(439, 607)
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
        Me.Loesung5.Location = New System.Drawing.Point(1040, 262)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1250
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Text44b
        '
        Me.Text44b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text44b.AutoSize = True
        Me.Text44b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text44b.Location = New System.Drawing.Point(274, 390)
        Me.Text44b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text44b.Name = "Text44b"
        Me.Text44b.Size = New System.Drawing.Size(96, 48)
        Me.Text44b.TabIndex = 1264
        Me.Text44b.Text = "       1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10 ---- : 58  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      26            "
        '
        'Text45a
        '
        Me.Text45a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text45a.AutoSize = True
        Me.Text45a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text45a.Location = New System.Drawing.Point(274, 324)
        Me.Text45a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text45a.Name = "Text45a"
        Me.Text45a.Size = New System.Drawing.Size(88, 48)
        Me.Text45a.TabIndex = 1265
        Me.Text45a.Text = "  46              " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ----- : 69  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  71   "
        '
        'Aufgabe45b
        '
        Me.Aufgabe45b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe45b.AutoSize = True
        Me.Aufgabe45b.BackColor = System.Drawing.Color.White
        Me.Aufgabe45b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe45b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe45b.Location = New System.Drawing.Point(176, 406)
        Me.Aufgabe45b.Name = "Aufgabe45b"
        Me.Aufgabe45b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe45b.TabIndex = 1267
        Me.Aufgabe45b.Text = "Aufgabe 61"
        Me.Aufgabe45b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe45a
        '
        Me.Aufgabe45a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe45a.AutoSize = True
        Me.Aufgabe45a.BackColor = System.Drawing.Color.White
        Me.Aufgabe45a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe45a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe45a.Location = New System.Drawing.Point(176, 340)
        Me.Aufgabe45a.Name = "Aufgabe45a"
        Me.Aufgabe45a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe45a.TabIndex = 1268
        Me.Aufgabe45a.Text = "Aufgabe 60"
        Me.Aufgabe45a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(439, 402)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 1269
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
        Me.Loesung2a.Location = New System.Drawing.Point(439, 335)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1270
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.AutoSize = True
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(274, 526)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(124, 48)
        Me.Text3a.TabIndex = 1273
        Me.Text3a.Text = "  114       418 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------- : ---------  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  287      2583       "
        '
        'Aufgabe46a
        '
        Me.Aufgabe46a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe46a.AutoSize = True
        Me.Aufgabe46a.BackColor = System.Drawing.Color.White
        Me.Aufgabe46a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe46a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe46a.Location = New System.Drawing.Point(176, 541)
        Me.Aufgabe46a.Name = "Aufgabe46a"
        Me.Aufgabe46a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe46a.TabIndex = 1275
        Me.Aufgabe46a.Text = "Aufgabe 63"
        Me.Aufgabe46a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(439, 541)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1277
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.AutoSize = True
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(795, 176)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(118, 48)
        Me.Text4a.TabIndex = 1278
        Me.Text4a.Text = "      16         4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12 ----- : 3 -----    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      17        17"
        '
        'Aufgabe47a
        '
        Me.Aufgabe47a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe47a.AutoSize = True
        Me.Aufgabe47a.BackColor = System.Drawing.Color.White
        Me.Aufgabe47a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe47a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe47a.Location = New System.Drawing.Point(689, 191)
        Me.Aufgabe47a.Name = "Aufgabe47a"
        Me.Aufgabe47a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe47a.TabIndex = 1279
        Me.Aufgabe47a.Text = "Aufgabe 65"
        Me.Aufgabe47a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1040, 189)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 1280
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.AutoSize = True
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(795, 326)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(156, 48)
        Me.Text5a.TabIndex = 1281
        Me.Text5a.Text = "         27            55" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "207 ------- : 55 ------  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        184           69        "
        '
        'Aufgabe48a
        '
        Me.Aufgabe48a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe48a.AutoSize = True
        Me.Aufgabe48a.BackColor = System.Drawing.Color.White
        Me.Aufgabe48a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe48a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe48a.Location = New System.Drawing.Point(689, 342)
        Me.Aufgabe48a.Name = "Aufgabe48a"
        Me.Aufgabe48a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe48a.TabIndex = 1283
        Me.Aufgabe48a.Text = "Aufgabe 67"
        Me.Aufgabe48a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1040, 337)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1284
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(273, 236)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 16)
        Me.Label1.TabIndex = 1288
        Me.Label1.Text = "Berechnen Sie:"
        '
        'Bruch05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Eintrag22)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe48a)
        Me.Controls.Add(Me.Eintrag18)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe47a)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe46a)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Aufgabe45a)
        Me.Controls.Add(Me.Aufgabe45b)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag15)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe44)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Aufgabe50)
        Me.Controls.Add(Me.Aufgabe49)
        Me.Controls.Add(Me.Aufgabe48)
        Me.Controls.Add(Me.Aufgabe47)
        Me.Controls.Add(Me.Aufgabe46)
        Me.Controls.Add(Me.Aufgabe45)
        Me.Controls.Add(Me.Text45a)
        Me.Controls.Add(Me.Text44b)
        Me.Controls.Add(Me.Text5a)
        Me.Name = "Bruch05"
        Me.Text = "Inhalt Seite 6"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text7 As Label
    Friend WithEvents Text3 As Label
    Friend WithEvents Text2 As Label
    Friend WithEvents Text5 As Label
    Friend WithEvents Text6 As Label
    Friend WithEvents Text4 As Label
    Friend WithEvents Aufgabe50 As Label
    Friend WithEvents Aufgabe49 As Label
    Friend WithEvents Aufgabe48 As Label
    Friend WithEvents Aufgabe47 As Label
    Friend WithEvents Aufgabe46 As Label
    Friend WithEvents Aufgabe45 As Label
    Friend WithEvents Text1 As Label
    Friend WithEvents Aufgabe44 As Label
    Friend WithEvents Eintrag22 As RichTextBox
    Friend WithEvents Eintrag18 As RichTextBox
    Friend WithEvents Eintrag15 As RichTextBox
    Friend WithEvents Eintrag12 As RichTextBox
    Friend WithEvents Eintrag8 As RichTextBox
    Friend WithEvents Eintrag3 As RichTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Loesung1 As Button
    Friend WithEvents Loesung2 As Button
    Friend WithEvents Loesung3 As Button
    Friend WithEvents Loesung6 As Button
    Friend WithEvents Loesung7 As Button
    Friend WithEvents Loesung4 As Button
    Friend WithEvents Loesung5 As Button
    Friend WithEvents Text44b As Label
    Friend WithEvents Text45a As Label
    Friend WithEvents Aufgabe45b As Label
    Friend WithEvents Aufgabe45a As Label
    Friend WithEvents Loesung2b As Button
    Friend WithEvents Loesung2a As Button
    Friend WithEvents Text3a As Label
    Friend WithEvents Aufgabe46a As Label
    Friend WithEvents Loesung3a As Button
    Friend WithEvents Text4a As Label
    Friend WithEvents Aufgabe47a As Label
    Friend WithEvents Loesung4a As Button
    Friend WithEvents Text5a As Label
    Friend WithEvents Aufgabe48a As Label
    Friend WithEvents Loesung5a As Button
    Friend WithEvents Label1 As Label
End Class
