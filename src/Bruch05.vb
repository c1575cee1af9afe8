Imports System.Runtime.InteropServices

''' <summary>
''' One exercise page. Clicking an "Aufgabe" label reveals that exercise's result line, then shows
''' either an input box or the solution button.
''' </summary>
Public Class Bruch05
    Private p As Process
    ''' <summary>
    ''' SetWindowPos flag bits. Rechner_Click adds them together to get 3, which keeps both the size
    ''' and the position of the window.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Every Aufgabe click resets this to 0. Only the wrong-answer branch of Eintrag3_Keypress sets
    ''' it to 1, and no other shown code reads or writes it.
    ''' </summary>
    Private fehler As Integer

    ''' <summary>
    ''' With SetLastError set, Marshal.GetLastWin32Error can report why a call failed when it
    ''' returns False. Rechner_Click ignores the return value.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

    End Function

    Private Sub Aufgabe44_Click(sender As Object, e As EventArgs) Handles Aufgabe44.Click

        ' The revealed line shows the denominator 209, and the box above it takes the numerator.
        ' Worked: 3/5 - 5/7 + 7/9 = (189 - 225 + 245)/315 = 209/315, so the reciprocal is 315/209
        ' and Eintrag3 expects "315".
        Text1.Text = "Bilden Sie den Kehrwert von:" & Chr(10) & Chr(10) & "  3     5     7" & Chr(10) & " --- -  --- + --- = ------   " & Chr(10) & "  5     7     9       209 "
        ' Disabling the label means each exercise is revealed only once.
        Aufgabe44.Enabled = False
        ' The input box stays hidden until its exercise line is revealed. Focus moves into the
        ' box, so the learner can type and press Enter at once.
        Eintrag3.Visible = True
        Eintrag3.Focus()

        ' A fresh reveal clears any wrong-answer mark left from an earlier exercise.
        fehler = 0

    End Sub

    Private Sub Aufgabe45_Click(sender As Object, e As EventArgs) Handles Aufgabe45.Click

        ' Worked: 8/13 : 4 = 8/(13 * 4) = 2/13. The text shows no result part, so the learner gets
        ' the result only through Loesung2.
        Text2.Text = "  8   " & Chr(10) & " ---- : 4 " & Chr(10) & " 13          "
        Aufgabe45.Enabled = False
        ' Exercises without an input box show the solution button straight away instead.
        Loesung2.Visible = True
        Loesung2.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe45a_Click(sender As Object, e As EventArgs) Handles Aufgabe45a.Click

        ' The text already shows the numerator 2 of the result. Eintrag8 takes the denominator,
        ' which Eintrag8_Keypress checks.
        Text45a.Text = "  46               2" & Chr(10) & " ----- : 69 = ------  " & Chr(10) & "  71 "
        Aufgabe45a.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe45b_Click(sender As Object, e As EventArgs) Handles Aufgabe45b.Click

        ' Worked: 10 1/26 = 261/26, and 261/26 : 58 = 261/1508 = 9/52 after cancelling 29. No
        ' input box is revealed for this exercise, only Loesung2b.
        Text44b.Text = "       1 " & Chr(10) & "10 ---- : 58 " & Chr(10) & "      26            "
        Aufgabe45b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()

        fehler = 0

    End Sub
    Private Sub Aufgabe46_Click(sender As Object, e As EventArgs) Handles Aufgabe46.Click

        ' Only the numerator 7 is printed. Eintrag12_Keypress expects the denominator.
        Text3.Text = " 21     42        7" & Chr(10) & "----- : ----- = -----    " & Chr(10) & " 65     91  "
        Aufgabe46.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe46a_Click(sender As Object, e As EventArgs) Handles Aufgabe46a.Click

        ' Worked: 114/418 cancels to 3/11 and 2583/287 = 9, so the quotient is 27/11. The result
        ' is left to the solution button.
        Text3a.Text = "  114       418 " & Chr(10) & "-------- : --------- " & Chr(10) & "  287      2583       "
        Aufgabe46a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()

        fehler = 0

    End Sub
    Private Sub Aufgabe47_Click(sender As Object, e As EventArgs) Handles Aufgabe47.Click

        ' This reveal leaves Text4 unchanged; the answer goes into Eintrag15 beside it.
        Aufgabe47.Enabled = False
        ' Eintrag15 takes a whole-number answer, which Eintrag15_Keypress compares against "3".
        Eintrag15.Visible = True
        Eintrag15.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe47a_Click(sender As Object, e As EventArgs) Handles Aufgabe47a.Click

        ' This handler sets no exercise text. It only locks the label and reveals the solution
        ' button.
        Aufgabe47a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe48_Click(sender As Object, e As EventArgs) Handles Aufgabe48.Click

        ' The mixed numbers convert as 66 25/36 = 2401/36 and 12 26/55 = 686/55. The shown 385 is
        ' the numerator, and the Eintrag18 check completes it with the denominator.
        Text5.Text = "       25          26      385 " & Chr(10) & " 66 ----- : 12 ----- = ------" & Chr(10) & "       36          55 "
        Aufgabe48.Enabled = False
        Eintrag18.Visible = True
        Eintrag18.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe48aClick(sender As Object, e As EventArgs) Handles Aufgabe48a.Click

        ' Worked: 207 27/184 = 38115/184 and 55 55/69 = 3850/69. Their quotient cancels 5, 7, 11
        ' and 23 down to 297/80. No input box is revealed here, only Loesung5a.
        Text5a.Text = "         27            55" & Chr(10) & "207 ------- : 55 ------ " & Chr(10) & "        184           69        "
        Aufgabe48a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe49_Click(sender As Object, e As EventArgs) Handles Aufgabe49.Click

        ' The compound fraction is laid out over seven lines joined by Chr(10). The 219 on the
        ' fraction-bar line is the known numerator of the result.
        Text6.Text = "   2         1     " & Chr(10) & "  --- + 3 ----" & Chr(10) & "   5         4          219" & Chr(10) & "----------------- = ------ " & Chr(10) & "     1         2  " & Chr(10) & " 9 ---- - 4 ----  " & Chr(10) & "     2         3  "
        Aufgabe49.Enabled = False
        Eintrag22.Visible = True
        Eintrag22.Focus()

        fehler = 0

    End Sub

    Private Sub Aufgabe50_Click(sender As Object, e As EventArgs) Handles Aufgabe50.Click

        ' This double fraction spans seven lines, with the bar on the fourth. No input box
        ' follows, so the answer comes only from Loesung7.
        Text7.Text = "    5            1            3" & Chr(10) & "1 ---- * 10 ---- + 42 ---- : 6" & Chr(10) & "   12           2            8" & Chr(10) & "------------------------------------- " & Chr(10) & "      1         3        17          1        " & Chr(10) & "66 ---- : 3 ---- - 3 ----- * 1 -----  " & Chr(10) & "      4         4         20        14 "
        Aufgabe50.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()

        fehler = 0

    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click

        ' The overview page is shown again before this page closes.
        Bruch00.Visible = True
        ' Bruch00 is made visible before Close runs, so a page is still on screen once this form
        ' closes.
        Close()

    End Sub

    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each call starts another calculator and overwrites p. Nothing keeps the earlier Process
        ' object.
        p = Process.Start("calc.exe")
        ' MainWindowHandle is only valid once the calculator has created its window, so wait until
        ' it is idle for input first.
        p.WaitForInputIdle()
        ' IntPtr(-1) is HWND_TOPMOST, which keeps the calculator above this page. SWP_NOSIZE and
        ' SWP_NOMOVE make SetWindowPos ignore the zero position and size.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE + SWP_NOMOVE)
    End Sub

    Private Sub Eintrag3_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress

        ' ChrW(13) is the Enter key. Every other key passes through to the box unchanged, so
        ' typing works normally and only Enter triggers a check.
        If (e.KeyChar = ChrW(13)) Then
            ' The check is an exact string match, so "0315" or " 315" counts as wrong. MaxLength 3
            ' fits the three digits of the answer. Only Enter triggers a check.
            If Eintrag3.Text = "315" Then
                MsgBox("Richtig")
                ' ReadOnly locks the correct answer in place. The solution button stays hidden on
                ' this path.
                Eintrag3.ReadOnly = True

            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' On a wrong answer the correct value is filled in, the box is locked and the
                ' solution button appears. An empty entry only prompts and leaves the box
                ' editable.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The expected value is written into the box, so the revealed line shows the
                ' correct result after a wrong attempt.
                Eintrag3.Text = "315"
                Eintrag3.ReadOnly = True
                ' Loesung1 is the solution button for exercise 44. Unlike Loesung2 or Loesung5a,
                ' it appears only after a wrong answer.
                Loesung1.Visible = True
                Loesung1.Focus()

                ' Eintrag3_Keypress is the only handler that sets fehler to 1. The wrong-answer
                ' branches of the other Eintrag handlers leave it unchanged.
                fehler = 1
            End If
        End If

    End Sub

    Private Sub Eintrag8_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress

        If (e.KeyChar = ChrW(13)) Then
            ' 46/71 : 69 = 46/(71 * 69) = 2/213 after cancelling 23, so the box holds the
            ' denominator 213.
            If Eintrag8.Text = "213" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True

            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Same pattern as Eintrag3: a wrong entry is replaced by "213" and locked, and
                ' then Loesung2a is revealed. An empty entry only prompts.
                Eintrag8.Text = "213"
                Eintrag8.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
            End If
        End If

    End Sub

    Private Sub Eintrag12_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress

        If (e.KeyChar = ChrW(13)) Then
            ' 21/65 : 42/91 = (21 * 91)/(65 * 42) = 7/10, so the expected denominator is 10.
            If Eintrag12.Text = "10" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True

            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong entry is overwritten with "10". Two digits fit, so any longer input is
                ' treated as wrong, never as a near miss.
                Eintrag12.Text = "10"
                Eintrag12.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If

        End If

    End Sub

    Private Sub Eintrag15_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress

        If (e.KeyChar = ChrW(13)) Then
            ' 13 1/2 : 4 1/2 = 27/2 : 9/2 = 3. This is a single digit, which matches MaxLength 1.
            If Eintrag15.Text = "3" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' After a wrong answer, the box shows 3 and Loesung4 appears. Loesung4a belongs to
                ' the other exercise, revealed by Aufgabe47a.
                Eintrag15.Text = "3"
                Eintrag15.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If

        End If
    End Sub

    Private Sub Eintrag18_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag18.KeyPress

        If (e.KeyChar = ChrW(13)) Then
            ' 66 25/36 : 12 26/55 = 2401/36 * 55/686 = 385/72, so the box takes the denominator 72
            ' under the shown 385.
            If Eintrag18.Text = "72" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong entry is replaced by "72". Together with the printed 385, the line then
                ' reads 385/72.
                Eintrag18.Text = "72"
                Eintrag18.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If

        End If
    End Sub

    Private Sub Eintrag22_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag22.KeyPress

        If (e.KeyChar = ChrW(13)) Then
            ' The numerator 2/5 + 13/4 = 73/20 and the denominator 19/2 - 14/3 = 29/6. Then 73/20
            ' * 6/29 = 219/290, so the box takes 290.
            If Eintrag22.Text = "290" Then
                MsgBox("Richtig")
                Eintrag22.ReadOnly = True
            ElseIf Eintrag22.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Once "290" is written and locked, the line reads 219/290. Loesung6 then opens
                ' the worked solution.
                Eintrag22.Text = "290"
                Eintrag22.ReadOnly = True
                Loesung6.Visible = True
                ' Focus moves to the new button, so pressing Enter or Space right away opens the
                ' solution.
                Loesung6.Focus()
            End If

        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start with a URL hands it to the shell, which opens the solution document in the
        ' default handler.
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe44a.pdf")
    End Sub
    ''' <summary>
    ''' Loesung2 belongs to exercise 45, which has no input box. Aufgabe45_Click shows it directly.
    ''' </summary>
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe45.pdf")

    End Sub

    ''' <summary>
    ''' Loesung2a becomes visible only through the wrong-answer branch of Eintrag8_Keypress.
    ''' </summary>
    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe45a.pdf")
    End Sub
    ''' <summary>
    ''' Aufgabe45b_Click shows Loesung2b directly, with no answer check first.
    ''' </summary>
    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe45b.pdf")
    End Sub
    ''' <summary>
    ''' Loesung3 becomes visible only after a wrong entry in Eintrag12.
    ''' </summary>
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe46.pdf")
    End Sub

    ''' <summary>
    ''' Aufgabe46a_Click shows Loesung3a as soon as its label is clicked.
    ''' </summary>
    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe46a.pdf")
    End Sub
    ''' <summary>
    ''' Loesung4 appears only after a wrong entry in Eintrag15.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe47.pdf")
    End Sub

    ''' <summary>
    ''' Aufgabe47a_Click reveals Loesung4a without any input box.
    ''' </summary>
    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe47a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung5 appears only after a wrong entry in Eintrag18.
    ''' </summary>
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe48.pdf")
    End Sub
    ''' <summary>
    ''' Aufgabe48a_Click shows Loesung5a directly.
    ''' </summary>
    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe48a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung6 appears only after a wrong entry in Eintrag22.
    ''' </summary>
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe49.pdf")
    End Sub

    ''' <summary>
    ''' Aufgabe50_Click shows Loesung7 directly. Like every Loesung handler, it passes its target to
    ''' the shell through Process.Start.
    ''' </summary>
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.fraction-solutions.example/Bruchrechnen/Bruch_Aufgabe50.pdf")
    End Sub

End Class
