' Presents eight word problems on fractions, numbered 58 to 65. Each task button writes its
' question into its own text box and then disables itself. Tasks 58, 60, 62 and 64 show their
' solution button at once. Tasks 59, 61, 63 and 65 instead show an entry box: its Enter handler
' compares the typed text with one fixed answer and locks the box, and it shows the solution
' button only after a wrong answer. Each solution button passes a per-task document address to the
' shell.
Imports System.Runtime.InteropServices
Public Class Bruch07
    Dim p As Process
    ''' <summary>
    ''' Win32 flags for SetWindowPos that keep the window's current size and current position; they
    ''' can be combined with Or.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' SetLastError:=True keeps the Win32 error code, so Marshal.GetLastWin32Error can report why a
    ''' False result happened.
    ''' </summary>
    <DllImportAttribute("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
    End Function
    ''' <summary>
    ''' Opening any task resets this to 0. Only the Eintrag7 handler sets it to 1, after a wrong
    ''' answer.
    ''' </summary>
    Private fehler As Integer
    Private Sub Aufgabe58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe58.Click
        ' The trailing spaces pad the lines for layout. Task 58 has no entry box; its answer, 50 ×
        ' 1/8 + 70 × 1/4 = 6.25 + 17.5 = 23.75 kg, is offered only through Loesung1.
        Text1.Text = "Eine Butterlieferung besteht aus 50 Paketen zu 1/8 kg und 70 Paketen zu 1/4 kg.                         " + vbLf + "Berechnen Sie die Gesamtlieferung in kg.                                                                    "

        ' Disabling the button stops the task from being opened again, which would reset fehler
        ' and move focus away from the answer.
        Aufgabe58.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe59.Click
        ' The lone "3" and "4" lines sit above and below "----", so the text prints the bottle
        ' size as the fraction 3/4.
        Text2.Text = "Ein Winzer hat 3 Fässer mit jeweils 500 l Riesling." + vbLf + "                   3" + vbLf + "Wie viele ---- l Flaschen kann er damit füllen?   Ergebnis: " + vbLf + "                   4"
        Aufgabe59.Enabled = False
        ' The answer is typed into Eintrag4. Loesung2 stays hidden until a wrong answer is
        ' entered.
        Eintrag4.Visible = True
        Eintrag4.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe60.Click
        Text3.Text = "a) An einer Tankstelle tankt ein Kleinlaster 114 l Kraftstoff. Ein Pkw tankt 2/3 dieser Menge. Wie viel Liter sind das?   " + vbLf + vbLf + "b) Ein Anzug kostet nur noch 3/4 des alten Preises. Bisher kostete er 204 Euro. Wie viel kostet er jetzt?   "
        Aufgabe60.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe61.Click
        ' The "4" on the last line is printed under "-----", so only the numerator of the result
        ' is typed into Eintrag7.
        Text4.Text = "In einem Gefäß sind 3/10 l Milch, damit ist es zu 2/5 gefüllt." + vbLf + "Wie viel l passen insgesamt in das Gefäß?                              Ergebnis: -----  l" + vbLf + "                                                                                                                           4"
        Aufgabe61.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe62.Click
        Text5.Text = "Für den Kauf eines Computers bekommt ein Junge ein Drittel des Kaufpreises von seinem Onkel, 3/8 von " + vbLf + "seinem Vater, die restlichen 424 € muss er selbst bezahlen." + vbLf + "Wie viel € kostet der neue Computer?                                       "
        Aufgabe62.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe63.Click
        ' The "8" is printed above "-----" as the numerator, so Eintrag11 expects the denominator.
        Text6.Text = "Ein Kind bekommt eine Packung Pralinen zum Geburtstag. Es  isst sofort 3/10 der Pralinen. " + vbLf + "Am nächsten Tag nascht es 5/21 vom Rest.                           8" + vbLf + "Welcher Bruchteil bleibt noch übrig?                   Ergebnis: -----"
        Aufgabe63.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe64.Click
        Text7.Text = "Der afrikanische Kontinent ist zu 3/5 mit Wüsten bedeckt. 5/12 davon ist die Sahara.                          " + vbLf + "Welchen Bruchteil des gesamten Kontinents bedeckt die Sahara?                                     "
        Aufgabe64.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe65.Click
        ' The "1" is printed above "-----" as the numerator, so Eintrag15 expects the denominator.
        Text8.Text = "In einer Klasse kann die Hälfte aller Kinder schwimmen. " + vbLf + "Ein Drittel davon hat das silberne Schwimmabzeichen.                                              1" + vbLf + "Welcher Bruchteil der gesamten Klasse hat das silberne Abzeichen?  Ergebnis: -----"
        Aufgabe65.Enabled = False
        Eintrag15.Visible = True
        Eintrag15.Focus()
        fehler = 0
    End Sub
    Private Sub Label22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' Makes Bruch00 visible before this form closes.
        Bruch00.Visible = True
        Close()
    End Sub
    Private Sub Eintrag4_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        ' Chr(13) is the carriage return sent by Enter, so every other key is passed through to
        ' the text box unchanged.
        If e.KeyChar = Chr(13) Then
            ' Worked answer: 3 × 500 = 1500 l, and 1500 ÷ 3/4 = 2000 bottles. The comparison is an
            ' exact string match, so "2000 " or "2.000" counts as wrong.
            If Eintrag4.Text = "2000" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The correct answer is written in and the box is locked, so the task cannot be
                ' answered again.
                Eintrag4.Text = "2000"
                Eintrag4.ReadOnly = True

                ' Loesung2 is revealed only on this wrong-answer path. A correct answer locks the
                ' box but leaves the button hidden.
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Worked answer: 3/10 ÷ 2/5 = 3/10 × 5/2 = 15/20 = 3/4, and only the numerator 3 is
            ' typed.
            If Eintrag7.Text = "3" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "3"
                Eintrag7.ReadOnly = True

                Loesung4.Visible = True
                Loesung4.Focus()
                ' This handler is the only place that sets fehler to 1.
                fehler = 1
            End If
        End If
    End Sub
    Private Sub Eintrag11_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Worked answer: after eating, 7/10 is left; 7/10 × (1 − 5/21) = 7/10 × 16/21 =
            ' 112/210 = 8/15, so the expected denominator is 15.
            If Eintrag11.Text = "15" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "15"
                Eintrag11.ReadOnly = True

                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag15_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Worked answer: 1/2 × 1/3 = 1/6, so the expected denominator is 6.
            If Eintrag15.Text = "6" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "6"
                Eintrag15.ReadOnly = True

                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' On .NET Framework, Process.Start with a single string goes through the shell, so the
        ' system's default handler opens the address.
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe58.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe59.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe60.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe61.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe62.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe63.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe64.pdf")
    End Sub

    ''' <summary>
    ''' Loesung8 belongs to task 65. Every solution button follows the same offset, where Loesung n
    ''' opens the document for task 57 + n.
    ''' </summary>
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.uebungsportal.example/Bruchrechnen/Bruch_Aufgabe65.pdf")
    End Sub
End Class
