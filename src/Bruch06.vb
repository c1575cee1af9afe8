''' <summary>
''' A form of fraction exercises: each task button writes its problem text into a label, disables
''' itself and either shows an answer box or directly shows the button that opens a solution PDF.
''' Each answer box is checked only when Enter is pressed, by exact string comparison against one
''' hard-coded answer. A correct answer locks the box. A wrong answer overwrites it with the
''' expected value, locks it and reveals the matching solution button, so each box can be answered
''' once. The shared field fehler is reset by every task button, and two labels switch to the
''' neighbouring forms Bruch00 and Bruch07.
''' </summary>
Public Class Bruch06

    ''' <summary>
    ''' Win32 call used only by Rechner_Click to change the calculator window's z-order without
    ''' touching its position or size.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" ( _
ByVal hWnd As IntPtr, _
   ByVal hWndInsertAfter As IntPtr, _
   ByVal X As Integer, _
   ByVal Y As Integer, _
   ByVal cx As Integer, _
   ByVal cy As Integer, _
   ByVal uFlags As UInteger _
   ) As Boolean

    ''' <summary>
    ''' Combined with SWP_NOMOVE, this makes SetWindowPos ignore the X, Y, cx and cy arguments, so
    ''' the zeros passed there have no effect.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2


    ''' <summary>
    ''' Holds the most recently started calculator process; each Rechner_Click call replaces it.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Reset to 0 by every task button; the only place that sets it to 1 is the wrong-answer branch
    ''' of Eintrag17_Keypress.
    ''' </summary>
    Private fehler As Integer

    ''' <summary>
    ''' Shows task 51 (repeating 0,3 as a fraction) and enables its answer box; the expected
    ''' denominator is 3, because the repeating decimal 0,333… equals 1/3.
    ''' </summary>
    Private Sub Aufgabe51_Click(sender As Object, e As EventArgs) Handles Aufgabe51.Click
        Text1.Text = "   _     1" + vbLf + "0,3 = ----   "
        Aufgabe51.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Tasks without an answer box, such as this one, skip checking and reveal the solution button
    ''' at once.
    ''' </summary>
    Private Sub Aufgabe51a_Click(sender As Object, e As EventArgs) Handles Aufgabe51a.Click
        Text1a.Text = "    __     " + vbLf + " 0,27 "
        Aufgabe51a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        fehler = 0
    End Sub
    ''' <summary>
    ''' The bar spans three digits, so 0,927927… = 927/999 = 103/111; Eintrag6_Keypress therefore
    ''' expects the denominator 111.
    ''' </summary>
    Private Sub Aufgabe51b_Click(sender As Object, e As EventArgs) Handles Aufgabe51b.Click
        Text1b.Text = "   ___     103" + vbLf + "0,927 = -------  "
        Aufgabe51b.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe52_Click(sender As Object, e As EventArgs) Handles Aufgabe52.Click
        Text2.Text = "     __     " + vbLf + "0,452 "
        Aufgabe52.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        fehler = 0
    End Sub
    ''' <summary>
    ''' Only 52 repeats here: 0,43525252… = (4352 − 43)/9900 = 4309/9900, so Eintrag10 expects the
    ''' denominator 9900.
    ''' </summary>
    Private Sub Aufgabe52a_Click(sender As Object, e As EventArgs) Handles Aufgabe52a.Click
        Text52a.Text = "       __     4309" + vbLf + "0,4352 = -------- "
        Aufgabe52a.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe52b_Click(sender As Object, e As EventArgs) Handles Aufgabe52b.Click
        Text2b.Text = "         __    " + vbLf + "0,43252 "
        Aufgabe52b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Worked answer checked by Eintrag13: the shares sum to 10/60 + 12/60 + 15/60 + 20/60 = 57/60,
    ''' leaving 3/60 of 120 000 € = 6000 €.
    ''' </summary>
    Private Sub Aufgabe53_Click(sender As Object, e As EventArgs) Handles Aufgabe53.Click
        Text3.Text = "Ein Vater möchte sein Vermögen von 120 000 € auf seine 5 Söhne verteilen. Der erste soll 1/6, der zweite 1/5, der " + vbLf + _
        "dritte 1/4, der vierte 1/3, der fünfte den Rest erhalten." + vbLf + "Wie viel € erhält der fünfte Sohn?                                  Ergebnis:             €"
        Aufgabe53.Enabled = False
        Eintrag13.Visible = True
        Eintrag13.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe54_Click(sender As Object, e As EventArgs) Handles Aufgabe54.Click
        Text4.Text = "Eine Speicherkarte einer Kamera ist noch halb voll. Nach Aufnahme von 12 Bildern ist noch ein Drittel leer." + vbLf + _
            "Wie viele Bilder passen auf die Karte?                                                                                                                       "
        Aufgabe54.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        fehler = 0
    End Sub
    ''' <summary>
    ''' The text already shows part a) as 32 19/… t; the sum 8,5 + 10,75 + 4,2 + 9,5 = 32,95 = 32
    ''' 19/20, so Eintrag17 asks only for the denominator 20.
    ''' </summary>
    Private Sub Aufgabe55_Click(sender As Object, e As EventArgs) Handles Aufgabe55.Click
        Text5.Text = "Für den Bau eines Gebäudes werden in 4 Fuhren 17/2  t, 10 3/4  t, 21/5  t und 9 1/2  t Kies angeliefert." + vbLf + _
            "                                                                                     19" + vbLf + "a) Berechnen Sie die Gesamtmenge in t.          32 ----- t " + vbLf + _
            "                                                                                                                       2 " + vbLf + _
            "b) 1 t Kies kostet 80/3  €. Wie teuer ist die Gesamtlieferung?       878  ---- €   " + vbLf + _
            "                                                                                                                       3"
        Aufgabe55.Enabled = False
        Eintrag17.Visible = True
        Eintrag17.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe56_Click(sender As Object, e As EventArgs) Handles Aufgabe56.Click
        Text6.Text = "Bei einer Tombola bringen 1/25 aller Lose den Hauptgewinn und 4/15 aller Lose einfache Gewinne, " + vbLf + _
            "der Rest sind Nieten." + vbLf + "Wie viel Hauptgewinne und einfache Gewinne sind in einer Trommel mit 750 Losen?   "
        Aufgabe56.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        fehler = 0
    End Sub
    ''' <summary>
    ''' Worked answer checked by Eintrag23: 1/4 + 1/6 + 3/8 = 6/24 + 4/24 + 9/24 = 19/24, so the
    ''' younger daughter gets 5/24 of 540 000 € = 112 500 €.
    ''' </summary>
    Private Sub Aufgabe57_Click(sender As Object, e As EventArgs) Handles Aufgabe57.Click
        Text7.Text = "Ein Vater hat 2 Töchter und 2 Söhne. Sein Vermögen von 540 000 € vererbt er zu 1/4 dem älteren Sohn, 1/6 dem jüngeren " + vbLf + _
            "Sohn und 3/8 der älteren Tochter. " + vbLf + "Wie viel € erbt die jüngere Tochter?   Ergebnis:"
        Aufgabe57.Enabled = False
        Eintrag23.Visible = True
        Eintrag23.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Shows the default instance of Bruch00 before closing, so the application keeps a visible
    ''' form after this one is gone.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Bruch00.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' No Handles clause is attached, so this runs only if a control is wired to it elsewhere.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        ' Waits until the calculator can accept input, so that MainWindowHandle refers to a
        ' created window before it is passed on.
        p.WaitForInputIdle()
        ' An insert-after handle of -1 is HWND_TOPMOST, which keeps the calculator above the
        ' exercise form while the user works.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub
    ''' <summary>
    ''' Same pattern as every answer box: only Enter triggers a check, and the comparison is exact,
    ''' so leading spaces or an equivalent form such as "03" count as wrong.
    ''' </summary>
    Private Sub Eintrag2_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag2.Text = "3" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                ' An empty entry only shows a prompt and leaves the box editable, so the user can
                ' still try again.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' After this branch the box is read-only, so a second Enter merely rechecks the
                ' filled-in value and reports it as correct.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "3"
                Eintrag2.ReadOnly = True
                ' The solution button appears only after a wrong answer; a correct answer leaves
                ' it hidden.
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag6_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Chr(13) Then

            If Eintrag6.Text = "111" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "111"
                Eintrag6.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag10_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then

            If Eintrag10.Text = "9900" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "9900"
                Eintrag10.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag13_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then

            ' Must stay in step with the amount derived in Aufgabe53_Click; changing the task text
            ' without changing this string breaks the check.
            If Eintrag13.Text = "6000" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "6000"
                Eintrag13.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag17_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag17.KeyPress
        If e.KeyChar = Chr(13) Then

            ' Compared with the denominator only, matching the layout in Aufgabe55_Click where the
            ' whole number and numerator are printed.
            If Eintrag17.Text = "20" Then
                MsgBox("Richtig")
                Eintrag17.ReadOnly = True
            ElseIf Eintrag17.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag17.Text = "20"
                Eintrag17.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
                ' Unlike the other answer boxes, a wrong entry here also records 1 in fehler.
                fehler = 1
            End If
        End If
    End Sub
    Private Sub Eintrag23_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag23.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The value is written without a thousands separator, so an entry such as "112 500" or
            ' "112.500" takes the wrong branch.
            If Eintrag23.Text = "112500" Then
                MsgBox("Richtig")
                Eintrag23.ReadOnly = True
            ElseIf Eintrag23.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag23.Text = "112500"
                Eintrag23.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Process.Start with a URL hands the address to the system's default handler, normally the
    ''' browser, which shows the worked solution for task 51.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe51.pdf")
    End Sub
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe51a.pdf")
    End Sub
    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe51b.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe52.pdf")
    End Sub
    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe52a.pdf")
    End Sub
    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe52b.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe53.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe54.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe55.pdf")
    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe56.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe57.pdf")
    End Sub

    ''' <summary>
    ''' Counterpart of Label22_Click: opens the default instance of Bruch07 and closes this form.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Bruch07.Visible = True
        Me.Close()
    End Sub


End Class
