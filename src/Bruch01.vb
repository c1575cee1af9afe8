' Runs one page of kgV and ggT exercises. Each task button writes its question into a label,
' disables itself and shows either an answer box or a button that opens a worked solution. When
' Enter is pressed, an answer box compares the typed text with a fixed string. A wrong answer is
' replaced by the expected value and locked, and the matching solution button is shown. Tasks 9,
' 11, 13, 15 and 17 take typed answers in Eintrag1, 3, 5, 7 and 9; tasks 10, 12, 14 and 16 go
' straight to their solution buttons.
Imports System.Runtime.InteropServices

Public Class Bruch01
    ''' <summary>
    ''' Holds the calculator process from the latest Rechner_Click. Each click starts a new one and
    ''' replaces this reference.
    ''' </summary>
    Dim p As Process 'damit kann der Taschenrechener gestartet werden
#Region "API für Rechner in obere Linke Ecke"
    ''' <summary>
    ''' These are SetWindowPos flags. With both set, the call ignores X, Y, cx and cy and changes
    ''' only the window's Z-order.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' SetLastError lets a failed call's Win32 error be read afterwards through
    ''' Marshal.GetLastWin32Error. The Boolean result is not checked where the call is made.
    ''' </summary>
    <DllImportAttribute("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
    End Function
#End Region

    ''' <summary>
    ''' Task 9 takes a typed answer, so it shows the box Eintrag1 and moves the cursor into it.
    ''' Disabling the button means the question is shown only once per form instance.
    ''' </summary>
    Private Sub Aufgabe9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe9.Click
        Text1.Text = "Bestimmen Sie das kgV von" & vbLf & "90, 210, 315, und 378.              Ergebnis:"
        Aufgabe9.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Task 10 has no input box, so it shows its solution button Loesung2 straight away.
    ''' </summary>
    Private Sub Aufgabe10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe10.Click
        Text2.Text = "Bestimmen Sie das kgV von" & vbLf & "77, 97, 119, 143, 221, 539 und 2 431.   "
        Aufgabe10.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Aufgabe11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe11.Click
        Text3.Text = "Bestimmen Sie das kgV von" & vbLf & "24, 64, 81, 96, 243, 384, 1 296 und 3 888.   Ergebnis:"
        Aufgabe11.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    Private Sub Aufgabe12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe12.Click
        Text4.Text = "Bestimmen Sie das kgV von" & vbLf & "15, 42, 60 und 105.                 "
        Aufgabe12.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    ''' <summary>
    ''' Worked value for Eintrag5: 27 = 3·9 and 39 = 3·13 share only 3. Since 57, 66, 72 and 87 are
    ''' all multiples of 3, the ggT is 3.
    ''' </summary>
    Private Sub Aufgabe13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe13.Click
        Text5.Text = "Bestimmen Sie den ggT von" & vbLf & "27, 39, 57, 66, 72 und 87.      Ergebnis:"
        Aufgabe13.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub

    Private Sub Aufgabe14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe14.Click
        Text6.Text = "Bestimmen Sie den ggT von" & vbLf & "91, 364, 1 365, 3 822 und 18 018.   "
        Aufgabe14.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub


    ''' <summary>
    ''' The prompt asks for 'kein' when there is no ggT, and Eintrag7_Keypress accepts that word as
    ''' well as "1".
    ''' </summary>
    Private Sub Aufgabe15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe15.Click
        Text7.Text = "Bestimmen Sie den ggT von" & vbLf & "440, 565, 1 232, 6 641 und 30 030.                        Ergebnis" & vbLf & "Geben Sie 'kein' ein, wenn es keinen ggT gibt."
        Aufgabe15.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe16.Click
        Text8.Text = "Bestimmen Sie den ggT von" & vbLf & "630, 1 512, 2 772, 4 662 und 65 520.   "
        Aufgabe16.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    Private Sub Aufgabe17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe17.Click
        Text9.Text = "Bestimmen Sie den ggT von" & vbLf & "180, 504, 3 132 und 12 780.   Ergebnis:"
        Aufgabe17.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub
    ''' <summary>
    ''' Shows the Bruch00 form before closing this one, so the user goes back to it.
    ''' </summary>
    Private Sub Label22_Click(sender As System.Object, e As System.EventArgs) Handles Label22.Click
        Bruch00.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' WaitForInputIdle blocks until the calculator reaches its message loop, so MainWindowHandle
    ''' is set before the window is adjusted.
    ''' </summary>
    Private Sub Rechner_Click(sender As System.Object, e As System.EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        ' New IntPtr(-1) is HWND_TOPMOST. With SWP_NOMOVE Or SWP_NOSIZE, the window keeps its
        ' place and size and only stays above other windows.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub
    ''' <summary>
    ''' Runs on every key, but only Enter (vbCr) starts the check. The text must equal "1890"
    ''' exactly, so spaces or a thousands separator count as wrong. Worked value: 90 = 2·3²·5, 210 =
    ''' 2·3·5·7, 315 = 3²·5·7 and 378 = 2·3³·7, so the kgV is 2·3³·5·7 = 1890.
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = vbCr Then
            If Eintrag1.Text = "1890" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is overwritten with the expected value and locked. The solution
                ' button Loesung1 then appears with focus, so the worked steps are one click away.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "1890"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check as Eintrag1_Keypress, for task 11. Worked value: 384 = 2⁷·3 gives the highest
    ''' power of 2, and 243 = 3⁵ the highest power of 3, so the kgV is 2⁷·3⁵ = 128·243 = 31104.
    ''' </summary>
    Private Sub Eintrag3_Keypress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = vbCr Then
            If Eintrag3.Text = "31104" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "31104"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check for task 13, against the ggT 3 worked out above.
    ''' </summary>
    Private Sub Eintrag5_Keypress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = vbCr Then
            If Eintrag5.Text = "3" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "3"
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag7_Keypress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = vbCr Then
            ' 440 and 565 share only 5, and 1232 is no multiple of 5, so the five numbers share
            ' nothing above 1. The page takes that ggT 1, or the word "kein" that its prompt asks
            ' for, case-sensitive.
            If Eintrag7.Text = "kein" Or Eintrag7.Text = "1" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong entry is always replaced by "kein", not "1", which matches the wording
                ' of the prompt.
                Eintrag7.Text = "kein"
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check for task 17. Worked value: 180 = 2²·3²·5 and 504 = 2³·3²·7 share 2²·3² = 36.
    ''' Since 3132 = 36·87 and 12780 = 36·355, the ggT is 36.
    ''' </summary>
    Private Sub Eintrag9_Keypress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = vbCr Then
            If Eintrag9.Text = "36" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "36"
                Eintrag9.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each Loesung button opens the solution PDF for the task whose number is eight higher:
    ''' Loesung1 for task 9, up to Loesung9 for task 17. The address is handed to Process.Start
    ''' rather than opened inside the form.
    ''' </summary>
    Private Sub Loesung1_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe9.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe10.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe11.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe12.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe13.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As System.Object, e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe14.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As System.Object, e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe15.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As System.Object, e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe16.pdf")
    End Sub
    Private Sub Loesung9_Click(sender As System.Object, e As System.EventArgs) Handles Loesung9.Click
        Process.Start("https://www.fraction-sheets.example/Bruchrechnen/Bruch_Aufgabe17.pdf")
    End Sub
    ''' <summary>
    ''' Opens a web page with a table of prime numbers, which helps with factoring the numbers in
    ''' these tasks.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Process.Start("https://de.wikibooks.org/wiki/Primzahlen:_Tabelle_der_Primzahlen_(2_-_100.000)")
    End Sub

End Class
