<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bruch04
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
        Me.Label22 = New System.Windows.Forms.Label
        Me.Text9 = New System.Windows.Forms.Label
        Me.Text8 = New System.Windows.Forms.Label
        Me.Text7 = New System.Windows.Forms.Label
        Me.Text6 = New System.Windows.Forms.Label
        Me.Text5 = New System.Windows.Forms.Label
        Me.Text4 = New System.Windows.Forms.Label
        Me.Text3 = New System.Windows.Forms.Label
        Me.Text2 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.Label
        Me.Aufgabe43 = New System.Windows.Forms.Label
        Me.Aufgabe42 = New System.Windows.Forms.Label
        Me.Aufgabe41 = New System.Windows.Forms.Label
        Me.Aufgabe40 = New System.Windows.Forms.Label
        Me.Aufgabe39 = New System.Windows.Forms.Label
        Me.Aufgabe38 = New System.Windows.Forms.Label
        Me.Aufgabe3 = New System.Windows.Forms.Label
        Me.Aufgabe2 = New System.Windows.Forms.Label
        Me.Aufgabe35 = New System.Windows.Forms.Label
        Me.Eintrag19 = New System.Windows.Forms.RichTextBox
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Eintrag24 = New System.Windows.Forms.RichTextBox
        Me.Eintrag27 = New System.Windows.Forms.RichTextBox
        Me.Eintrag29 = New System.Windows.Forms.RichTextBox
        Me.Loesung9 = New System.Windows.Forms.Button
        Me.Loesung1 = New System.Windows.Forms.Button
        Me.Loesung2 = New System.Windows.Forms.Button
        Me.Loesung3 = New System.Windows.Forms.Button
        Me.Loesung6 = New System.Windows.Forms.Button
        Me.Loesung7 = New System.Windows.Forms.Button
        Me.Loesung4 = New System.Windows.Forms.Button
        Me.Loesung5 = New System.Windows.Forms.Button
        Me.Loesung8 = New System.Windows.Forms.Button
        Me.Loesung1b = New System.Windows.Forms.Button
        Me.Loesung1a = New System.Windows.Forms.Button
        Me.Aufgabe1b = New System.Windows.Forms.Label
        Me.Aufgabe1a = New System.Windows.Forms.Label
        Me.Loesung2b = New System.Windows.Forms.Button
        Me.Loesung2a = New System.Windows.Forms.Button
        Me.Aufgabe2b = New System.Windows.Forms.Label
        Me.Aufgabe2a = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Loesung3b = New System.Windows.Forms.Button
        Me.Loesung3a = New System.Windows.Forms.Button
        Me.Aufgabe3b = New System.Windows.Forms.Label
        Me.Aufgabe3a = New System.Windows.Forms.Label
        Me.Loesung10 = New System.Windows.Forms.Button
        Me.Text10 = New System.Windows.Forms.Label
        Me.Aufgabe44 = New System.Windows.Forms.Label
        Me.Text1a = New System.Windows.Forms.Label
        Me.Text1b = New System.Windows.Forms.Label
        Me.Text2a = New System.Windows.Forms.Label
        Me.Text2b = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Text3a = New System.Windows.Forms.Label
        Me.SuspendLayout()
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
        Me.Label22.TabIndex = 362
        Me.Label22.Text = "zurück"
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(805, 508)
        Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(224, 48)
        Me.Text9.TabIndex = 1067
        Me.Text9.Text = "    179      169         13      125   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 ------- * ------ * 2 ------ * ------- =  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    455      385" & _
            "        165     273"
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(806, 436)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(213, 48)
        Me.Text8.TabIndex = 1066
        Me.Text8.Text = "    12           45      7             1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 ----- * 10 ----- * ----- * 10 ----    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    77 " & _
            "          56     25           44"
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(805, 360)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(249, 48)
        Me.Text7.TabIndex = 1065
        Me.Text7.Text = "  1024        25725         297" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------- * ------------ * --------- * 533 =  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 14175      " & _
            " 36608        8036"
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(806, 288)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(164, 48)
        Me.Text6.TabIndex = 1064
        Me.Text6.Text = " 425       110      182  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------- * ------- * -------  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 252 " & _
            "      221      165       "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(813, 219)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(156, 48)
        Me.Text5.TabIndex = 1063
        Me.Text5.Text = "      18      37      58       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 * ---- * ----- * ----- = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      29   " & _
            "   25    111"
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(813, 142)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(136, 48)
        Me.Text4.TabIndex = 1062
        Me.Text4.Text = "3      5       2      7     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-- * ----- * ---- * ---  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8     " & _
            "14      3     15"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(229, 507)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(84, 48)
        Me.Text3.TabIndex = 1061
        Me.Text3.Text = "     2          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 5 --- * 4 = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     7          " & _
            "  "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(229, 317)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(92, 48)
        Me.Text2.TabIndex = 1060
        Me.Text2.Text = "  5      9         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " --- * ----  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  8     10 "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(229, 129)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(165, 48)
        Me.Text1.TabIndex = 1059
        Me.Text1.Text = "  3                                  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " --- * 12 =                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  4 "
        '
        'Aufgabe43
        '
        Me.Aufgabe43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe43.AutoSize = True
        Me.Aufgabe43.BackColor = System.Drawing.Color.White
        Me.Aufgabe43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe43.Location = New System.Drawing.Point(703, 524)
        Me.Aufgabe43.Name = "Aufgabe43"
        Me.Aufgabe43.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe43.TabIndex = 1057
        Me.Aufgabe43.Text = "Aufgabe 56"
        Me.Aufgabe43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe42
        '
        Me.Aufgabe42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe42.AutoSize = True
        Me.Aufgabe42.BackColor = System.Drawing.Color.White
        Me.Aufgabe42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe42.Location = New System.Drawing.Point(703, 450)
        Me.Aufgabe42.Name = "Aufgabe42"
        Me.Aufgabe42.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe42.TabIndex = 1056
        Me.Aufgabe42.Text = "Aufgabe 55"
        Me.Aufgabe42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe41
        '
        Me.Aufgabe41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe41.AutoSize = True
        Me.Aufgabe41.BackColor = System.Drawing.Color.White
        Me.Aufgabe41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe41.Location = New System.Drawing.Point(703, 373)
        Me.Aufgabe41.Name = "Aufgabe41"
        Me.Aufgabe41.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe41.TabIndex = 1055
        Me.Aufgabe41.Text = "Aufgabe 54"
        Me.Aufgabe41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe40
        '
        Me.Aufgabe40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe40.AutoSize = True
        Me.Aufgabe40.BackColor = System.Drawing.Color.White
        Me.Aufgabe40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe40.Location = New System.Drawing.Point(703, 301)
        Me.Aufgabe40.Name = "Aufgabe40"
        Me.Aufgabe40.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe40.TabIndex = 1054
        Me.Aufgabe40.Text = "Aufgabe 53"
        Me.Aufgabe40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe39
        '
        Me.Aufgabe39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe39.AutoSize = True
        Me.Aufgabe39.BackColor = System.Drawing.Color.White
        Me.Aufgabe39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe39.Location = New System.Drawing.Point(703, 233)
        Me.Aufgabe39.Name = "Aufgabe39"
        Me.Aufgabe39.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe39.TabIndex = 1053
        Me.Aufgabe39.Text = "Aufgabe 52"
        Me.Aufgabe39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe38
        '
        Me.Aufgabe38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe38.AutoSize = True
        Me.Aufgabe38.BackColor = System.Drawing.Color.White
        Me.Aufgabe38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe38.Location = New System.Drawing.Point(703, 156)
        Me.Aufgabe38.Name = "Aufgabe38"
        Me.Aufgabe38.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe38.TabIndex = 1052
        Me.Aufgabe38.Text = "Aufgabe 51"
        Me.Aufgabe38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(125, 520)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3.TabIndex = 1051
        Me.Aufgabe3.Text = "Aufgabe 48"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(125, 332)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2.TabIndex = 1050
        Me.Aufgabe2.Text = "Aufgabe 45"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe35
        '
        Me.Aufgabe35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe35.AutoSize = True
        Me.Aufgabe35.BackColor = System.Drawing.Color.White
        Me.Aufgabe35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe35.Location = New System.Drawing.Point(125, 142)
        Me.Aufgabe35.Name = "Aufgabe35"
        Me.Aufgabe35.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe35.TabIndex = 1049
        Me.Aufgabe35.Text = "Aufgabe 42"
        Me.Aufgabe35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eintrag19
        '
        Me.Eintrag19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag19.Location = New System.Drawing.Point(327, 649)
        Me.Eintrag19.MaxLength = 2
        Me.Eintrag19.Multiline = False
        Me.Eintrag19.Name = "Eintrag19"
        Me.Eintrag19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag19.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag19.TabIndex = 1156
        Me.Eintrag19.Text = ""
        Me.Eintrag19.Visible = False
        Me.Eintrag19.WordWrap = False
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(322, 508)
        Me.Eintrag14.MaxLength = 1
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag14.TabIndex = 1150
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(303, 408)
        Me.Eintrag9.MaxLength = 2
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag9.TabIndex = 1144
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(312, 269)
        Me.Eintrag5.MaxLength = 2
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag5.TabIndex = 1136
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(299, 142)
        Me.Eintrag1.MaxLength = 1
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag1.TabIndex = 1129
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1140, 730)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 1158
        Me.Label2.Text = "mehr..."
        '
        'Eintrag24
        '
        Me.Eintrag24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag24.Location = New System.Drawing.Point(965, 246)
        Me.Eintrag24.MaxLength = 1
        Me.Eintrag24.Multiline = False
        Me.Eintrag24.Name = "Eintrag24"
        Me.Eintrag24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag24.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag24.TabIndex = 1162
        Me.Eintrag24.Text = ""
        Me.Eintrag24.Visible = False
        Me.Eintrag24.WordWrap = False
        '
        'Eintrag27
        '
        Me.Eintrag27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag27.Location = New System.Drawing.Point(1054, 373)
        Me.Eintrag27.MaxLength = 1
        Me.Eintrag27.Multiline = False
        Me.Eintrag27.Name = "Eintrag27"
        Me.Eintrag27.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag27.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag27.TabIndex = 1165
        Me.Eintrag27.Text = ""
        Me.Eintrag27.Visible = False
        Me.Eintrag27.WordWrap = False
        '
        'Eintrag29
        '
        Me.Eintrag29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag29.Location = New System.Drawing.Point(1026, 522)
        Me.Eintrag29.MaxLength = 1
        Me.Eintrag29.Multiline = False
        Me.Eintrag29.Name = "Eintrag29"
        Me.Eintrag29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag29.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag29.TabIndex = 1167
        Me.Eintrag29.Text = ""
        Me.Eintrag29.Visible = False
        Me.Eintrag29.WordWrap = False
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1090, 521)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 1257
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
        Me.Loesung1.Location = New System.Drawing.Point(405, 142)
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
        Me.Loesung2.Location = New System.Drawing.Point(405, 327)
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
        Me.Loesung3.Location = New System.Drawing.Point(405, 518)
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
        Me.Loesung6.Location = New System.Drawing.Point(1090, 297)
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
        Me.Loesung7.Location = New System.Drawing.Point(1090, 373)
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
        Me.Loesung4.Location = New System.Drawing.Point(1090, 155)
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
        Me.Loesung5.Location = New System.Drawing.Point(1090, 229)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1250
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
        Me.Loesung8.Location = New System.Drawing.Point(1090, 449)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1249
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(405, 266)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1258
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(405, 202)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1259
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.AutoSize = True
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(125, 271)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1b.TabIndex = 1260
        Me.Aufgabe1b.Text = "Aufgabe 44"
        Me.Aufgabe1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(125, 207)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1a.TabIndex = 1261
        Me.Aufgabe1a.Text = "Aufgabe 43"
        Me.Aufgabe1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(405, 455)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 1266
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
        Me.Loesung2a.Location = New System.Drawing.Point(405, 391)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1267
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.AutoSize = True
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(125, 455)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2b.TabIndex = 1268
        Me.Aufgabe2b.Text = "Aufgabe 47"
        Me.Aufgabe2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(125, 394)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2a.TabIndex = 1269
        Me.Aufgabe2a.Text = "Aufgabe 46"
        Me.Aufgabe2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(125, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(421, 18)
        Me.Label1.TabIndex = 1270
        Me.Label1.Text = "Ab hier Aufgaben zu Multiplikation und Division von Brüchen"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(405, 649)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 1271
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = False
        Me.Loesung3b.Visible = False
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(405, 582)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1272
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.AutoSize = True
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(125, 649)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3b.TabIndex = 1273
        Me.Aufgabe3b.Text = "Aufgabe 50"
        Me.Aufgabe3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.AutoSize = True
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(125, 582)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3a.TabIndex = 1274
        Me.Aufgabe3a.Text = "Aufgabe 49"
        Me.Aufgabe3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(1090, 610)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(72, 26)
        Me.Loesung10.TabIndex = 1279
        Me.Loesung10.Text = "Lösung "
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.AutoSize = True
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(804, 566)
        Me.Text10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(205, 80)
        Me.Text10.TabIndex = 1276
        Me.Text10.Text = "Bilden Sie den Kehrwert von:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1     1       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--- + ---  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2     3  "
        '
        'Aufgabe44
        '
        Me.Aufgabe44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe44.AutoSize = True
        Me.Aufgabe44.BackColor = System.Drawing.Color.White
        Me.Aufgabe44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe44.Location = New System.Drawing.Point(707, 612)
        Me.Aufgabe44.Name = "Aufgabe44"
        Me.Aufgabe44.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe44.TabIndex = 1275
        Me.Aufgabe44.Text = "Aufgabe 57"
        Me.Aufgabe44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = True
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(229, 193)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(84, 48)
        Me.Text1a.TabIndex = 1286
        Me.Text1a.Text = "14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- * 15  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25               "
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.AutoSize = True
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(229, 255)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(82, 48)
        Me.Text1b.TabIndex = 1287
        Me.Text1b.Text = "          13 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "174 * ---- = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          29"
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.AutoSize = True
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(229, 381)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(96, 48)
        Me.Text2a.TabIndex = 1288
        Me.Text2a.Text = " 32     77 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- * ---- =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 63     80        "
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.AutoSize = True
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(229, 445)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(120, 48)
        Me.Text2b.TabIndex = 1289
        Me.Text2b.Text = "335   464             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- * -----       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "116   201             "
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(229, 637)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 48)
        Me.Label5.TabIndex = 1290
        Me.Label5.Text = "   69        10   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 ---- * 2 ---- =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   94        89 "
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.AutoSize = True
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(229, 570)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(128, 48)
        Me.Text3a.TabIndex = 1291
        Me.Text3a.Text = "             21             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "87 * 21 ----        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _
            "     58             "
        '
        'Bruch04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Eintrag24)
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Aufgabe44)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Eintrag29)
        Me.Controls.Add(Me.Eintrag27)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Eintrag19)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe43)
        Me.Controls.Add(Me.Aufgabe42)
        Me.Controls.Add(Me.Aufgabe41)
        Me.Controls.Add(Me.Aufgabe40)
        Me.Controls.Add(Me.Aufgabe39)
        Me.Controls.Add(Me.Aufgabe38)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Aufgabe35)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Name = "Bruch04"
        Me.Text = "Inhalt Seite 5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe43 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe42 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe41 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe40 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe39 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe38 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe35 As System.Windows.Forms.Label
    Friend WithEvents Eintrag19 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Eintrag24 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag27 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag29 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe1b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Text10 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe44 As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.Label
    Friend WithEvents Text2b As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.Label
End Class
