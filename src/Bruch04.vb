''' <summary>
''' Shows a page of fraction multiplication exercises. Clicking an exercise label disables it so it
''' opens only once, often writes the task as three text lines (numerators, fraction bars,
''' denominators) into a label, and reveals either an answer box or a solution button; most of these
''' clicks also reset the shared flag fehler. Pressing Enter in an answer box compares its text with
''' a fixed answer: a match locks the box, an empty box asks for input, and anything else fills in
''' the answer, locks the box and reveals that exercise's solution button. Each solution button asks
''' the shell to open a PDF for its exercise, and two labels switch to the pages Bruch00 and
''' Bruch05.
''' </summary>
Public Class Bruch04
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click, which uses it only to wait for the
    ''' window and read its handle.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' Win32 call used only by Rechner_Click to change the calculator window's z-order.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" _
(ByVal hWnd As IntPtr, _
 ByVal hWndInsertAfter As IntPtr, _
 ByVal X As Integer, _
 ByVal Y As Integer, _
 ByVal cx As Integer, _
 ByVal cy As Integer, _
 ByVal uFlags As UInteger) As Boolean
    ''' <summary>
    ''' Flag values for uFlags: with both set, SetWindowPos keeps the window's position and size, so
    ''' the zeros passed for X, Y, cx and cy have no effect.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' fehler is shared by every exercise on this page. Most opening clicks set it to 0, and a
    ''' wrong answer in Eintrag1, 5, 14 or 19 sets it to 1. Only the handler for Eintrag9 reads it,
    ''' and the clicks on Aufgabe41, 42 and 43 leave it unchanged.
    ''' </summary>
    Dim fehler As Integer
    Private Sub Aufgabe35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe35.Click
        ' Disabling the label stops a second click from resetting fehler or moving the focus back
        ' to the box.
        Aufgabe35.Enabled = False
        ' The box is made visible before Focus is called because a hidden control cannot take the
        ' focus.
        Eintrag1.Visible = True
        Eintrag1.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click
        Aufgabe1b.Enabled = False
        ' Same shape as Aufgabe35: no task text is written, only the answer box Eintrag5 is
        ' revealed.
        Eintrag5.Visible = True
        Eintrag5.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        ' The three lines stack numerator, bar and denominator, here 14/25 times 15; only the
        ' solution button appears, with no answer box to check.
        Text1a.Text = "14" & vbLf & "---- * 15 " & vbLf & "25                 "
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        ' Worked: 5/8 * 9/10 = 45/80 = 9/16; no answer box, only Loesung2.
        Text2.Text = "  5      9      " & vbLf & " --- * ---- " & vbLf & "  8     10    "
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub


    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        ' Worked: 32/63 * 77/80 = 2464/5040, which reduces by 112 to 22/45, so the missing
        ' denominator is 45, the value Eintrag9 accepts.
        Text2a.Text = " 32     77     22 " & vbLf & "---- * ---- = ----- " & vbLf & " 63     80        "
        Aufgabe2a.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        ' Worked: 464/116 = 4 and 335/201 = 5/3, so the product is 20/3; only Loesung2b is
        ' revealed.
        Text2b.Text = "335   464             " & vbLf & "---- * ----- " & vbLf & "116   201             "
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        ' Worked: 5 2/7 = 37/7, and 37/7 * 4 = 148/7 = 21 1/7, so the missing numerator is 1, the
        ' value Eintrag14 accepts.
        Text3.Text = "     2          " & vbLf & " 5 --- * 4 = 21 ---- " & vbLf & "     7                7"
        Aufgabe3.Enabled = False
        Eintrag14.Visible = True
        Eintrag14.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        ' Only Loesung3a is revealed; there is no answer box for this task.
        Text3a.Text = "             21                 " & vbLf & "87 * 21 ---- " & vbLf & "             58                 "
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        ' No task text is written here; the box Eintrag19 is only made visible and focused.
        Aufgabe3b.Enabled = False
        Eintrag19.Visible = True
        Eintrag19.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe38.Click
        ' Worked: (3*5*2*7)/(8*14*3*15) = 210/5040 = 1/24; only Loesung4 is revealed.
        Text4.Text = "3      5       2      7       " & vbLf & "-- * ----- * ---- * --- " & vbLf & "8     14      3     15"
        Aufgabe38.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe39.Click
        ' Worked: 18/111 = 6/37 and 58/29 = 2, so 5 * 6/37 * 37/25 * 2 = 60/25 = 2 2/5, so the
        ' missing denominator is 5, as Eintrag24 expects.
        Text5.Text = "      18      37      58         2" & vbLf & "5 * ---- * ----- * ----- = 2 ---- " & vbLf & "      29      25    111"
        Aufgabe39.Enabled = False
        Eintrag24.Visible = True
        Eintrag24.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe40.Click
        ' Worked: 425/221 = 25/13, 182/13 = 14 and 110/165 = 2/3, giving 700/756 = 25/27; only
        ' Loesung6 is revealed.
        Text6.Text = " 425       110      182  " & vbLf & "------- * ------- * ------- " & vbLf & " 252       221      165       "
        Aufgabe40.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe41.Click
        ' Unlike most opening clicks, this one does not reset fehler.
        Aufgabe41.Enabled = False
        Eintrag27.Visible = True
        Eintrag27.Focus()
    End Sub

    ''' <summary>
    ''' Reveals only the solution button, and leaves fehler unchanged like Aufgabe41.
    ''' </summary>
    Private Sub Aufgabe42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe42.Click
        Aufgabe42.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    ''' <summary>
    ''' No task text is written, and fehler keeps whatever value other exercises left in it.
    ''' </summary>
    Private Sub Aufgabe43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe43.Click
        Aufgabe43.Enabled = False
        Eintrag29.Visible = True
        Eintrag29.Focus()
    End Sub
    Private Sub Aufgabe44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe44.Click
        ' Worked: 1/2 + 1/3 = 5/6, whose reciprocal is 6/5; only Loesung10 is revealed, so nothing
        ' is checked.
        Text10.Text = "Bilden Sie den Kehrwert von:" & vbLf & vbLf & " 1     1       " & vbLf & "--- + --- " & vbLf & " 2     3  "
        Aufgabe44.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Makes the Bruch00 page visible before closing this one, so a page stays on screen.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Bruch00.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same switch as Label22, but to the Bruch05 page.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Bruch05.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' No Handles clause is attached, so this runs only if it is wired up elsewhere.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        ' MainWindowHandle can be zero until the new process has created its window, so the handle
        ' is read only after the process reports it is idle and waiting for input.
        p.WaitForInputIdle()
        ' New IntPtr(-1) is HWND_TOPMOST, so the calculator stays above other windows while
        ' keeping its position and size.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), _
   0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub
    ''' <summary>
    ''' Reacts only to Enter (Chr(13)); other keys fall through and are typed into the box as usual.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The comparison is exact text, so " 9", "9 " or "09" count as wrong.
            If Eintrag1.Text = "9" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                ' An empty box is not locked and fehler is unchanged, so the user can type and
                ' press Enter again.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is replaced by the correct one, the box is locked, and the
                ' solution button is shown; the flag fehler = 1 is what Eintrag9 later reads.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "9"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
                fehler = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1 with the answer "78"; a wrong answer reveals Loesung1b and sets
    ''' fehler to 1.
    ''' </summary>
    Private Sub Eintrag5_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "78" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "78"
                Eintrag5.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
                fehler = 1
            End If

        End If
    End Sub

    Private Sub Eintrag9_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Which branch a correct 45 takes depends on fehler, and any other exercise may have
            ' changed fehler since Aufgabe2a was opened. With fehler = 1, the solution button
            ' Loesung2a is shown as well.
            If Eintrag9.Text = "45" And fehler <> 1 Then
                ' With fehler not 1, a correct answer only locks the box.
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "45" And fehler = 1 Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()

            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' Unlike Eintrag1, 5, 14 and 19, a wrong answer here does not set fehler.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "45"
                Eintrag9.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1 with the answer "1" from the Aufgabe3 trace; a wrong answer reveals
    ''' Loesung3 and sets fehler to 1.
    ''' </summary>
    Private Sub Eintrag14_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag14.Text = "1" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            ElseIf Eintrag14.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag14.Text = "1"
                Eintrag14.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                fehler = 1
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same check with the answer "10"; a wrong answer reveals Loesung3b and sets fehler to 1.
    ''' </summary>
    Private Sub Eintrag19_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag19.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag19.Text = "10" Then
                MsgBox("Richtig")
                Eintrag19.ReadOnly = True
            ElseIf Eintrag19.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag19.Text = "10"
                Eintrag19.ReadOnly = True
                Loesung3b.Visible = True
                Loesung3b.Focus()
                fehler = 1
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks for "5", the denominator from the Aufgabe39 trace; a wrong answer reveals Loesung5
    ''' but leaves fehler unchanged.
    ''' </summary>
    Private Sub Eintrag24_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag24.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag24.Text = "5" Then
                MsgBox("Richtig")
                Eintrag24.ReadOnly = True
            ElseIf Eintrag24.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag24.Text = "5"
                Eintrag24.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same check with the answer "1"; a wrong answer reveals Loesung7 and does not touch fehler.
    ''' </summary>
    Private Sub Eintrag27_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag27.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag27.Text = "1" Then
                MsgBox("Richtig")
                Eintrag27.ReadOnly = True
            ElseIf Eintrag27.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag27.Text = "1"
                Eintrag27.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same check with the answer "1"; a wrong answer reveals Loesung9 and does not touch fehler.
    ''' </summary>
    Private Sub Eintrag29_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag29.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag29.Text = "1" Then
                MsgBox("Richtig")
                Eintrag29.ReadOnly = True

            ElseIf Eintrag29.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag29.Text = "1"
                Eintrag29.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()

            End If
        End If
    End Sub



    ''' <summary>
    ''' Process.Start with a web address hands it to the system's default handler; the file name
    ''' follows the exercise label, so Loesung1 opens the sheet for exercise 35.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe35.pdf")
    End Sub
    ''' <summary>
    ''' Loesung1a is revealed by the Aufgabe1a click itself, not by a wrong answer.
    ''' </summary>
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe35a.pdf")
    End Sub
    ''' <summary>
    ''' Reached after a wrong answer in Eintrag5.
    ''' </summary>
    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe35b.pdf")
    End Sub

    ''' <summary>
    ''' Revealed directly by Aufgabe2, with no answer box in between.
    ''' </summary>
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe36.pdf")
    End Sub

    ''' <summary>
    ''' Revealed by Eintrag9 either for a wrong answer or for a correct one while fehler is 1.
    ''' </summary>
    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe36a.pdf")
    End Sub
    ''' <summary>
    ''' Revealed directly by Aufgabe2b.
    ''' </summary>
    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe36b.pdf")
    End Sub

    ''' <summary>
    ''' Reached after a wrong answer in Eintrag14.
    ''' </summary>
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe37.pdf")
    End Sub
    ''' <summary>
    ''' Revealed directly by Aufgabe3a.
    ''' </summary>
    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe37a.pdf")
    End Sub
    ''' <summary>
    ''' Reached after a wrong answer in Eintrag19.
    ''' </summary>
    Private Sub Loesung3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe37b.pdf")
    End Sub

    ''' <summary>
    ''' Revealed directly by Aufgabe38.
    ''' </summary>
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe38.pdf")
    End Sub
    ''' <summary>
    ''' Reached after a wrong answer in Eintrag24.
    ''' </summary>
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe39.pdf")
    End Sub
    ''' <summary>
    ''' Revealed directly by Aufgabe40.
    ''' </summary>
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe40.pdf")
    End Sub
    ''' <summary>
    ''' Reached after a wrong answer in Eintrag27.
    ''' </summary>
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe41.pdf")
    End Sub
    ''' <summary>
    ''' Revealed directly by Aufgabe42.
    ''' </summary>
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe42.pdf")
    End Sub
    ''' <summary>
    ''' Reached after a wrong answer in Eintrag29.
    ''' </summary>
    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe43.pdf")
    End Sub
    ''' <summary>
    ''' Revealed directly by Aufgabe44.
    ''' </summary>
    Private Sub Loesung10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.fraction-pdfs.example/Bruchrechnen/Bruch_Aufgabe44.pdf")
    End Sub

End Class
