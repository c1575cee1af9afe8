' Runs a worksheet form of numbered exercises on factorising numbers and finding the least common
' multiple (kgV). Each task button disables itself and then shows either an answer box or a
' solution link. An answer box is checked when Enter is pressed, by exact text comparison against
' a fixed string. A wrong answer is replaced by the right one, the box is locked and the matching
' solution link appears. Solution links and one extra button open documents through the shell, and
' two labels switch to other forms of the program.
Imports System.Runtime.InteropServices

Public Class Bruch0
    Private p As Process

    '// uFlags for SetWindowPos
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2

    ''' <summary>
    ''' Reset to 0 by the handlers for tasks 1 to 2d; the handlers for tasks 3 to 8 leave it
    ''' unchanged.
    ''' </summary>
    Private fehler As Integer

    ''' <summary>
    ''' SetLastError:=True lets Marshal.GetLastWin32Error report why a call returned False.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Disabling the button makes each task start only once per form instance. Focus moves to the
    ''' newly visible answer box so the user can type at once.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click

        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' The "a" and "c" tasks have no answer box and reveal their solution link directly.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click

        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Eintrag3 is the answer box for this task; its wrong-answer path reveals Loesung1b.
    ''' </summary>
    Private Sub Aufgabe1b_Click(sender As Object, e As EventArgs) Handles Aufgabe1b.Click

        Aufgabe1b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe1c_Click(sender As Object, e As EventArgs) Handles Aufgabe1c.Click

        Aufgabe1c.Enabled = False
        Loesung1c.Visible = True
        Loesung1c.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click

        Aufgabe2.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click

        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2b_Click(sender As Object, e As EventArgs) Handles Aufgabe2b.Click

        Aufgabe2b.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2c_Click(sender As Object, e As EventArgs) Handles Aufgabe2c.Click

        Aufgabe2c.Enabled = False
        Loesung2c.Visible = True
        Loesung2c.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe2d_Click(sender As Object, e As EventArgs) Handles Aufgabe2d.Click

        Aufgabe2d.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Tasks 3 to 8 write their question text only when started. The odd-numbered ones end in
    ''' "Ergebnis:" and open an answer box.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click

        Text3.Text = "Bestimmen Sie das kgV von" + vbLf _
     + "2, 3, 4, 5, 6, 10, und 12.          Ergebnis:"
        Aufgabe3.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()
    End Sub

    ''' <summary>
    ''' The even-numbered kgV tasks take no input and go straight to the solution link.
    ''' </summary>
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click

        Text4.Text = "Bestimmen Sie das kgV von" + vbLf _
     + "37, 61, 71 und 74.                       "
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    ''' <summary>
    ''' The expected answer 39312 is 2^4*3^3*7*13: 2^4 from 48, 3^3 from 189, and 7 and 13 from 546.
    ''' </summary>
    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click

        Text5.Text = "Bestimmen Sie das kgV von" + vbLf _
     + "48, 56, 126, 156, 189, 273 und 546.    Ergebnis:"
        Aufgabe5.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click

        Text6.Text = "Bestimmen Sie das kgV von" + vbLf _
     + "6, 81, 125, 135, 225, 675.            "
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    ''' <summary>
    ''' All three numbers are powers of 3 (3^6, 3^8, 3^9), so the kgV is the largest, 19683, as
    ''' Eintrag14 expects.
    ''' </summary>
    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click

        Text7.Text = "Bestimmen Sie das kgV von" + vbLf _
     + "729, 6 561 und 19 683.               Ergebnis:"
        Aufgabe7.Enabled = False
        Eintrag14.Visible = True
        Eintrag14.Focus()
    End Sub

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click

        Text8.Text = "Bestimmen Sie das kgV von" + vbLf _
     + "83, 483 und 967.                         "
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    ''' <summary>
    ''' Shows the Bruch01 form before closing this one. Close on this form does not end the program
    ''' as long as another form stays open.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        My.Forms.Bruch01.Visible = True
        Close()
    End Sub

    ''' <summary>
    ''' Same hand-over as Label22, but back to the Bruch00 form.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        My.Forms.Bruch00.Visible = True
        Close()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so clicking a control runs it only if the handler is attached some
    ''' other way. It starts calc.exe through the process search path.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

    ''' <summary>
    ''' Chr(13) is the key char for Enter, so every other key is passed through as normal typing.
    ''' The check runs each time Enter is pressed until the box becomes ReadOnly.
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' The check is exact, case- and space-sensitive string equality. "2 * 2 * 2 * 2 * 5 *
            ' 23", or the same factors in another order such as "5*23*2*2*2*2", falls into the
            ' wrong branch and is overwritten.
            If Eintrag1.Text = "2*2*2*2*5*23" Then
                MsgBox("Richtig")
                ' A correct answer only locks the box; Loesung1 stays hidden.
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' The wrong branch always overwrites the text, locks the box and reveals the
                ' solution link, so each box can be answered at most once.
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "2*2*2*2*5*23"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' Same scheme as Eintrag1_Keypress, with the expected factorisation 2^5*101.
            If Eintrag3.Text = "2*2*2*2*2*101" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "2*2*2*2*2*101"
                Eintrag3.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' Expected factorisation 3^5*199; a wrong answer reveals Loesung2.
            If Eintrag5.Text = "3*3*3*3*3*199" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "3*3*3*3*3*199"
                Eintrag5.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag7_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' Expected factorisation 2^3*7*997; a wrong answer reveals Loesung2b.
            If Eintrag7.Text = "2*2*2*7*997" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "2*2*2*7*997"
                Eintrag7.ReadOnly = True
                Loesung2b.Visible = True
                Loesung2b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag9_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' Expected factorisation 11*89*463; a wrong answer reveals Loesung2d.
            If Eintrag9.Text = "11*89*463" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "11*89*463"
                Eintrag9.ReadOnly = True
                Loesung2d.Visible = True
                Loesung2d.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' For 2, 3, 4, 5, 6, 10 and 12 the highest prime powers are 4, 3 and 5, so the kgV is
            ' 4*3*5 = 60.
            If Eintrag10.Text = "60" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "60"
                Eintrag10.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' Only the digits "39312" match; a thousands separator such as "39.312" counts as
            ' wrong.
            If Eintrag12.Text = "39312" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "39312"
                Eintrag12.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag14_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = Chr(13) Then    'Test auf Return = Enter
            ' As in task 5, a grouped entry such as "19 683", written like the question's own
            ' numbers, fails the exact match.
            If Eintrag14.Text = "19683" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            ElseIf Eintrag14.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. " + "Die richtige Lösung wird eingetragen.")
                Eintrag14.Text = "19683"
                Eintrag14.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each Loesung handler opens the solution PDF for its task by passing the address to
    ''' Process.Start, which hands it to the system's default handler through the shell.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe1.pdf")
    End Sub

    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe1a.pdf")
    End Sub

    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe1b.pdf")
    End Sub

    Private Sub Loesung1c_Click(sender As Object, e As EventArgs) Handles Loesung1c.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe1c.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe2.pdf")
    End Sub

    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe2a.pdf")
    End Sub

    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe2b.pdf")
    End Sub

    Private Sub Loesung2c_Click(sender As Object, e As EventArgs) Handles Loesung2c.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe2c.pdf")
    End Sub

    Private Sub Loesung2d_Click(sender As Object, e As EventArgs) Handles Loesung2d.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe2d.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe3.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe4.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe5.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe6.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe7.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.bruch-pdf.example/Bruchrechnen/Bruch_Aufgabe8.pdf")
    End Sub

    ''' <summary>
    ''' Opens a public table of primes up to 100,000, which the user can consult while factorising.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://de.wikibooks.org/wiki/Primzahlen:_Tabelle_der_Primzahlen_(2_-_100.000)")
    End Sub


End Class
