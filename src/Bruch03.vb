' Fraction-arithmetic exercises 28 to 34 on a Windows form. Each AufgabeNN button writes its
' exercise into a display control, disables itself, and reveals either a LoesungN button or an
' EintragN answer box. On Enter, an answer box compares its text with a fixed answer. A correct
' answer locks the box, an empty one prompts again, and a wrong one is replaced by the answer,
' locked, and the matching LoesungN button is revealed. Each LoesungN button hands a PDF address
' to the shell, and a SetWindowPos import keeps a started calculator above other windows.
Imports System.Runtime.InteropServices

Public Class Bruch03

    ''' <summary>
    ''' Holds the calculator process started in Rechner_Click, so its main window handle can be
    ''' passed to SetWindowPos.
    ''' </summary>
    Private prozess As Process
    Public Const SWP_NOSIZE As Integer = &H1 ' Größe bleibt unverändert (ignoriert cx und cy)
    Public Const SWP_NOMOVE As Integer = &H2 ' Position bleibt unverändert (ignoriert X und Y)
    ''' <summary>
    ''' SetWindowPos is the Win32 call, and it returns False on failure. SetLastError lets
    ''' Marshal.GetLastWin32Error read the cause, though nothing here checks the result.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean
    End Function
    ''' <summary>
    ''' Reset to 0 by every AufgabeNN handler and set to 1 only by a wrong entry in Eintrag3.
    ''' </summary>
    Private fehler As Integer

    Private Sub Aufgabe28_Click(sender As Object, e As EventArgs) Handles Aufgabe28.Click
        ' Chr(10) splits the text into three rows: numerators, whole parts with dash fraction
        ' bars, and denominators. The space padding lines each numerator up over its bar, so
        ' changing the spacing misaligns the fraction.
        Text1.Text = "         70             25             " & Chr(10) & "116 ------- + 23 ----- " & Chr(10) & "        117            78 "
        ' Disabling the button stops the exercise from being written again and fehler from being
        ' reset a second time.
        Aufgabe28.Enabled = False
        Loesung1.Visible = True
        ' Focus moves to the newly shown control, so the user can act without clicking.
        Loesung1.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe29_Click(sender As Object, e As EventArgs) Handles Aufgabe29.Click
        ' Exercises 29, 31 and 33 print the right-hand side after "=" with one value left out, and
        ' that value is typed into the EintragN box shown next.
        Text2.Text = "      5          5          1" & Chr(10) & "19 --- - 10 ---- + 2 --- = 11 -----" & Chr(10) & "      6          8          2           24"
        Aufgabe29.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe30_Click(sender As Object, e As EventArgs) Handles Aufgabe30.Click
        Text3.Text = "   1         3          1       4        5          11       " & Chr(10) & "5 --- - 6 ---- + 7 ---- + --- - 9 ---- + 2 ----- " & Chr(10) & "   3         4          2       5        8          12 "
        Aufgabe30.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe31_Click(sender As Object, e As EventArgs) Handles Aufgabe31.Click
        Text4.Text = "      18            1            19            23              3" & Chr(10) & "15 ----- + 23 ----- + 31 ----- + 42 ----- = 113 -----" & Chr(10) & "      35           70           20            28  "
        Aufgabe31.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe32_Click(sender As Object, e As EventArgs) Handles Aufgabe32.Click
        Text5.Text = "        29             31             17             19             53               " & Chr(10) & "461 ----- + 141 ----- + 703 ----- + 355 ----- + 298 ---- " & Chr(10) & "        30             45             72             40             60 "
        Aufgabe32.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe33_Click(sender As Object, e As EventArgs) Handles Aufgabe33.Click
        Text6.Text = "    17          7           41      23         5          61             1" & Chr(10) & "2 ----- + 5 ----- + 1 ----- + ----- + 9 ---- + 5 ------ = 25 -----" & Chr(10) & "     24        12         72       40         9         120 "
        Aufgabe33.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe34_Click(sender As Object, e As EventArgs) Handles Aufgabe34.Click
        Text7.Text = "      17           17          11            4             3          10          2" & Chr(10) & "83 ----- + 68 ----- - 47 ----- - 75 ----- + 34 ---- - 66 ----  + 2 --- " & Chr(10) & "      30           18          14           15           10         63          5"
        Aufgabe34.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
        fehler = 0
    End Sub
    ''' <summary>
    ''' Bruch00 is made visible before this form closes, so a form stays on screen.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Bruch00.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the Windows calculator and waits until it is idle. By then MainWindowHandle refers to
    ''' a created window.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        prozess = Process.Start("calc.exe")
        prozess.WaitForInputIdle()

        ' New IntPtr(-1) is HWND_TOPMOST. The flags combine to &H1 Or &H2 = &H3, so the position
        ' and size are kept and the four zeros are ignored.
        SetWindowPos(prozess.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub
    ''' <summary>
    ''' Acts only on Enter, which is ChrW(13). Every other key falls through and is typed normally.
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' The text must match exactly. For example, "17" is accepted, but " 17" or "017" goes
            ' to the wrong-answer branch.
            If Eintrag3.Text = "17" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            Else
                ' Empty input only shows a prompt, and the box stays editable for another try.
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")


                Else
                    ' The correct value is written in and the box is locked, so the user cannot
                    ' retry. The Loesung2 button is then offered for the worked solution.
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag3.Text = "17"
                    Eintrag3.ReadOnly = True
                    Loesung2.Visible = True
                    Loesung2.Focus()
                    ' Only this handler records a mistake in fehler. Eintrag8 and Eintrag12 leave
                    ' it at 0.
                    fehler = 1
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Eintrag3_Keypress with the answer "10". A wrong answer reveals Loesung4.
    ''' </summary>
    Private Sub Eintrag8_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag8.Text = "10" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            Else
                If Eintrag8.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag8.Text = "10"
                    Eintrag8.ReadOnly = True
                    Loesung4.Visible = True
                    Loesung4.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with the answer "2". A wrong answer reveals Loesung6.
    ''' </summary>
    Private Sub Eintrag12_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag12.Text = "2" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            Else
                If Eintrag12.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag12.Text = "2"
                    Eintrag12.ReadOnly = True
                    Loesung6.Visible = True
                    Loesung6.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passing the address to Process.Start opens it in the default handler for that address. Each
    ''' LoesungN handler opens the PDF for its own exercise, 28 through 34.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe28.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe29.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe30.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe31.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe32.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe33.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsblatt.example/Bruchrechnen/Bruch_Aufgabe34.pdf")
    End Sub
End Class
