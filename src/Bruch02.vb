' Runs one page of a fraction drill covering tasks 18 to 27. Each task button writes a sum of
' fractions as three text lines into a display box, disables itself, and reveals either a solution
' link or an entry box for a missing number. Pressing Enter in an entry box checks the text
' against a fixed answer. A wrong answer is overwritten with the right one and reveals that task's
' solution link, which opens a PDF through the shell. Two labels switch to neighbouring forms, and
' a calculator can be started and kept above other windows.
Imports System.Runtime.InteropServices

Public Class Bruch02
    ''' <summary>
    ''' Holds the most recent calculator process started by Rechner_Click; each new start replaces
    ''' the reference.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' Flags for SetWindowPos: with both set, the call ignores X, Y, cx and cy and changes only the
    ''' z-order.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Every task button resets this to 0, and Eintrag3 sets it to 1 on a wrong answer.
    ''' </summary>
    Dim fehler As Integer

    ''' <summary>
    ''' Win32 call that sets a window's z-order, position and size; SetLastError lets
    ''' Marshal.GetLastWin32Error report the cause after a False return.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean

    End Function

    ''' <summary>
    ''' Tasks alternate: 18, 20, 22, 24 and 26 reveal a Loesung link directly, while 19, 21, 23, 25
    ''' and 27 reveal an Eintrag box whose KeyPress handler grades the typed number.
    ''' </summary>
    Private Sub Aufgabe18_Click(sender As Object, e As EventArgs) Handles Aufgabe18.Click
        ' Numerators, fraction bars and denominators go on three lines split by vbLf. Columns line
        ' up only through spaces, so changing one number means re-padding the other lines.
        Text1.Text = "1      2      3     1      " & vbLf & "-- + ---- - --- - --- " & vbLf & "2      3      4     6"
        ' Disabling the button stops the task from being started again, which would reset fehler
        ' and refocus the control.
        Aufgabe18.Enabled = False
        Loesung1.Visible = True
        ' Focus puts the cursor on the newly shown control, so the student can continue from the
        ' keyboard.
        Loesung1.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe19_Click(sender As Object, e As EventArgs) Handles Aufgabe19.Click
        ' The missing value after the equals sign is what the student types into Eintrag3.
        Text2.Text = "7      2      5       1" & vbLf & "-- - ---- - ----- + --- = ----- " & vbLf & "6      5     12      3      60"
        Aufgabe19.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe20_Click(sender As Object, e As EventArgs) Handles Aufgabe20.Click
        Text3.Text = "5     3       1       5     7      5        " & vbLf & "-- - ---- + ---- + --- - --- + ----- " & vbLf & "9     4       3       6     8     12 "
        Aufgabe20.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe21_Click(sender As Object, e As EventArgs) Handles Aufgabe21.Click
        Text4.Text = "2     3      1      7      5       11" & vbLf & "-- - ---- - ---- - --- + --- = --------     " & vbLf & "3     7      4      9      6"
        Aufgabe21.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe22_Click(sender As Object, e As EventArgs) Handles Aufgabe22.Click
        Text5.Text = "7      5       17      1      2      " & vbLf & "-- - ----- + ----- - ---- - --- " & vbLf & "8     12      24     16     3 "
        Aufgabe22.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe23_Click(sender As Object, e As EventArgs) Handles Aufgabe23.Click
        ' The result is a mixed number, a whole 1 plus a fraction, and Eintrag12 asks for the part
        ' that is left blank.
        Text6.Text = "11      5       25       79     19          11" & vbLf & "---- - ----- + ----- + ----- - ----- = 1 ------ " & vbLf & "12     56      42       84     21 "
        Aufgabe23.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe24_Click(sender As Object, e As EventArgs) Handles Aufgabe24.Click
        Text7.Text = "12      3        7      25      17       " & vbLf & "---- + ---- + ----- - ----- - ----- " & vbLf & "13      5       16     26      20 "
        Aufgabe24.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe25_Click(sender As Object, e As EventArgs) Handles Aufgabe25.Click
        Text8.Text = "1      1       1       1        2556" & vbLf & "-- + ---- + ---- + ---- = ----------" & vbLf & "5      7      11     13"
        Aufgabe25.Enabled = False
        Eintrag16.Visible = True
        Eintrag16.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe26_Click(sender As Object, e As EventArgs) Handles Aufgabe26.Click
        Text9.Text = "14       5        7        5        1      71     41       " & vbLf & "---- + ----- + ----- + ----- - ----- - ---- - ----- " & vbLf & "27      18       9        6        3      81     54"
        Aufgabe26.Enabled = False
        Loesung9.Visible = True
        Loesung9.Focus()
        fehler = 0
    End Sub

    Private Sub Aufgabe27_Click(sender As Object, e As EventArgs) Handles Aufgabe27.Click
        Text10.Text = " 37        17        45        35        34        61" & vbLf & "------ + ------ + ------- - ------- - ------- = ------" & vbLf & "252      120      616      264      315 "
        Aufgabe27.Enabled = False
        Eintrag20.Visible = True
        Eintrag20.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Shows Bruch03 through its default form instance, then closes this page.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Bruch03.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns to Bruch00 in the same way, making it visible before this form closes.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Bruch00.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        ' Starts the calculator and keeps the Process so its main window handle can be read.
        p = Process.Start("calc.exe")
        ' Blocks until the calculator's message loop is idle, so that MainWindowHandle refers to a
        ' created window.
        p.WaitForInputIdle()
        ' New IntPtr(-1) is HWND_TOPMOST, which places the window above all non-topmost windows.
        ' SWP_NOMOVE + SWP_NOSIZE gives 3, so the zero position and size are ignored.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE + SWP_NOSIZE)

    End Sub

    ''' <summary>
    ''' Only Enter (vbCr) triggers a check, and all other keys type normally. The comparison is on
    ''' exact text, so " 41" or "041" count as wrong and are replaced with "41".
    ''' </summary>
    Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        Dim Eingabe As String
        Dim RichtigeEingabe As String = "41"

        If e.KeyChar = vbCr Then
            Eingabe = Eintrag3.Text

            If Eingabe = RichtigeEingabe Then
                MsgBox("Richtig")
                ' Locking the box after a correct answer prevents a second check, and the solution
                ' link stays hidden.
                Eintrag3.ReadOnly = True

            ElseIf Eingabe = "" Then
                ' Empty input is not graded: the box stays editable and no answer is filled in.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The right answer is written in and locked, and the worked solution becomes
                ' reachable through Loesung2.
                Eintrag3.Text = RichtigeEingabe
                Eintrag3.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
                ' Records that this task was answered wrongly.
                fehler = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag3 with the answer "252". A wrong entry reveals Loesung4, and fehler is
    ''' left unchanged.
    ''' </summary>
    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        Dim Eingabe As String
        Dim RichtigeEingabe As String = "252"

        If e.KeyChar = vbCr Then
            Eingabe = Eintrag8.Text

            If Eingabe = RichtigeEingabe Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True

            ElseIf Eingabe = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = RichtigeEingabe
                Eintrag8.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check with the answer "24". A wrong entry reveals Loesung6.
    ''' </summary>
    Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        Dim Eingabe As String
        Dim RichtigeEingabe As String = "24"

        If e.KeyChar = vbCr Then
            Eingabe = Eintrag12.Text

            If Eingabe = RichtigeEingabe Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True

            ElseIf Eingabe = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = RichtigeEingabe
                Eintrag12.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check with the answer "5005". A wrong entry reveals Loesung8.
    ''' </summary>
    Private Sub Eintrag16_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag16.KeyPress
        Dim Eingabe As String
        Dim RichtigeEingabe As String = "5005"

        If e.KeyChar = vbCr Then
            Eingabe = Eintrag16.Text

            If Eingabe = RichtigeEingabe Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True

            ElseIf Eingabe = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag16.Text = RichtigeEingabe
                Eintrag16.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check with the answer "504". A wrong entry reveals Loesung10, the last solution link on
    ''' this page.
    ''' </summary>
    Private Sub Eintrag20_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag20.KeyPress
        Dim Eingabe As String
        Dim RichtigeEingabe As String = "504"

        If e.KeyChar = vbCr Then
            Eingabe = Eintrag20.Text

            If Eingabe = RichtigeEingabe Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True

            ElseIf Eingabe = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag20.Text = RichtigeEingabe
                Eintrag20.ReadOnly = True
                Loesung10.Visible = True
                Loesung10.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start hands it to the shell, which opens the task 18
    ''' solution PDF in the default handler.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe18.pdf")
    End Sub

    ''' <summary>
    ''' This link becomes visible only after a wrong entry in Eintrag3.
    ''' </summary>
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe19.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe20.pdf")
    End Sub


    ''' <summary>
    ''' This link becomes visible only after a wrong entry in Eintrag8.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe21.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe22.pdf")
    End Sub

    ''' <summary>
    ''' This link becomes visible only after a wrong entry in Eintrag12.
    ''' </summary>
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe23.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe24.pdf")
    End Sub

    ''' <summary>
    ''' This link becomes visible only after a wrong entry in Eintrag16.
    ''' </summary>
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe25.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe26.pdf")
    End Sub

    ''' <summary>
    ''' This link becomes visible only after a wrong entry in Eintrag20.
    ''' </summary>
    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        Process.Start("https://www.fraction-exercises.example/Bruchrechnen/Bruch_Aufgabe27.pdf")
    End Sub

End Class
